Imports Fennoren.Shopaid

''' <summary>
''' Transfer-in print form on A4. PageWidth 827 less margins 55 and 16 leaves 756, so every 750-wide
''' table fits with 6 to spare; widening one past that pushes it off the page.
''' </summary>
Public Class RTIPrintHeader
	Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

	''' <summary>
	''' Builds the whole layout in InitializeComponent, and nothing else runs here; the Friend
	''' fields below let code in the same assembly set label text after construction.
	''' </summary>
	Public Sub New()
		' Base construction has to come first, because InitializeComponent adds the bands to the
		' inherited Bands collection.
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'XtraReport overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' InitializeComponent never creates components, so the Nothing check keeps this from
		' throwing.
		If disposing AndAlso Not (components Is Nothing) Then
			components.Dispose()
		End If
		' Runs in both paths so XtraReport releases its bands and controls.
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TableGroup = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Quantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellGroup = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGroupAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblToStoreAdress1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStoreTIN = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStorePhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStoreAdress3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStoreAdress2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblToStoreName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblFrmStoreTIN = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmStorePhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmStoreAdrs2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmStoreAdrs3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblFrmStoreName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblFrmStoreAdrs1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CellHead = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTONo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTODate = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTotalCell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSetUpName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellAmtInWords = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblGreetings = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMRPValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmCity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToCity = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.TableGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TableGroup})
        Me.Detail.Height = 50
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TableGroup
        '
        Me.TableGroup.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TableGroup.Location = New System.Drawing.Point(0, 0)
        Me.TableGroup.Name = "TableGroup"
        Me.TableGroup.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow7})
        Me.TableGroup.Size = New System.Drawing.Size(750, 50)
        Me.TableGroup.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.Quantity, Me.XrTableCell4})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(750, 25)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(375, 25)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Group"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Quantity
        '
        Me.Quantity.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Quantity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity.Location = New System.Drawing.Point(375, 0)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Quantity.Size = New System.Drawing.Size(192, 25)
        Me.Quantity.StylePriority.UseBorders = False
        Me.Quantity.StylePriority.UseFont = False
        Me.Quantity.StylePriority.UseTextAlignment = False
        Me.Quantity.Text = "Quantity"
        Me.Quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Location = New System.Drawing.Point(567, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(183, 25)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Amount"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellGroup, Me.cellQuantity, Me.cellGroupAmount})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(750, 25)
        '
        'cellGroup
        '
        Me.cellGroup.Location = New System.Drawing.Point(0, 0)
        Me.cellGroup.Name = "cellGroup"
        Me.cellGroup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroup.Size = New System.Drawing.Size(375, 25)
        Me.cellGroup.StylePriority.UseTextAlignment = False
        Me.cellGroup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Location = New System.Drawing.Point(375, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(192, 25)
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGroupAmount
        '
        Me.cellGroupAmount.Location = New System.Drawing.Point(567, 0)
        Me.cellGroupAmount.Name = "cellGroupAmount"
        Me.cellGroupAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroupAmount.Size = New System.Drawing.Size(183, 25)
        Me.cellGroupAmount.StylePriority.UseTextAlignment = False
        Me.cellGroupAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblToCity, Me.lblFrmCity, Me.lblToStoreAdress1, Me.lblToStoreTIN, Me.lblToStorePhone, Me.lblToStoreAdress3, Me.lblToStoreAdress2, Me.XrTable7, Me.lblFrmStoreTIN, Me.lblFrmStorePhone, Me.XrLabel2, Me.lblFrmStoreAdrs2, Me.lblFrmStoreAdrs3, Me.XrTable6, Me.lblFrmStoreAdrs1, Me.CellHead, Me.XrTable2})
        Me.PageHeader.Height = 286
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblToStoreAdress1
        '
        Me.lblToStoreAdress1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToStoreAdress1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStoreAdress1.Location = New System.Drawing.Point(492, 25)
        Me.lblToStoreAdress1.Name = "lblToStoreAdress1"
        Me.lblToStoreAdress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreAdress1.Size = New System.Drawing.Size(258, 25)
        Me.lblToStoreAdress1.StylePriority.UseBorders = False
        Me.lblToStoreAdress1.StylePriority.UseFont = False
        Me.lblToStoreAdress1.StylePriority.UseTextAlignment = False
        Me.lblToStoreAdress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblToStoreTIN
        '
        Me.lblToStoreTIN.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToStoreTIN.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStoreTIN.Location = New System.Drawing.Point(450, 150)
        Me.lblToStoreTIN.Name = "lblToStoreTIN"
        Me.lblToStoreTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreTIN.Size = New System.Drawing.Size(300, 25)
        Me.lblToStoreTIN.StylePriority.UseBorders = False
        Me.lblToStoreTIN.StylePriority.UseFont = False
        Me.lblToStoreTIN.StylePriority.UseTextAlignment = False
        Me.lblToStoreTIN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblToStorePhone
        '
        Me.lblToStorePhone.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToStorePhone.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStorePhone.Location = New System.Drawing.Point(492, 125)
        Me.lblToStorePhone.Name = "lblToStorePhone"
        Me.lblToStorePhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStorePhone.Size = New System.Drawing.Size(258, 25)
        Me.lblToStorePhone.StylePriority.UseBorders = False
        Me.lblToStorePhone.StylePriority.UseFont = False
        Me.lblToStorePhone.StylePriority.UseTextAlignment = False
        Me.lblToStorePhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblToStoreAdress3
        '
        Me.lblToStoreAdress3.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToStoreAdress3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStoreAdress3.Location = New System.Drawing.Point(492, 75)
        Me.lblToStoreAdress3.Name = "lblToStoreAdress3"
        Me.lblToStoreAdress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreAdress3.Size = New System.Drawing.Size(258, 25)
        Me.lblToStoreAdress3.StylePriority.UseBorders = False
        Me.lblToStoreAdress3.StylePriority.UseFont = False
        Me.lblToStoreAdress3.StylePriority.UseTextAlignment = False
        Me.lblToStoreAdress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblToStoreAdress2
        '
        Me.lblToStoreAdress2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToStoreAdress2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStoreAdress2.Location = New System.Drawing.Point(492, 50)
        Me.lblToStoreAdress2.Name = "lblToStoreAdress2"
        Me.lblToStoreAdress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreAdress2.Size = New System.Drawing.Size(258, 25)
        Me.lblToStoreAdress2.StylePriority.UseBorders = False
        Me.lblToStoreAdress2.StylePriority.UseFont = False
        Me.lblToStoreAdress2.StylePriority.UseTextAlignment = False
        Me.lblToStoreAdress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(450, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable7.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.lblToStoreName})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(43, 25)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "To:"
        '
        'lblToStoreName
        '
        Me.lblToStoreName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblToStoreName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStoreName.Location = New System.Drawing.Point(43, 0)
        Me.lblToStoreName.Name = "lblToStoreName"
        Me.lblToStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreName.Size = New System.Drawing.Size(257, 25)
        Me.lblToStoreName.StylePriority.UseBorders = False
        Me.lblToStoreName.StylePriority.UseFont = False
        Me.lblToStoreName.StylePriority.UseTextAlignment = False
        Me.lblToStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFrmStoreTIN
        '
        Me.lblFrmStoreTIN.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblFrmStoreTIN.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStoreTIN.Location = New System.Drawing.Point(0, 150)
        Me.lblFrmStoreTIN.Name = "lblFrmStoreTIN"
        Me.lblFrmStoreTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStoreTIN.Size = New System.Drawing.Size(300, 25)
        Me.lblFrmStoreTIN.StylePriority.UseBorders = False
        Me.lblFrmStoreTIN.StylePriority.UseFont = False
        Me.lblFrmStoreTIN.StylePriority.UseTextAlignment = False
        Me.lblFrmStoreTIN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFrmStorePhone
        '
        Me.lblFrmStorePhone.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmStorePhone.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStorePhone.Location = New System.Drawing.Point(42, 125)
        Me.lblFrmStorePhone.Name = "lblFrmStorePhone"
        Me.lblFrmStorePhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStorePhone.Size = New System.Drawing.Size(258, 25)
        Me.lblFrmStorePhone.StylePriority.UseBorders = False
        Me.lblFrmStorePhone.StylePriority.UseFont = False
        Me.lblFrmStorePhone.StylePriority.UseTextAlignment = False
        Me.lblFrmStorePhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel2.Location = New System.Drawing.Point(0, 25)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(42, 125)
        Me.XrLabel2.StylePriority.UseBorders = False
        '
        'lblFrmStoreAdrs2
        '
        Me.lblFrmStoreAdrs2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmStoreAdrs2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStoreAdrs2.Location = New System.Drawing.Point(42, 50)
        Me.lblFrmStoreAdrs2.Name = "lblFrmStoreAdrs2"
        Me.lblFrmStoreAdrs2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStoreAdrs2.Size = New System.Drawing.Size(258, 25)
        Me.lblFrmStoreAdrs2.StylePriority.UseBorders = False
        Me.lblFrmStoreAdrs2.StylePriority.UseFont = False
        Me.lblFrmStoreAdrs2.StylePriority.UseTextAlignment = False
        Me.lblFrmStoreAdrs2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFrmStoreAdrs3
        '
        Me.lblFrmStoreAdrs3.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmStoreAdrs3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStoreAdrs3.Location = New System.Drawing.Point(42, 75)
        Me.lblFrmStoreAdrs3.Name = "lblFrmStoreAdrs3"
        Me.lblFrmStoreAdrs3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStoreAdrs3.Size = New System.Drawing.Size(258, 25)
        Me.lblFrmStoreAdrs3.StylePriority.UseBorders = False
        Me.lblFrmStoreAdrs3.StylePriority.UseFont = False
        Me.lblFrmStoreAdrs3.StylePriority.UseTextAlignment = False
        Me.lblFrmStoreAdrs3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable6.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.lblFrmStoreName})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(43, 25)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = "From:"
        '
        'lblFrmStoreName
        '
        Me.lblFrmStoreName.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFrmStoreName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStoreName.Location = New System.Drawing.Point(43, 0)
        Me.lblFrmStoreName.Name = "lblFrmStoreName"
        Me.lblFrmStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStoreName.Size = New System.Drawing.Size(257, 25)
        Me.lblFrmStoreName.StylePriority.UseBorders = False
        Me.lblFrmStoreName.StylePriority.UseFont = False
        Me.lblFrmStoreName.StylePriority.UseTextAlignment = False
        Me.lblFrmStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFrmStoreAdrs1
        '
        Me.lblFrmStoreAdrs1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmStoreAdrs1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStoreAdrs1.Location = New System.Drawing.Point(42, 25)
        Me.lblFrmStoreAdrs1.Name = "lblFrmStoreAdrs1"
        Me.lblFrmStoreAdrs1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStoreAdrs1.Size = New System.Drawing.Size(258, 25)
        Me.lblFrmStoreAdrs1.StylePriority.UseBorders = False
        Me.lblFrmStoreAdrs1.StylePriority.UseFont = False
        Me.lblFrmStoreAdrs1.StylePriority.UseTextAlignment = False
        Me.lblFrmStoreAdrs1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellHead
        '
        Me.CellHead.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellHead.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellHead.Location = New System.Drawing.Point(300, 0)
        Me.CellHead.Name = "CellHead"
        Me.CellHead.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHead.Size = New System.Drawing.Size(150, 175)
        Me.CellHead.StylePriority.UseBorders = False
        Me.CellHead.StylePriority.UseFont = False
        Me.CellHead.StylePriority.UseTextAlignment = False
        Me.CellHead.Text = "CellHead"
        Me.CellHead.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 175)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(750, 111)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(750, 111)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.lblTONo, Me.lblFrmStore, Me.XrLabel4, Me.XrLabel5, Me.lblToStore, Me.lblTODate})
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(750, 111)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel1.Location = New System.Drawing.Point(8, 8)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Transfer In No "
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTONo
        '
        Me.lblTONo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTONo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTONo.Location = New System.Drawing.Point(125, 8)
        Me.lblTONo.Name = "lblTONo"
        Me.lblTONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTONo.Size = New System.Drawing.Size(208, 23)
        Me.lblTONo.StylePriority.UseBorders = False
        Me.lblTONo.StylePriority.UseFont = False
        Me.lblTONo.StylePriority.UseTextAlignment = False
        Me.lblTONo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFrmStore
        '
        Me.lblFrmStore.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStore.Location = New System.Drawing.Point(125, 33)
        Me.lblFrmStore.Name = "lblFrmStore"
        Me.lblFrmStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStore.Size = New System.Drawing.Size(325, 20)
        Me.lblFrmStore.StylePriority.UseBorders = False
        Me.lblFrmStore.StylePriority.UseFont = False
        Me.lblFrmStore.StylePriority.UseTextAlignment = False
        Me.lblFrmStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel4.Location = New System.Drawing.Point(8, 33)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "From Store            "
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel5.Location = New System.Drawing.Point(8, 58)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(108, 21)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "To Store            "
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblToStore
        '
        Me.lblToStore.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblToStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStore.Location = New System.Drawing.Point(125, 58)
        Me.lblToStore.Name = "lblToStore"
        Me.lblToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStore.Size = New System.Drawing.Size(325, 20)
        Me.lblToStore.StylePriority.UseBorders = False
        Me.lblToStore.StylePriority.UseFont = False
        Me.lblToStore.StylePriority.UseTextAlignment = False
        Me.lblToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTODate
        '
        Me.lblTODate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTODate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTODate.Location = New System.Drawing.Point(550, 8)
        Me.lblTODate.Name = "lblTODate"
        Me.lblTODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTODate.Size = New System.Drawing.Size(192, 23)
        Me.lblTODate.StylePriority.UseBorders = False
        Me.lblTODate.StylePriority.UseFont = False
        Me.lblTODate.StylePriority.UseTextAlignment = False
        Me.lblTODate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageFooter
        '
        Me.PageFooter.Height = 245
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.XrTable3})
        Me.ReportFooter.Height = 308
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable4.Size = New System.Drawing.Size(750, 25)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTotalCell, Me.CellTotalQty, Me.CellTotalAmt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(750, 25)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(283, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'XrTotalCell
        '
        Me.XrTotalCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTotalCell.Location = New System.Drawing.Point(283, 0)
        Me.XrTotalCell.Name = "XrTotalCell"
        Me.XrTotalCell.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTotalCell.Size = New System.Drawing.Size(92, 25)
        Me.XrTotalCell.StylePriority.UseFont = False
        Me.XrTotalCell.StylePriority.UseTextAlignment = False
        Me.XrTotalCell.Text = "Total"
        Me.XrTotalCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotalQty
        '
        Me.CellTotalQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CellTotalQty.Location = New System.Drawing.Point(375, 0)
        Me.CellTotalQty.Name = "CellTotalQty"
        Me.CellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalQty.Size = New System.Drawing.Size(192, 25)
        Me.CellTotalQty.StylePriority.UseFont = False
        Me.CellTotalQty.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:#.00}"
        Me.CellTotalQty.Summary = XrSummary1
        Me.CellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotalAmt
        '
        Me.CellTotalAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTotalAmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CellTotalAmt.Location = New System.Drawing.Point(567, 0)
        Me.CellTotalAmt.Name = "CellTotalAmt"
        Me.CellTotalAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalAmt.Size = New System.Drawing.Size(183, 25)
        Me.CellTotalAmt.StylePriority.UseBorders = False
        Me.CellTotalAmt.StylePriority.UseFont = False
        Me.CellTotalAmt.StylePriority.UseTextAlignment = False
        Me.CellTotalAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 25)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable3.Size = New System.Drawing.Size(750, 275)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(750, 275)
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSetUpName, Me.XrTable5, Me.lblGreetings, Me.lblRemarks, Me.lblSign, Me.lblStatus, Me.lblMRPValue})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(750, 275)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell12"
        '
        'lblSetUpName
        '
        Me.lblSetUpName.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblSetUpName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSetUpName.Location = New System.Drawing.Point(467, 150)
        Me.lblSetUpName.Name = "lblSetUpName"
        Me.lblSetUpName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetUpName.Size = New System.Drawing.Size(267, 25)
        Me.lblSetUpName.StylePriority.UseBorders = False
        Me.lblSetUpName.StylePriority.UseFont = False
        Me.lblSetUpName.StylePriority.UseTextAlignment = False
        Me.lblSetUpName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(0, 50)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable5.Size = New System.Drawing.Size(750, 25)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.CellAmtInWords})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(750, 25)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "Amount (InWords:)"
        '
        'CellAmtInWords
        '
        Me.CellAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellAmtInWords.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CellAmtInWords.Location = New System.Drawing.Point(117, 0)
        Me.CellAmtInWords.Name = "CellAmtInWords"
        Me.CellAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmtInWords.Size = New System.Drawing.Size(633, 25)
        Me.CellAmtInWords.StylePriority.UseBorders = False
        Me.CellAmtInWords.StylePriority.UseFont = False
        '
        'lblGreetings
        '
        Me.lblGreetings.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblGreetings.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGreetings.Location = New System.Drawing.Point(83, 242)
        Me.lblGreetings.Name = "lblGreetings"
        Me.lblGreetings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGreetings.Size = New System.Drawing.Size(647, 25)
        Me.lblGreetings.StylePriority.UseBorders = False
        Me.lblGreetings.StylePriority.UseFont = False
        Me.lblGreetings.StylePriority.UseTextAlignment = False
        Me.lblGreetings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRemarks.Location = New System.Drawing.Point(8, 217)
        Me.lblRemarks.Multiline = True
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(325, 19)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSign
        '
        Me.lblSign.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSign.Location = New System.Drawing.Point(467, 208)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(267, 25)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.StylePriority.UseTextAlignment = False
        Me.lblSign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStatus
        '
        Me.lblStatus.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblStatus.Location = New System.Drawing.Point(8, 192)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatus.Size = New System.Drawing.Size(425, 25)
        Me.lblStatus.StylePriority.UseBorders = False
        Me.lblStatus.StylePriority.UseFont = False
        Me.lblStatus.StylePriority.UseTextAlignment = False
        Me.lblStatus.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMRPValue
        '
        Me.lblMRPValue.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblMRPValue.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMRPValue.Location = New System.Drawing.Point(8, 172)
        Me.lblMRPValue.Name = "lblMRPValue"
        Me.lblMRPValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMRPValue.Size = New System.Drawing.Size(267, 17)
        Me.lblMRPValue.StylePriority.UseBorders = False
        Me.lblMRPValue.StylePriority.UseFont = False
        Me.lblMRPValue.StylePriority.UseTextAlignment = False
        Me.lblMRPValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFrmCity
        '
        Me.lblFrmCity.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFrmCity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmCity.Location = New System.Drawing.Point(42, 100)
        Me.lblFrmCity.Name = "lblFrmCity"
        Me.lblFrmCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmCity.Size = New System.Drawing.Size(258, 25)
        Me.lblFrmCity.StylePriority.UseBorders = False
        Me.lblFrmCity.StylePriority.UseFont = False
        Me.lblFrmCity.StylePriority.UseTextAlignment = False
        Me.lblFrmCity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblToCity
        '
        Me.lblToCity.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblToCity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToCity.Location = New System.Drawing.Point(492, 100)
        Me.lblToCity.Name = "lblToCity"
        Me.lblToCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToCity.Size = New System.Drawing.Size(258, 25)
        Me.lblToCity.StylePriority.UseBorders = False
        Me.lblToCity.StylePriority.UseFont = False
        Me.lblToCity.StylePriority.UseTextAlignment = False
        Me.lblToCity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RTIPrintHeader
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(55, 16, 100, 55)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.TableGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Holds only TableGroup, 750 by 50, whose two 25-high rows fill the 50-high band. The heading
    ''' row is in this band too, so the Group, Quantity and Amount headings print with each detail
    ''' record.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Header rows step by 25: name at 0, address lines at 25 to 75, city at 100, phone at 125 and
    ''' TIN at 150. The number and date table starts at 175 and ends at 286, the band height.
    ''' </summary>
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' Has no controls, so its 245 height only reserves empty space at the foot of each page.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' Starts at 175, where CellHead and the From and To blocks end. Its cell has left, top and
    ''' right borders but no bottom border.
    ''' </summary>
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The captions start at x 8 and are 108 wide, ending at 116. The value labels start at x 125,
    ''' at y 8, 33 and 58.
    ''' </summary>
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTONo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starts at 125 and is 325 wide, so it ends at 450, the same edge as lblFrmStore.
    ''' </summary>
    Friend WithEvents lblToStore As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starts at 550 and is 192 wide, ending at 742. That leaves an 8 margin on the right, matching
    ''' the 8 on the left of the captions.
    ''' </summary>
    Friend WithEvents lblTODate As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Prints "CellHead" unless its text is replaced.
    ''' </summary>
    Friend WithEvents CellHead As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The columns are 375, 192 and 183 wide, adding up to 750. Their edges at 375 and 567 are
    ''' shared by the footer totals row.
    ''' </summary>
    Friend WithEvents TableGroup As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Header cell with fixed text; the quantity values go in cellQuantity.
    ''' </summary>
    Friend WithEvents Quantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellGroup As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGroupAmount As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTable4 is 25 high at y 0, and XrTable3 starts at 25 and is 275 high. Together they end at
    ''' 300, 8 short of the band height of 308.
    ''' </summary>
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Its left, right and bottom borders, plus the top border of its row, close the box under the
    ''' totals row. The children are stacked down the cell: amount in words at 50, then labels at
    ''' 172, 192, 217 and 242.
    ''' </summary>
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblGreetings As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Multiline is set, but the label is only 19 high. At y 217 it ends at 236, 6 above
    ''' lblGreetings.
    ''' </summary>
    Friend WithEvents lblRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMRPValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTotalCell As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Footer cells 283 and 92 wide end at 375 and 567, the same edges as cellQuantity and
    ''' cellGroupAmount, so the totals sit under their columns. The "{0:#.00}" format prints 12.5 as
    ''' "12.50" and zero as ".00".
    ''' </summary>
    Friend WithEvents CellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Unlike CellTotalQty it has no summary. Its right border and the left border of XrTableCell2
    ''' form the sides of the totals row.
    ''' </summary>
    Friend WithEvents CellTotalAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' 117 plus 633 makes the full width of 750.
    ''' </summary>
    Friend WithEvents CellAmtInWords As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' This label and lblSign both start at 467 and are 267 wide, ending at 734. Both are
    ''' right-aligned, at y 150 and y 208.
    ''' </summary>
    Friend WithEvents lblSetUpName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreAdress1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreTIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStorePhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreAdress3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreAdress2 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starts at 450, mirroring XrTable6 at 0. The To-side labels start at 492, which is 450 plus
    ''' the 42 indent used on the From side.
    ''' </summary>
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These are table cells, not labels, despite the lbl prefix.
    ''' </summary>
    Friend WithEvents lblToStoreName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFrmStoreTIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStorePhone As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This label has no text. It is 42 by 125 at (0, 25), and its left border draws the left edge
    ''' of the From block from 25 down to 150, where lblFrmStoreTIN's own left border takes over.
    ''' </summary>
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStoreAdrs2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStoreAdrs3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFrmStoreName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFrmStoreAdrs1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToCity As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Sits at (42, 100) between the address lines and the phone label, in the same 25-step column
    ''' as the To side.
    ''' </summary>
    Friend WithEvents lblFrmCity As DevExpress.XtraReports.UI.XRLabel
#End Region
End Class
