Imports System.Xml.Linq
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TIPrint

''' <summary>The data helpers' rules, against the real database.</summary>
Public Class HelperTests

    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub StoreOptionWinsOverGlobalOnlyWhereStoreSpecific()
        Exec("INSERT INTO OptionParameter VALUES (900, 1, 'A', 'global', true), (900, 2, 'B', 'global2', false);" &
             " INSERT INTO Option4Store VALUES (900, 1, 9001, 'store'), (900, 2, 9001, 'store2')")
        Using con = OpenConnection()
            Assert.Equal("store", Helper.GetOptionValue(900, 1, 9001, con))
            Assert.Equal("global", Helper.GetOptionValue(900, 1, 9002, con))
            Assert.Equal("global2", Helper.GetOptionValue(900, 2, 9001, con, Nothing))
            Assert.Equal("store", New Option4Store("OptionGroupID=900 AND ParameterID=1 AND StoreCode=9001", con).StoreSpecificValue)
            Assert.Throws(Of Option4StoreNotFoundException)(Function() New Option4Store("OptionGroupID=900 AND ParameterID=1 AND StoreCode=9002", con))
            Dim parameter As New OptionParameter("OptionGroupID=900 and ParameterKey='B'", con)
            Assert.Equal({"2", "global2", "False"}, {CStr(parameter.ParameterID), parameter.ParameterValue, CStr(parameter.IsStoreSpecific)})
        End Using
    End Sub

    <Fact>
    Public Sub FormatsPrecisionAndAmountInWords()
        Assert.Equal("0", Helper.GetPrecision4FormatFnc(0))
        Assert.Equal("0.00", Helper.GetPrecision4FormatFnc(2))
        Assert.Equal("Rupees One Hundred Eighty and Paise Fifty Only", Helper.AmountInWords("180.50"))
        Assert.Equal("Rupees One Crore Twenty Three Lakh Forty Five Thousand Six Hundred Seventy Eight Only", Helper.AmountInWords("12345678.00"))
    End Sub

    <Fact>
    Public Sub StoreDetailsProcedureReturnsTheStoreOrNothing()
        Dim store As XElement = XElement.Parse(Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", "9001")).Element("Store")
        Assert.Equal({"Kidz Corner", "", "2"}, {store.@StoreBrandName, store.@Address3, store.@Precision})
        Assert.Equal("", Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", "9999"))
    End Sub

    Private Shared Function Criteria(ByVal dateKey As String, ByVal number As Integer, ByVal fromStore As String) As Hashtable
        Return New Hashtable From {{dateKey, "2026-12-01"}, {"gNumber", number}, {"SCode", "9002"}, {"FSCode", fromStore}}
    End Function

    <Fact>
    Public Sub HeaderLookupReadsFDateAndSaysNoRecords()
        Using con = OpenConnection()
            Dim header As XElement = XElement.Parse(TIPrintHelper.GetTransferInCopyHeader4Print(con, Criteria("fDate", 7, "9001"))).Element("TransferIn")
            Assert.Equal({"0", "01/12/2026", "Handle with care"}, {header.@TransactionValidity, header.@TransferInDate, header.@Remarks})
            Assert.Equal("No Records", TIPrintHelper.GetTransferInCopyHeader4Print(con, Criteria("fDate", 7, "9002")))
            Assert.Equal("No Records", TIPrintHelper.GetTransferInCopyHeader4Print(con, Criteria("gDate", 7, "9001")))
        End Using
    End Sub

    <Fact>
    Public Sub DetailLookupReadsGDateAndSaysNoRecordFound()
        Using con = OpenConnection()
            Dim details As XElement = XElement.Parse(TIPrintHelper.GetTransferInCopyDetail4Print(con, Criteria("gDate", 7, "9001"), 0, "0.00"))
            Assert.Equal({"QA001", "QA002", "QB001", "90001"}, details.Elements("ProductDetail").Select(Function(d) d.<BarCodeNo>.Value))
            Dim first As XElement = details.Element("ProductDetail")
            Assert.Equal({"Frock", "12", "2", "100.50", "120.00"}, {first.<ProductName>.Value, first.<PurchaseUnit>.Value, first.<Quantity>.Value, first.<Amount>.Value, first.<MRP>.Value})
            Assert.Equal("No Record Found", TIPrintHelper.GetTransferInCopyDetail4Print(con, Criteria("gDate", 8, "9001"), 0, "0.00"))
            Assert.Equal("No Record Found", TIPrintHelper.GetTransferInCopyDetail4Print(con, Criteria("fDate", 7, "9001"), 0, "0.00"))
        End Using
    End Sub

End Class
