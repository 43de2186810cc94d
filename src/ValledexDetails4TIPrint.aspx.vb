' Renders a printable transfer-in bill as a DevExpress report inside a web viewer. On the first
' request, Page_Load copies the posted form fields into ViewState, so postbacks, which don't carry
' those fields, can still rebuild the report. It refuses requests that have neither posted nor
' saved data, and checks the session before doing any work. It then opens the shared connection
' and reads the amount and quantity precision options. Finally it hands the bill keys to
' LoadBillPrint, which loads the product lines as XML into a DataSet, binds them to report cells
' and attaches the report to the viewer.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Web
Imports System.Web.UI.HtmlControls
Imports Fennoren.Shopaid4Sql
Imports System.IO

Imports Fennoren.Web.Help.Helper
Imports Fennoren.Web.Util4TIPrint.TIPrintHelper


Partial Public Class ValledexDetails4TIPrint
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Opened in Page_Load and reused by LoadBillPrint, which opens it again only if it is not
    ''' already open.
    ''' </summary>
    Dim Con As Common.DbConnection
    ''' <summary>
    ''' Raw option value read from the store's settings; it must be an integer string because
    ''' Page_Load converts it with CInt.
    ''' </summary>
    Dim Precision4Amt As String
    ''' <summary>
    ''' Format string built from Precision4Amt; LoadBillPrint passes it to the report's "Precision"
    ''' parameter, so Page_Load must set it first.
    ''' </summary>
    Dim PrecisionValue4Amt As String
    Dim Precision4Qty As String
    Dim PrecisionValue4Qty As String
    Dim Type As String

#Region "Page Load"

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim BillDate As String
        Dim BillNumber As String

        ' A missing value in both places means the page was neither posted to nor loaded before,
        ' so it shows a not-found message and hides the report controls instead of querying.
        If Request.Form("BillDate") Is Nothing AndAlso _
           Me.ViewState("BillDate") Is Nothing Then
            Response.Write("<h2 style='font-family: Verdana;font-weight: normal;font-size: 14pt;color: maroon;'><I>The resource cannot be found.</I></h2>")
            Me.rptToolbar.Visible = False
            Me.rptViewer.Visible = False
            Exit Sub
        Else
            ' Response.End stops the request here, so no later code runs for an invalid session.
            If Not IsValidSession() Then
                Response.Write(Message4InvalidSession)
                Response.End()
                Exit Sub
            End If
        End If
        ' Only the first request carries the posted fields, so they are saved once and later
        ' requests read them back from ViewState.
        If (Not IsPostBack) Then
            Me.ViewState("BillDate") = Request.Form("BillDate")
            Me.ViewState("BillNumber") = Request.Form("BillNumber")
            Me.ViewState("TransferInSeries") = Request.Form("TransferInSeries")
            Me.ViewState("StoreCode") = Request.Form("StoreCode")
            Me.ViewState("FromStore") = Request.Form("FromStore")
            Me.ViewState("PrintType") = Request.Form("PrintType")
            Me.ViewState("Type") = Request.Form("Type")

        End If

        BillDate = CStr(Me.ViewState("BillDate"))
        BillNumber = CStr(Me.ViewState("BillNumber"))
        Dim TransferInSeries As String = CStr(Me.ViewState("TransferInSeries"))
        Dim StoreCode As Object = Me.ViewState("StoreCode")
        Dim FromStore As String = CStr(Me.ViewState("FromStore"))
        Dim PrintType As String = CStr(Me.ViewState("PrintType"))
        Type = CStr(Me.ViewState("Type"))

        Con = GetConnection()
        Con.Open()
        '........For decimal point control
        Precision4Amt = GetOptionValue(2, 49, StoreCode, Con)
        PrecisionValue4Amt = GetPrecision4FormatFnc(CInt(Precision4Amt))
        Precision4Qty = GetOptionValue(19, 38, StoreCode, Con)
        PrecisionValue4Qty = GetPrecision4FormatFnc(CInt(Precision4Qty))

        ' BillNumber is converted to Integer here, so a non-numeric bill number fails before the
        ' query runs.
        LoadBillPrint(BillDate, CInt(BillNumber), TransferInSeries, StoreCode, FromStore)
    End Sub

#End Region


    Public Sub LoadBillPrint(ByVal TransactionDate As String, ByVal TransactionNumber As Integer, ByVal TransactionSeries As String, ByVal StoreCode As Object, ByVal FromStoreCode As Object)

        Dim ProductDetails As String
        Dim ds As DataSet
        Dim SelectionCriteria As Hashtable

        Dim DefaultEditingStatus As Boolean

        Try

            ' Opening only when needed lets this method run whether or not the connection it
            ' receives is already open.
            Con = GetConnection()
            If (Con.State <> ConnectionState.Open) Then
                Con.Open()
            End If
            Dim TransactionID As String
            Dim objRTI As RTIPrintDetails

            TransactionID = TransactionSeries & TransactionNumber
            SelectionCriteria = New Hashtable
            ' These key names are what GetTransferInCopyDetail4Print receives to select the bill
            ' lines.
            SelectionCriteria.Add("gDate", TransactionDate)
            SelectionCriteria.Add("gNumber", TransactionNumber)
            SelectionCriteria.Add("SCode", StoreCode)
            SelectionCriteria.Add("FSCode", FromStoreCode)
            ProductDetails = GetTransferInCopyDetail4Print(Con, SelectionCriteria, 0, "0.00")

            objRTI = New RTIPrintDetails()
            ds = New DataSet("ProductDetail")
            Dim sr As StringReader = New StringReader(ProductDetails)
            ' ReadXml builds the DataSet's tables from the XML, so a table named ProductDetail
            ' must come back for the DataMember and the "ProductDetail.*" bindings below to
            ' resolve.
            ds.ReadXml(sr)
            objRTI.DataSource = ds
            ' Selecting the ProductDetail table makes each of its rows drive one detail row of the
            ' report.
            objRTI.DataMember = "ProductDetail"
            objRTI.cellPName.DataBindings.Add("Text", ds, "ProductDetail.ProductName")
            objRTI.CellStyle.DataBindings.Add("Text", ds, "ProductDetail.Style")
            objRTI.cellProgramName.DataBindings.Add("Text", ds, "ProductDetail.ProgramName")
            objRTI.CellColor.DataBindings.Add("Text", ds, "ProductDetail.Color")
            objRTI.cellAgeGroup.DataBindings.Add("Text", ds, "ProductDetail.AgeGroup")
            objRTI.cellBarCodeNo.DataBindings.Add("Text", ds, "ProductDetail.BarCodeNo")
            objRTI.cellPUnit.DataBindings.Add("Text", ds, "ProductDetail.PurchaseUnit")
            objRTI.CellQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")
            objRTI.cellAmount.DataBindings.Add("Text", ds, "ProductDetail.Amount")

            objRTI.Parameters("Precision").Value = PrecisionValue4Amt
            DefaultEditingStatus = CBool(GetOptionValue(1, 20, Convert.ToInt32(FromStoreCode), Con))
            objRTI.cellTotalQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")
            objRTI.cellMRP.DataBindings.Add("Text", ds, "ProductDetail.MRP")
            ' Attaching the report to the viewer is what renders it on the page.
            rptViewer.Report = objRTI
            objRTI.Visible = True

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

End Class
