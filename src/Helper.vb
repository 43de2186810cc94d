Imports System.Configuration
Imports System.Data.Common
Imports System.Web
Imports System.Web.UI

Namespace Global.Fennoren.Web.Help

    ''' <summary>Session, connection, option and formatting helpers that the print pages share.</summary>
    Public Class Helper

        Public Const Message4InvalidSession As String = "<h2 style='font-family: Verdana;font-weight: normal;font-size: 14pt;color: maroon;'><I>Your session has expired. Please sign in again.</I></h2>"

        ''' <summary>True when the larger program has signed the user in to this ASP.NET session.</summary>
        Public Shared Function IsValidSession() As Boolean
            Dim context As HttpContext = HttpContext.Current
            Return context IsNot Nothing AndAlso context.Session IsNot Nothing AndAlso context.Session("UserName") IsNot Nothing
        End Function

        ''' <summary>
        ''' The connection named Transaction in web.config, not yet opened. A page gets the same
        ''' connection for its whole request, and it is closed when the page unloads.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Dim context As HttpContext = HttpContext.Current
            Dim con As DbConnection = Nothing
            If context IsNot Nothing Then con = CType(context.Items("Connection"), DbConnection)
            If con Is Nothing Then
                con = New Npgsql.NpgsqlConnection(ConfigurationManager.ConnectionStrings("Transaction").ConnectionString)
                If context IsNot Nothing AndAlso TypeOf context.Handler Is Page Then
                    context.Items("Connection") = con
                    AddHandler CType(context.Handler, Page).Unload, Sub(sender, e) con.Dispose()
                End If
            End If
            Return con
        End Function

        Friend Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
            Dim parameter As DbParameter = cmd.CreateParameter()
            parameter.ParameterName = Name
            parameter.Value = Value
            cmd.Parameters.Add(parameter)
        End Sub

        ''' <summary>
        ''' The value of an option: the store's own value where the parameter is store specific and
        ''' the store has one, else the global value.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal OptionGroupID As Integer, ByVal ParameterID As Integer, ByVal StoreCode As Integer, ByVal Con As DbConnection, Optional ByVal Trans As DbTransaction = Nothing) As String
            Using cmd As DbCommand = Con.CreateCommand()
                cmd.Transaction = Trans
                cmd.CommandText = "SELECT CASE WHEN p.IsStoreSpecific THEN COALESCE(s.StoreSpecificValue, p.ParameterValue) ELSE p.ParameterValue END" &
                    " FROM OptionParameter p LEFT JOIN Option4Store s ON s.OptionGroupID = p.OptionGroupID AND s.ParameterID = p.ParameterID AND s.StoreCode = @StoreCode" &
                    " WHERE p.OptionGroupID = @OptionGroupID AND p.ParameterID = @ParameterID"
                AddParameter(cmd, "StoreCode", StoreCode)
                AddParameter(cmd, "OptionGroupID", OptionGroupID)
                AddParameter(cmd, "ParameterID", ParameterID)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>A Format string with the given number of decimals: "0" for 0, "0.00" for 2.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Digits As Integer) As String
            If Digits <= 0 Then Return "0"
            Return "0." & New String("0"c, Digits)
        End Function

        ''' <summary>
        ''' The store's quantity precision (option 19/38) as a report format, such as "{0:0.00}". The
        ''' flags and values after StoreCode narrow the lookup in the larger program; the pages pass
        ''' False and Nothing, which ask for the store's own precision.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal Con As DbConnection, ByVal InTransaction As Boolean, ByVal StoreCode As Object, ByVal Option1 As Boolean, ByVal Value1 As Object, ByVal Option2 As Boolean, ByVal Trans As DbTransaction) As String
            Return "{0:" & GetPrecision4FormatFnc(CInt(GetOptionValue(19, 38, CInt(StoreCode), Con, If(InTransaction, Trans, Nothing)))) & "}"
        End Function

        ''' <summary>Runs a stored procedure that takes one value and returns its text ("" for none).</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Parameter As Object) As String
            Dim con As DbConnection = GetConnection()
            Dim wasOpen As Boolean = con.State = ConnectionState.Open
            If Not wasOpen Then con.Open()
            Try
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = ProcedureName
                    AddParameter(cmd, "", Parameter)
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            Finally
                If Not wasOpen Then con.Close()
            End Try
        End Function

        Private Shared ReadOnly Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly Scales() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly ScaleNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ''' <summary>An amount such as "1234.50" in words: "Rupees One Thousand Two Hundred Thirty Four and Paise Fifty Only".</summary>
        Public Shared Function AmountInWords(ByVal Amount As String) As String
            Dim value As Decimal = Math.Round(CDec(Amount), 2)
            Dim rupees As Long = CLng(Math.Truncate(value))
            Dim paise As Long = CLng((value - rupees) * 100)
            Dim words As String = "Rupees " & NumberInWords(rupees)
            If paise > 0 Then words &= " and Paise " & NumberInWords(paise)
            Return words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            If Number < 20 Then Return Ones(CInt(Number))
            If Number < 100 Then Return Tens(CInt(Number \ 10)) & If(Number Mod 10 > 0, " " & Ones(CInt(Number Mod 10)), "")
            Dim i As Integer = Array.FindIndex(Scales, Function(s) Number >= s)
            Return NumberInWords(Number \ Scales(i)) & " " & ScaleNames(i) & If(Number Mod Scales(i) > 0, " " & NumberInWords(Number Mod Scales(i)), "")
        End Function

    End Class

End Namespace
