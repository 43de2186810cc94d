Imports System.Data.Common

Namespace Global.Fennoren.Shopaid

    ''' <summary>No per-store option row fits the where text given to Option4Store.</summary>
    Public Class Option4StoreNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal WhereText As String)
            MyBase.New("No store option where " & WhereText)
        End Sub
    End Class

End Namespace

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>The option parameter row that the where text selects; its fields stay empty where none does.</summary>
    Public Class OptionParameter
        Public ParameterID As Integer
        Public ParameterValue As String
        Public IsStoreSpecific As Boolean

        Public Sub New(ByVal WhereText As String, ByVal Con As DbConnection)
            Using cmd As DbCommand = Con.CreateCommand()
                cmd.CommandText = "SELECT ParameterID, ParameterValue, IsStoreSpecific FROM OptionParameter WHERE " & WhereText
                Using reader As DbDataReader = cmd.ExecuteReader()
                    If reader.Read() Then
                        ParameterID = reader.GetInt32(0)
                        ParameterValue = reader.GetString(1)
                        IsStoreSpecific = reader.GetBoolean(2)
                    End If
                End Using
            End Using
        End Sub
    End Class

    ''' <summary>The per-store option row that the where text selects.</summary>
    Public Class Option4Store
        Public StoreSpecificValue As String

        Public Sub New(ByVal WhereText As String, ByVal Con As DbConnection)
            Using cmd As DbCommand = Con.CreateCommand()
                cmd.CommandText = "SELECT StoreSpecificValue FROM Option4Store WHERE " & WhereText
                Dim value As Object = cmd.ExecuteScalar()
                If value Is Nothing Then Throw New Fennoren.Shopaid.Option4StoreNotFoundException(WhereText)
                StoreSpecificValue = CStr(value)
            End Using
        End Sub
    End Class

    Public Class Setup
        ''' <summary>The client's name from the setup, "" where none is set.</summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Using cmd As DbCommand = Con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM Setup"
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function
    End Class

End Namespace
