Imports System.IO
Imports System.Net.Http
Imports System.Reflection
Imports System.Web.UI
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Web
Imports Fennoren.Web.Help

''' <summary>Both print pages over HTTP, on the site that .ci/run starts, with the data of TestData; the detail report printed twice by its viewer.</summary>
Public Class PageTests

    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Public Sub HeaderCopyPrintsStoresGroupsTotalsAndFooter()
        Dim page As String = GetHeaderCopy(SiteClient(), 7)
        For Each text As String In {"Kidz Corner", "12 Mill Road,", "Block A,", "Kochi: 682001", "Phone : 0471-555123,", "TIN Number : TIN111,DL Number  : DL111",
                                    "<td>MG Road Store</td>", "5 MG Road,", "Pincode: 695001", "Transfer In Copy", ": TI7", " Date : 01/12/2026",
                                    ": Central Warehouse", "<td>QA</td><td>5.00</td><td>150.50</td>", "<td>QB</td><td>6.00</td><td>30.00</td>",
                                    "<td>Total</td><td>11</td><td>180.50</td>", "Rupees One Hundred Eighty and Paise Fifty Only",
                                    "Remarks :<br />Handle with care", "Thank you", "For  MG Road Store"}
            Assert.Contains(text, page)
        Next
        Assert.DoesNotContain("<td>90</td>", page)
    End Sub

    <Fact>
    Public Sub HeaderCopyOfCancelledTransferInSaysSo()
        AddTransferIn(8, 1, "")
        Assert.Contains("Transferout Copy  Cancelled", GetHeaderCopy(SiteClient(), 8))
    End Sub

    <Fact>
    Public Sub HeaderCopyTakesTheSendingStoresOwnFooter()
        Exec("INSERT INTO Option4Store VALUES (1, 21, 9001, 'Store footer')")
        Dim page As String = GetHeaderCopy(SiteClient(), 7)
        Assert.Contains("Store footer", page)
        Assert.DoesNotContain("Thank you", page)
    End Sub

    <Fact>
    Public Sub HeaderCopyOfUnknownTransferInPrintsNoReport()
        Assert.Contains("<span id=""rptViewer""></span>", GetHeaderCopy(SiteClient(), 99))
    End Sub

    <Fact>
    Public Sub HeaderCopyAsksToSignInFirst()
        Assert.Equal(Helper.Message4InvalidSession, GetHeaderCopy(SiteClient(signIn:=False), 7))
    End Sub

    Private Shared Function PostDetailCopy(ByVal client As HttpClient, ByVal fields As Dictionary(Of String, String)) As String
        Return client.PostAsync("ValledexDetails4TIPrint.aspx", New FormUrlEncodedContent(fields)).Result.Content.ReadAsStringAsync().Result
    End Function

    Private Shared ReadOnly DetailFields As New Dictionary(Of String, String) From {
        {"BillDate", "2026-12-01"}, {"BillNumber", "7"}, {"TransferInSeries", "TI"}, {"StoreCode", "9002"},
        {"FromStore", "9001"}, {"PrintType", "1"}, {"Type", "Transfer In Copy"}}

    <Fact>
    Public Sub DetailCopyPrintsEachLineWithItsAmountAndTheTotals()
        Dim page As String = PostDetailCopy(SiteClient(), DetailFields)
        For Each text As String In {"<td>Product Name</td><td>Style</td><td>StoryName</td><td>Color</td><td>AgeGroup</td><td>BarCodeNo.</td>", "<td>Frock</td><td>S1</td>", "<td>QA001</td><td>2</td><td>120.00</td><td>20.00</td>",
                                    "<td>QA002</td><td>3</td><td>240.00</td><td>60.00</td>", "<td>QB001</td><td>6</td><td>60.00</td><td>30.00</td>",
                                    "<td>90001</td><td>12</td><td>30.00</td><td>30.00</td>", "<td>Total</td><td>23.00</td><td>140.00</td>"}
            Assert.Contains(text, page)
        Next
    End Sub

    <Fact>
    Public Sub DetailCopyPrintedAgainKeepsItsTotal()
        Dim report As New RTIPrintDetails()
        Dim ds As New DataSet()
        ds.ReadXml(New StringReader("<Lines><ProductDetail><PurchaseUnit>12</PurchaseUnit><Quantity>6</Quantity><MRP>120</MRP></ProductDetail></Lines>"))
        report.DataSource = ds
        report.DataMember = "ProductDetail"
        For Each binding As String() In {({"cellPUnit", "PurchaseUnit"}), ({"CellQty", "Quantity"}), ({"cellMRP", "MRP"})}
            Dim cell As XRControl = CType(GetType(RTIPrintDetails).GetProperty(binding(0), BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(report), XRControl)
            cell.DataBindings.Add("Text", ds, "ProductDetail." & binding(1))
        Next
        report.Parameters("Precision").Value = "0.00"
        ' Without an encoder set, Mono's HtmlEncode loads the web configuration in place of App.config.
        System.Web.Util.HttpEncoder.Current = New System.Web.Util.HttpEncoder()
        Dim viewer As New ReportViewer With {.Report = report}
        For Each print As Integer In {1, 2}
            Dim text As New StringWriter()
            viewer.RenderControl(New HtmlTextWriter(text))
            Assert.Contains("<td>Total</td><td></td><td>60.00</td>", text.ToString())
        Next
    End Sub

    <Fact>
    Public Sub DetailCopyNeedsBillDateAndSignIn()
        Dim page As String = PostDetailCopy(SiteClient(), New Dictionary(Of String, String) From {{"BillNumber", "7"}})
        Assert.Contains("The resource cannot be found.", page)
        Assert.DoesNotContain("<td>Total</td>", page)
        Assert.Equal(Helper.Message4InvalidSession, PostDetailCopy(SiteClient(signIn:=False), DetailFields))
    End Sub

End Class
