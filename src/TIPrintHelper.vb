Imports System.Data.Common
Imports System.Xml.Linq
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4TIPrint

    ''' <summary>Reads a Transfer-In for its print copies, as XML.</summary>
    Public Class TIPrintHelper

        Private Const TransferInFilter As String = " WHERE t.TransferInDate = @TransferInDate AND t.TransferInNumber = @TransferInNumber" &
            " AND t.StoreCode = @StoreCode AND t.FromStoreCode = @FromStoreCode"

        Private Shared Function TransferInCommand(ByVal Con As DbConnection, ByVal Sql As String, ByVal TransferInDate As Object, ByVal Criteria As Hashtable) As DbCommand
            Dim cmd As DbCommand = Con.CreateCommand()
            cmd.CommandText = Sql & TransferInFilter
            Helper.AddParameter(cmd, "TransferInDate", CDate(TransferInDate))
            Helper.AddParameter(cmd, "TransferInNumber", CInt(Criteria("gNumber")))
            Helper.AddParameter(cmd, "StoreCode", CInt(Criteria("SCode")))
            Helper.AddParameter(cmd, "FromStoreCode", CInt(Criteria("FSCode")))
            Return cmd
        End Function

        ''' <summary>
        ''' The header of the Transfer-In that the criteria fDate, gNumber, SCode and FSCode name, as
        ''' &lt;TransferInCopy&gt;&lt;TransferIn TransactionValidity TransferInDate Remarks/&gt;, or "No Records".
        ''' </summary>
        Public Shared Function GetTransferInCopyHeader4Print(ByVal Con As DbConnection, ByVal Criteria As Hashtable) As String
            Using cmd As DbCommand = TransferInCommand(Con, "SELECT t.TransactionValidity, t.TransferInDate, t.Remarks FROM TransferIn t", Criteria("fDate"), Criteria)
                Using reader As DbDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then Return "No Records"
                    Return New XElement("TransferInCopy", New XElement("TransferIn",
                        New XAttribute("TransactionValidity", reader(0)),
                        New XAttribute("TransferInDate", CDate(reader(1)).ToString("dd/MM/yyyy")),
                        New XAttribute("Remarks", reader(2)))).ToString()
                End Using
            End Using
        End Function

        Private Shared ReadOnly DetailColumns() As String = {"ProductName", "Style", "ProgramName", "Color", "AgeGroup", "BarCodeNo", "PurchaseUnit", "Quantity", "Amount", "MRP"}

        ''' <summary>
        ''' The lines of the Transfer-In that the criteria gDate, gNumber, SCode and FSCode name, as
        ''' ProductDetail elements with quantities in QtyPrecision decimals and amounts in
        ''' AmountFormat, or "No Record Found".
        ''' </summary>
        Public Shared Function GetTransferInCopyDetail4Print(ByVal Con As DbConnection, ByVal Criteria As Hashtable, ByVal QtyPrecision As Integer, ByVal AmountFormat As String) As String
            Dim details As New XElement("ProductDetails")
            Using cmd As DbCommand = TransferInCommand(Con, "SELECT p.ProductName, p.Style, p.ProgramName, p.Color, p.AgeGroup, d.BarCodeNo, p.PurchaseUnit, d.Quantity, d.Amount, p.MRP" &
                    " FROM TransferIn t JOIN TransferInDetail d ON d.StoreCode = t.StoreCode AND d.TransferInNumber = t.TransferInNumber" &
                    " JOIN Product p ON p.BarCodeNo = d.BarCodeNo", Criteria("gDate"), Criteria)
                cmd.CommandText &= " ORDER BY d.SerialNo"
                Using reader As DbDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        Dim detail As New XElement("ProductDetail")
                        For i As Integer = 0 To DetailColumns.Length - 1
                            Dim value As Object = reader(i)
                            If DetailColumns(i) = "Quantity" Then value = Format(value, Helper.GetPrecision4FormatFnc(QtyPrecision))
                            If DetailColumns(i) = "Amount" Then value = Format(value, AmountFormat)
                            detail.Add(New XElement(DetailColumns(i), value))
                        Next
                        details.Add(detail)
                    End While
                End Using
            End Using
            If Not details.HasElements Then Return "No Record Found"
            Return details.ToString()
        End Function

    End Class

End Namespace
