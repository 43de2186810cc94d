' Builds and shows a print report for a store-to-store transfer, from query-string values and data
' returned by helper calls. Page_Load checks the session, saves the query values in ViewState,
' opens the connection and reads the amount and quantity precision options for StoreCode before it
' calls LoadBillPrint. LoadBillPrint fetches header and detail XML and the details of both stores,
' then fills the RTIPrintHeader labels. It groups the detail lines by the first two characters of
' their bar codes and totals them, then hands the report to rptViewer. The precision fields set in
' Page_Load must be filled before LoadBillPrint formats the grand totals.
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.ShopaidExceptions
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports Fennoren.Web.Util4TIPrint
Imports Fennoren.Web.Help
Imports System.Drawing.Font
Partial Public Class ValledexHeader4TIPrint
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Opened in Page_Load. LoadBillPrint assigns it again from Helper.GetConnection and opens it
    ''' only when its state isn't Open.
    ''' </summary>
    Private Con As Common.DbConnection
    ''' <summary>
    ''' Precision4Amt and Precision4Qty hold option values read for StoreCode. The matching
    ''' Precisionvalue fields are the format strings made from them, and they are used only for the
    ''' grand totals.
    ''' </summary>
    Private Precision4Qty As String
    Private PrecisionvalueQty As String
    Private Precision4Amt As String
    Private PrecisionvalueAmt As String
    ''' <summary>
    ''' Text of the "Type" query value, shown as the report heading when the transaction's
    ''' TransactionValidity is 0.
    ''' </summary>
    Private Type As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim BillDate As String
        Dim BillNumber As String
        Dim TransferInSeries As String
        Dim StoreCode As Object
        Dim FromStoreCode As Object
        Dim PrintType As String

        ' With an invalid session, the page writes the message and ends the response before any
        ' query value or the database is touched.
        If Helper.IsValidSession = False Then
            Response.Write(Helper.Message4InvalidSession)
            Response.End()
            Exit Sub
        End If

        ' Each query value is put into ViewState and read straight back, so a missing parameter
        ' arrives here as Nothing.
        ViewState("BillDate") = Request.QueryString("BillDate")
        ViewState("BillNumber") = Request.QueryString("BillNumber")


        ViewState("TransferInSeries") = Request.QueryString("TransferInSeries")
        ViewState("StoreCode") = Request.QueryString("StoreCode")
        ViewState("FromStore") = Request.QueryString("FromStore")
        ViewState("PrintType") = Request.QueryString("PrintType")
        ViewState("Type") = Request.QueryString("Type")
        BillDate = CType(ViewState("BillDate"), String)
        BillNumber = CType(ViewState("BillNumber"), String)
        TransferInSeries = CType(ViewState("TransferInSeries"), String)
        ' The store codes stay Object and pass unchanged to LoadBillPrint; only CInt at the option
        ' lookups requires StoreCode to be numeric.
        StoreCode = ViewState("StoreCode")
        FromStoreCode = ViewState("FromStore")
        Type = CType(ViewState("Type"), String)
        PrintType = CType(ViewState("PrintType"), String)

        Con = Helper.GetConnection
        Con.Open()
        ' CInt throws if StoreCode or the returned option value isn't numeric, so a bad request
        ' fails here before any report is built.
        Precision4Amt = Helper.GetOptionValue(2, 49, CInt(StoreCode), Con, Nothing)
        PrecisionvalueAmt = Helper.GetPrecision4FormatFnc(CInt(Precision4Amt))
        Precision4Qty = Helper.GetOptionValue(19, 38, CInt(StoreCode), Con, Nothing)
        PrecisionvalueQty = Helper.GetPrecision4FormatFnc(CInt(Precision4Qty))
        ' CInt(BillNumber) fails when BillNumber is missing. The precision fields above must
        ' already be set, because LoadBillPrint formats its totals with them.
        LoadBillPrint(BillDate, CInt(BillNumber), TransferInSeries, StoreCode, FromStoreCode)
    End Sub
    ''' <summary>
    ''' Reads the header and detail data and both stores' details, fills the report's labels and
    ''' group table, and assigns the report to rptViewer only when a header record exists.
    ''' </summary>
    Sub LoadBillPrint(ByVal TransactionDate As String, ByVal TransactionNumber As Integer, ByVal TransactionSeries As String, ByVal StoreCode As Object, ByVal FromStoreCode As Object)

        Dim PrimaryKey(1) As DataColumn

        Dim strClientName, strFrmStoreAdrs1, strFrmStoreAdrs2, strFrmStoreAdrs3, strFrmStorePhone As String
        Dim strFrmCity, strFrmStoreTIN, strFrmStoreDL, strFrmStoreBrandName, strFrmStoreName As String
        Dim strToStoreAdrs1, strToStoreAdrs2, strToStoreAdrs3, strToStorePhone As String
        Dim strToCity, strToStoreTIN, strToStoreDL, strToStoreBrandName, strToStoreName As String
        Dim strFrmPincode, strToPincode, strPrecision As String
        Dim strQtyPrecision As String
        Dim row As DataRow
        Dim headerSelectionCriteria As Hashtable
        Dim result As String
        Dim XmlHeader As System.Xml.XmlDocument
        Dim RecordNode As System.Xml.XmlNode
        Dim strStoreDetails As String
        Dim StoreXmlDocument As System.Xml.XmlDocument
        Dim StoreNode As System.Xml.XmlNode
        Dim DS4Print As DataSet
        Dim drPrintDetails As DataRow
        Dim result4Copy4Print As String
        Dim PrintHeader As RTIPrintHeader
        ' These accumulate the rounded values as displayed in each group row, not the raw sums, so
        ' the printed total matches the rows above it.
        Dim TotalGroupWiseAmt As Double = 0.0
        Dim TotalGroupWiseQty As Double = 0.0
        Dim sr As IO.StringReader
        Dim strTOutFooter As String
        Dim storeFooter As Option4Store

        Try
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ' Series and number are joined with no separator, e.g. series "A" and number 15 give
            ' "A15" on the report.
            Dim TransactionID As String = TransactionSeries & TransactionNumber

            ' The header lookup passes the date under "fDate", while the detail lookup below
            ' passes it under "gDate".
            headerSelectionCriteria = New Hashtable
            headerSelectionCriteria.Add("fDate", TransactionDate)
            headerSelectionCriteria.Add("gNumber", TransactionNumber)
            headerSelectionCriteria.Add("SCode", StoreCode)
            headerSelectionCriteria.Add("FSCode", FromStoreCode)
            result = TIPrintHelper.GetTransferInCopyHeader4Print(Con, headerSelectionCriteria)


            headerSelectionCriteria = New Hashtable
            headerSelectionCriteria.Add("gDate", TransactionDate)
            headerSelectionCriteria.Add("gNumber", TransactionNumber)
            headerSelectionCriteria.Add("SCode", StoreCode)
            headerSelectionCriteria.Add("FSCode", FromStoreCode)
            ' The two lookups return different sentinel strings when nothing is found: "No
            ' Records" for the header and "No Record Found" for the detail.
            result4Copy4Print = TIPrintHelper.GetTransferInCopyDetail4Print(Con, headerSelectionCriteria, 0, "0.00")

            PrintHeader = New RTIPrintHeader()

            ' When no header exists, nothing is filled and no report is assigned to rptViewer.
            If result <> "No Records" Then

                strClientName = Setup.GetClientName(Con)
                ' Sending-store details. Text without a <StoreDetails> element is treated as a
                ' failure and raised with the client name.
                strStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", FromStoreCode)
                If strStoreDetails.Contains("<StoreDetails>") Then
                    StoreXmlDocument = New System.Xml.XmlDocument
                    StoreXmlDocument.LoadXml(strStoreDetails)
                Else
                    Throw New ApplicationException(strClientName & " - ssp_GetStoreDetails4PrintOut")
                End If

                ' Each attribute is read with GetNamedItem(...).Value, so a missing attribute or
                ' an unmatched XPath raises a NullReferenceException, which reaches the outer
                ' Catch.
                StoreNode = StoreXmlDocument.DocumentElement.SelectSingleNode("//StoreDetails/Store")

                strFrmStoreAdrs1 = StoreNode.Attributes.GetNamedItem("Address1").Value
                strFrmStoreAdrs2 = StoreNode.Attributes.GetNamedItem("Address2").Value
                strFrmStoreAdrs3 = StoreNode.Attributes.GetNamedItem("Address3").Value
                strFrmStorePhone = StoreNode.Attributes.GetNamedItem("LandLine").Value
                strFrmStoreBrandName = StoreNode.Attributes.GetNamedItem("StoreBrandName").Value
                strFrmStoreName = StoreNode.Attributes.GetNamedItem("StoreName").Value
                strFrmStoreTIN = StoreNode.Attributes.GetNamedItem("TINNumber").Value
                strFrmStoreDL = StoreNode.Attributes.GetNamedItem("DLNumber").Value
                strFrmCity = StoreNode.Attributes.GetNamedItem("CityName").Value
                strFrmPincode = StoreNode.Attributes.GetNamedItem("Pincode").Value
                ' strPrecision comes from the sending store's Precision attribute and formats each
                ' group's quantity and amount.
                strPrecision = Helper.GetPrecision4FormatFnc(CInt(StoreNode.Attributes.GetNamedItem("Precision").Value))
                strQtyPrecision = Helper.GetPrecision4XtraReportQty(Con, False, FromStoreCode, False, Nothing, False, Nothing)

                ' The same procedure is called for the receiving store. From here on, StoreNode
                ' points to this store's node, which the lblSetUpName step relies on.
                strStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If strStoreDetails.Contains("<StoreDetails>") Then
                    StoreXmlDocument = New System.Xml.XmlDocument
                    StoreXmlDocument.LoadXml(strStoreDetails)
                Else
                    Throw New ApplicationException(strClientName & " - ssp_GetStoreDetails4PrintOut")
                End If
                StoreNode = StoreXmlDocument.DocumentElement.SelectSingleNode("//StoreDetails/Store")

                strToStoreAdrs1 = StoreNode.Attributes.GetNamedItem("Address1").Value
                strToStoreAdrs2 = StoreNode.Attributes.GetNamedItem("Address2").Value
                strToStoreAdrs3 = StoreNode.Attributes.GetNamedItem("Address3").Value
                strToStoreName = StoreNode.Attributes.GetNamedItem("StoreName").Value
                strToStoreTIN = StoreNode.Attributes.GetNamedItem("TINNumber").Value
                strToStoreDL = StoreNode.Attributes.GetNamedItem("DLNumber").Value
                strToStorePhone = StoreNode.Attributes.GetNamedItem("LandLine").Value
                strToStoreBrandName = StoreNode.Attributes.GetNamedItem("StoreBrandName").Value
                strToCity = StoreNode.Attributes.GetNamedItem("CityName").Value
                strToPincode = StoreNode.Attributes.GetNamedItem("Pincode").Value

                XmlHeader = New System.Xml.XmlDocument
                XmlHeader.LoadXml(result)
                ' The first TransferIn element supplies the heading, date, validity and remarks.
                RecordNode = XmlHeader.DocumentElement.SelectSingleNode("//TransferInCopy/TransferIn")

                ' The footer starts as the option group 1 value. When the option is
                ' store-specific, the sending store's own value replaces it. Val turns a
                ' non-numeric code into 0, and a missing store entry leaves the default in place.
                Dim FooterParameter As New OptionParameter("OptionGroupID=1 and ParameterKey='TOutFooterMsg'", Con)
                strTOutFooter = FooterParameter.ParameterValue

                If FooterParameter.IsStoreSpecific = True Then
                    Try
                        storeFooter = New Option4Store("OptionGroupID=1 AND ParameterID=" & FooterParameter.ParameterID & " AND StoreCode=" & CLng(Val(CStr(FromStoreCode))), Con)
                        strTOutFooter = storeFooter.StoreSpecificValue
                    Catch ex As Fennoren.Shopaid.Option4StoreNotFoundException
                    End Try
                End If

                ' A non-empty brand name is preferred over the store name.
                If strFrmStoreBrandName <> "" Then
                    PrintHeader.lblFrmStoreName.Text = strFrmStoreBrandName
                Else
                    PrintHeader.lblFrmStoreName.Text = strFrmStoreName
                End If
                ' Each address line gets a trailing comma only when it is non-empty. Empty lines
                ' leave the label's text untouched.
                If strFrmStoreAdrs1 <> "" Then
                    PrintHeader.lblFrmStoreAdrs1.Text = strFrmStoreAdrs1 & ","
                End If
                If strFrmStoreAdrs2 <> "" Then
                    PrintHeader.lblFrmStoreAdrs2.Text = strFrmStoreAdrs2 & ","
                End If
                If strFrmStoreAdrs3 <> "" Then
                    PrintHeader.lblFrmStoreAdrs3.Text = strFrmStoreAdrs3
                End If
                ' City "X" with pincode "123" gives "X: 123". With no city, it gives "Pincode:
                ' 123". With neither, the label keeps its existing text.
                If strFrmCity <> "" Then
                    PrintHeader.lblFrmCity.Text = strFrmCity
                    If strFrmPincode <> "" Then
                        PrintHeader.lblFrmCity.Text &= ": " & strFrmPincode
                    End If
                Else
                    If strFrmPincode <> "" Then
                        PrintHeader.lblFrmCity.Text = "Pincode: " & strFrmPincode
                    End If
                End If

                If strFrmStorePhone <> "" Then
                    PrintHeader.lblFrmStorePhone.Text = Trim("Phone : " & strFrmStorePhone) & ","
                End If
                ' TIN and DL share one label. Both present gives "TIN Number : T1,DL Number  :
                ' D1", and DL alone gives just its own part. Trim only removes outer spaces.
                If strFrmStoreTIN <> "" Then
                    PrintHeader.lblFrmStoreTIN.Text = Trim("TIN Number : " & strFrmStoreTIN) & ","
                End If
                If strFrmStoreDL <> "" Then
                    PrintHeader.lblFrmStoreTIN.Text &= Trim("DL Number  : " & strFrmStoreDL)
                End If
                If strToStoreBrandName <> "" Then
                    PrintHeader.lblToStoreName.Text = strToStoreBrandName
                Else
                    PrintHeader.lblToStoreName.Text = strToStoreName
                End If
                If strToStoreAdrs1 <> "" Then
                    PrintHeader.lblToStoreAdress1.Text = strToStoreAdrs1 & ","
                End If
                If strToStoreAdrs2 <> "" Then
                    PrintHeader.lblToStoreAdress2.Text = strToStoreAdrs2 & ","
                End If
                If strToStoreAdrs3 <> "" Then
                    ' This appends to the label's existing text, where the sending side's third
                    ' line assigns it.
                    PrintHeader.lblToStoreAdress3.Text &= strToStoreAdrs3
                End If

                If strToCity <> "" Then
                    PrintHeader.lblToCity.Text = strToCity
                    If strToPincode <> "" Then
                        PrintHeader.lblToCity.Text &= ": " & strToPincode
                    End If
                Else
                    If strToPincode <> "" Then
                        PrintHeader.lblToCity.Text = "Pincode: " & strToPincode
                    End If
                End If
                If strToStorePhone <> "" Then
                    PrintHeader.lblToStorePhone.Text = Trim("Phone : " & strToStorePhone) & ","
                End If
                If strToStoreTIN <> "" Then
                    PrintHeader.lblToStoreTIN.Text = Trim("TIN Number : " & strToStoreTIN) & ","
                End If
                If strToStoreDL <> "" Then
                    PrintHeader.lblToStoreTIN.Text &= Trim("DL Number  : " & strToStoreDL)

                End If

                ' A TransactionValidity of 0 shows the Type text between line breaks, and 1 shows
                ' the cancelled heading. Any other value leaves CellHead as it was.
                If RecordNode.Attributes.Count > 0 Then
                    If CDbl(RecordNode.Attributes.GetNamedItem("TransactionValidity").Value) = 0 Then
                        PrintHeader.CellHead.Text = vbCrLf & vbCrLf & Type & vbCrLf
                    ElseIf CDbl(RecordNode.Attributes.GetNamedItem("TransactionValidity").Value) = 1 Then
                        PrintHeader.CellHead.Text = " Transferout Copy  Cancelled"
                    End If

                    PrintHeader.lblTONo.Text = ": " & TransactionID
                    PrintHeader.lblTODate.Text = " Date : " & RecordNode.Attributes.GetNamedItem("TransferInDate").Value
                    PrintHeader.lblFrmStore.Text = ": " & strFrmStoreName

                    PrintHeader.lblToStore.Text = ": " & strToStoreName
                End If
                ' The detail XML is read into this DataSet, and its first table supplies the rows
                ' that are grouped below.
                DS4Print = New DataSet("ProductDetail")

                ' With no detail rows, the group table is hidden and both totals stay 0, so they
                ' still print, formatted as zero.
                If result4Copy4Print <> "No Record Found" Then

                    sr = New IO.StringReader(result4Copy4Print)
                    DS4Print.ReadXml(sr)

                    PrintHeader.lblStatus.Text = "Goods received in good condition"
                    PrintHeader.lblSign.Text = "Signature & Seal"

                    ' Remarks get a heading and a line break only when present. Otherwise the
                    ' label is cleared.
                    If RecordNode.Attributes.GetNamedItem("Remarks").Value <> "" Then
                        PrintHeader.lblRemarks.Text = "Remarks :" & vbNewLine & RecordNode.Attributes.GetNamedItem("Remarks").Value
                    Else
                        PrintHeader.lblRemarks.Text = ""
                    End If

                    PrintHeader.lblGreetings.Text = strTOutFooter

                    ' Group is the primary key, so Rows.Find can locate an existing group and
                    ' repeated prefixes add into one row.
                    Dim tblGroups As DataTable
                    tblGroups = New DataTable("GroupTable")
                    tblGroups.Columns.Add(New DataColumn("Group", GetType(System.String)))
                    tblGroups.Columns.Add(New DataColumn("Quantity", GetType(System.Decimal)))
                    tblGroups.Columns.Add(New DataColumn("Amount", GetType(System.Decimal)))
                    PrimaryKey(0) = tblGroups.Columns("Group")
                    tblGroups.PrimaryKey = PrimaryKey
                    ' Only the first two characters are tested, so a key is exactly two of
                    ' letters, apostrophe or period. "AB123" groups under "AB", while "A1234" and
                    ' one-character bar codes are left out of the groups and the totals.
                    Dim GroupKeyPattern As New System.Text.RegularExpressions.Regex("^[a-zA-Z'.]{1,2}$")

                    For Each drPrintDetails In DS4Print.Tables(0).Rows
                        If drPrintDetails("BarCodeNo").ToString.Length >= 2 Then
                            If GroupKeyPattern.IsMatch(drPrintDetails("BarCodeNo").ToString.Substring(0, 2)) Then
                                row = tblGroups.Rows.Find(drPrintDetails("BarCodeNo").ToString.Substring(0, 2))
                                If Not row Is Nothing Then
                                    ' Val reads the leading number of the value's text, and text
                                    ' with no number counts as 0.
                                    row(1) = Val(row(1)) + Val(drPrintDetails("Quantity"))
                                    row(2) = Val(row(2)) + Val(drPrintDetails("Amount"))
                                Else
                                    row = tblGroups.NewRow
                                    row(0) = drPrintDetails("BarCodeNo").ToString.Substring(0, 2)
                                    row(1) = Val(drPrintDetails("Quantity"))
                                    row(2) = Val(drPrintDetails("Amount"))
                                    tblGroups.Rows.Add(row)
                                End If
                                tblGroups.AcceptChanges()
                            End If
                        End If
                    Next


                    Dim RowFont As String = "Tahoma"
                    Dim RowFontSize As Integer = 8
                    Dim TOutFont As System.Drawing.Font = New System.Drawing.Font(RowFont, RowFontSize, System.Drawing.FontStyle.Regular)
                    ' The first group fills the cells built into the report's design. Each later
                    ' group gets a new row appended to TableGroup, in the order the groups were
                    ' first met.
                    If tblGroups.Rows.Count > 0 Then
                        For iCount As Integer = 0 To tblGroups.Rows.Count - 1
                            row = tblGroups.Rows(iCount)
                            Select Case iCount + 1
                                Case 1

                                    PrintHeader.cellGroup.Text = CStr(row("Group"))
                                    PrintHeader.cellQuantity.Text = Format(Val(row("Quantity")), strPrecision)
                                    ' The cell text is parsed back, so the total adds the rounded
                                    ' value. If strPrecision gives two decimals, 1.256 shows as
                                    ' "1.26" and 1.26 is added.
                                    TotalGroupWiseQty += CDbl(PrintHeader.cellQuantity.Text)

                                    PrintHeader.cellGroupAmount.Text = Format(Val(row("Amount")), strPrecision)
                                    TotalGroupWiseAmt += CDbl(PrintHeader.cellGroupAmount.Text)

                                Case Else
                                    Dim RowGroup As XRTableRow = New XRTableRow()
                                    RowGroup.Font = TOutFont
                                    ' The cell widths 375, 192 and 183 add up to the row width of
                                    ' 750.
                                    RowGroup.Width = 750
                                    RowGroup.Height = 25

                                    Dim CellGroup As XRTableCell = New XRTableCell()
                                    CellGroup.Width = 375
                                    CellGroup.Font = TOutFont
                                    CellGroup.Text = CStr(row("Group"))
                                    CellGroup.TextAlignment = TextAlignment.MiddleLeft
                                    CellGroup.BorderColor = System.Drawing.Color.Black
                                    ' BorderSide values are flags, so adding them combines the
                                    ' edges. Only this first cell carries a left edge, while the
                                    ' others take bottom and right.
                                    CellGroup.Borders = BorderSide.Left + BorderSide.Bottom + BorderSide.Right
                                    RowGroup.Cells.Add(CellGroup)

                                    Dim CellQuantity As XRTableCell = New XRTableCell()
                                    CellQuantity.Width = 192
                                    CellQuantity.Font = TOutFont
                                    CellQuantity.Text = Format(Val(row("Quantity")), strPrecision)
                                    ' As in the first group, the value shown with strPrecision is
                                    ' what the total adds.
                                    TotalGroupWiseQty += CDbl(CellQuantity.Text)
                                    CellQuantity.TextAlignment = TextAlignment.MiddleRight
                                    CellQuantity.BorderColor = System.Drawing.Color.Black
                                    CellQuantity.Borders = BorderSide.Bottom + BorderSide.Right
                                    RowGroup.Cells.Add(CellQuantity)

                                    Dim CellGroupAmount As XRTableCell = New XRTableCell()
                                    CellGroupAmount.Width = 183
                                    CellGroupAmount.Font = TOutFont
                                    CellGroupAmount.Text = Format(Val(row("Amount")), strPrecision)
                                    TotalGroupWiseAmt += CDbl(CellGroupAmount.Text)
                                    CellGroupAmount.TextAlignment = TextAlignment.MiddleRight
                                    CellGroupAmount.BorderColor = System.Drawing.Color.Black
                                    CellGroupAmount.Borders = BorderSide.Bottom + BorderSide.Right
                                    RowGroup.Cells.Add(CellGroupAmount)

                                    PrintHeader.TableGroup.Rows.Add(RowGroup)
                            End Select

                        Next

                    End If


                Else
                    PrintHeader.TableGroup.Visible = False
                End If

                ' The totals use the StoreCode precision strings set in Page_Load, while the group
                ' rows use the sending store's strPrecision, so the two can show different
                ' decimals.
                PrintHeader.CellTotalQty.Text = Format(TotalGroupWiseQty, PrecisionvalueQty)
                PrintHeader.CellTotalAmt.Text = Format(TotalGroupWiseAmt, PrecisionvalueAmt)

                ' The words are made from the formatted total text, so they reflect the rounded
                ' amount.
                PrintHeader.CellAmtInWords.Text = Helper.AmountInWords(PrintHeader.CellTotalAmt.Text)


                If strToStoreBrandName IsNot Nothing AndAlso strToStoreBrandName <> "" Then
                    ' StoreNode now holds the StoreCode store's node, so this reads the same brand
                    ' name as strToStoreBrandName.
                    PrintHeader.lblSetUpName.Text = "For  " + StoreNode.Attributes.GetNamedItem("StoreBrandName").Value

                Else
                    ' Without a receiving-store brand name, the sign-off uses the receiving
                    ' store's name.
                    PrintHeader.lblSetUpName.Text = "For  " + strToStoreName

                End If


                ' The report is shown only from here, once every label and group row has been
                ' filled.
                rptViewer.Report = PrintHeader
                PrintHeader.Visible = True



            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


End Class
