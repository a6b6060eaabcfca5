<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RWBill4ValsaNix
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RWBill4ValsaNix))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celltax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.HeaderMsg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellStoreAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellHeader = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellDCNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCustomerName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCusAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQ = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celltotItems = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblForStoreBrand = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTaxBreakup = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRTFTerms = New DevExpress.XtraReports.UI.XRRichText()
        Me.TableTaxDetails = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellTaxRate1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTaxAmt1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellrod = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CellAmountInWords = New DevExpress.XtraReports.UI.XRLabel()
        Me.Cellsign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellProdCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellUOM = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblRefISNO = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRefISDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.Location = New System.Drawing.Point(3, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable5.Size = New System.Drawing.Size(885, 25)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSNo, Me.CellProdCode, Me.cellProductName, Me.cellQty, Me.CellUOM, Me.celltax, Me.cellRate, Me.cellAmount})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        '
        'cellProductName
        '
        Me.cellProductName.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProductName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProductName.CanGrow = False
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellProductName.Location = New System.Drawing.Point(140, 0)
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(350, 25)
        Me.cellProductName.StylePriority.UseBorderColor = False
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.CanGrow = False
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(490, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(80, 25)
        Me.cellQty.StylePriority.UseBorderColor = False
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celltax
        '
        Me.celltax.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.celltax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.celltax.CanGrow = False
        Me.celltax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltax.Location = New System.Drawing.Point(640, 0)
        Me.celltax.Name = "celltax"
        Me.celltax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltax.Size = New System.Drawing.Size(75, 25)
        Me.celltax.StylePriority.UseBorderColor = False
        Me.celltax.StylePriority.UseBorders = False
        Me.celltax.StylePriority.UseFont = False
        Me.celltax.StylePriority.UseTextAlignment = False
        Me.celltax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.CanGrow = False
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRate.Location = New System.Drawing.Point(715, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(80, 25)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.CanGrow = False
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAmount.Location = New System.Drawing.Point(795, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(90, 25)
        Me.cellAmount.StylePriority.UseBorderColor = False
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 320
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(3, 3)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22, Me.XrTableRow1, Me.XrTableRow13})
        Me.XrTable1.Size = New System.Drawing.Size(885, 317)
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.HeaderMsg})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(885, 42)
        '
        'HeaderMsg
        '
        Me.HeaderMsg.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.HeaderMsg.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.HeaderMsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderMsg.Location = New System.Drawing.Point(0, 0)
        Me.HeaderMsg.Name = "HeaderMsg"
        Me.HeaderMsg.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HeaderMsg.Size = New System.Drawing.Size(885, 42)
        Me.HeaderMsg.StylePriority.UseBorderColor = False
        Me.HeaderMsg.StylePriority.UseBorders = False
        Me.HeaderMsg.StylePriority.UseFont = False
        Me.HeaderMsg.StylePriority.UseTextAlignment = False
        Me.HeaderMsg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.CellHeader})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(885, 151)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(459, 151)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(8, 8)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow12})
        Me.XrTable2.Size = New System.Drawing.Size(440, 135)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreBrandName})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(440, 27)
        '
        'cellStoreBrandName
        '
        Me.cellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreBrandName.Name = "cellStoreBrandName"
        Me.cellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreBrandName.Size = New System.Drawing.Size(440, 27)
        Me.cellStoreBrandName.StylePriority.UseBorders = False
        Me.cellStoreBrandName.StylePriority.UseFont = False
        Me.cellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.cellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreAddress})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(440, 108)
        '
        'CellStoreAddress
        '
        Me.CellStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreAddress.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreAddress.Multiline = True
        Me.CellStoreAddress.Name = "CellStoreAddress"
        Me.CellStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreAddress.Size = New System.Drawing.Size(440, 108)
        Me.CellStoreAddress.StylePriority.UseBorders = False
        Me.CellStoreAddress.StylePriority.UseFont = False
        Me.CellStoreAddress.StylePriority.UseTextAlignment = False
        Me.CellStoreAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CellHeader
        '
        Me.CellHeader.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellHeader.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.CellHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellHeader.Location = New System.Drawing.Point(459, 0)
        Me.CellHeader.Multiline = True
        Me.CellHeader.Name = "CellHeader"
        Me.CellHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHeader.Size = New System.Drawing.Size(426, 151)
        Me.CellHeader.StylePriority.UseBorderColor = False
        Me.CellHeader.StylePriority.UseBorders = False
        Me.CellHeader.StylePriority.UseFont = False
        Me.CellHeader.StylePriority.UseTextAlignment = False
        Me.CellHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(1, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable3.Size = New System.Drawing.Size(425, 45)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDCNo, Me.CellDate})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(425, 45)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'CellDCNo
        '
        Me.CellDCNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDCNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDCNo.Location = New System.Drawing.Point(0, 0)
        Me.CellDCNo.Name = "CellDCNo"
        Me.CellDCNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDCNo.Size = New System.Drawing.Size(228, 45)
        Me.CellDCNo.StylePriority.UseBorders = False
        Me.CellDCNo.StylePriority.UseFont = False
        Me.CellDCNo.StylePriority.UseTextAlignment = False
        Me.CellDCNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDate
        '
        Me.CellDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDate.Location = New System.Drawing.Point(228, 0)
        Me.CellDate.Name = "CellDate"
        Me.CellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDate.Size = New System.Drawing.Size(197, 45)
        Me.CellDate.StylePriority.UseBorders = False
        Me.CellDate.StylePriority.UseFont = False
        Me.CellDate.StylePriority.UseTextAlignment = False
        Me.CellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell1})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(885, 124)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(459, 124)
        Me.XrTableCell3.StylePriority.UseBorderColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Location = New System.Drawing.Point(8, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow14})
        Me.XrTable7.Size = New System.Drawing.Size(440, 116)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerName})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(440, 28)
        '
        'cellCustomerName
        '
        Me.cellCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCustomerName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellCustomerName.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerName.Name = "cellCustomerName"
        Me.cellCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerName.Size = New System.Drawing.Size(440, 28)
        Me.cellCustomerName.StylePriority.UseBorders = False
        Me.cellCustomerName.StylePriority.UseFont = False
        Me.cellCustomerName.StylePriority.UseTextAlignment = False
        Me.cellCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCusAddress})
        Me.XrTableRow14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(440, 88)
        Me.XrTableRow14.StylePriority.UseFont = False
        '
        'cellCusAddress
        '
        Me.cellCusAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellCusAddress.Multiline = True
        Me.cellCusAddress.Name = "cellCusAddress"
        Me.cellCusAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusAddress.Size = New System.Drawing.Size(440, 88)
        Me.cellCusAddress.StylePriority.UseTextAlignment = False
        Me.cellCusAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.XrTableCell1.Location = New System.Drawing.Point(459, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(426, 124)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable4
        '
        Me.XrTable4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.Location = New System.Drawing.Point(3, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.Size = New System.Drawing.Size(885, 25)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell4, Me.XrTableCell34, Me.cellQ, Me.XrTableCell9, Me.XrTableCell7, Me.XrTableCell28, Me.XrTableCell32})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.CanGrow = False
        Me.XrTableCell34.Location = New System.Drawing.Point(140, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(350, 25)
        Me.XrTableCell34.StylePriority.UseBorderColor = False
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Product Name"
        '
        'cellQ
        '
        Me.cellQ.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellQ.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQ.CanGrow = False
        Me.cellQ.Location = New System.Drawing.Point(490, 0)
        Me.cellQ.Name = "cellQ"
        Me.cellQ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQ.Size = New System.Drawing.Size(80, 25)
        Me.cellQ.StylePriority.UseBorderColor = False
        Me.cellQ.StylePriority.UseBorders = False
        Me.cellQ.Text = "Qty"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.CanGrow = False
        Me.XrTableCell7.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(75, 25)
        Me.XrTableCell7.StylePriority.UseBorderColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Tax%"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.CanGrow = False
        Me.XrTableCell28.Location = New System.Drawing.Point(715, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(80, 25)
        Me.XrTableCell28.StylePriority.UseBorderColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Rate"
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.CanGrow = False
        Me.XrTableCell32.Location = New System.Drawing.Point(795, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell32.StylePriority.UseBorderColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Amount"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable6
        '
        Me.XrTable6.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.Location = New System.Drawing.Point(3, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable6.Size = New System.Drawing.Size(885, 25)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow10
        '
        Me.XrTableRow10.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.celltotItems, Me.XrTableCell20, Me.cellTotalQty, Me.XrTableCell8, Me.CellTotalAmount})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow10.StylePriority.UseBorderColor = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell5.CanGrow = False
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(140, 25)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Total Items : "
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'celltotItems
        '
        Me.celltotItems.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.celltotItems.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celltotItems.CanGrow = False
        Me.celltotItems.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltotItems.Location = New System.Drawing.Point(140, 0)
        Me.celltotItems.Multiline = True
        Me.celltotItems.Name = "celltotItems"
        Me.celltotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotItems.Size = New System.Drawing.Size(110, 25)
        Me.celltotItems.StylePriority.UseBorderColor = False
        Me.celltotItems.StylePriority.UseBorders = False
        Me.celltotItems.StylePriority.UseFont = False
        Me.celltotItems.StylePriority.UseTextAlignment = False
        Me.celltotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.CanGrow = False
        Me.XrTableCell20.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(240, 25)
        Me.XrTableCell20.StylePriority.UseBorderColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Total Qty : "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellTotalQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.CanGrow = False
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(490, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(79, 25)
        Me.cellTotalQty.StylePriority.UseBorderColor = False
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.Location = New System.Drawing.Point(569, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(226, 25)
        Me.XrTableCell8.StylePriority.UseBorderColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'CellTotalAmount
        '
        Me.CellTotalAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalAmount.CanGrow = False
        Me.CellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotalAmount.Location = New System.Drawing.Point(795, 0)
        Me.CellTotalAmount.Name = "CellTotalAmount"
        Me.CellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalAmount.Size = New System.Drawing.Size(90, 25)
        Me.CellTotalAmount.StylePriority.UseBorderColor = False
        Me.CellTotalAmount.StylePriority.UseBorders = False
        Me.CellTotalAmount.StylePriority.UseFont = False
        Me.CellTotalAmount.StylePriority.UseTextAlignment = False
        Me.CellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.ReportFooter.Height = 250
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable8
        '
        Me.XrTable8.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable8.Location = New System.Drawing.Point(3, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable8.Size = New System.Drawing.Size(885, 250)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(885, 250)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.lblRemarks, Me.XrLabel3, Me.lblForStoreBrand, Me.lblTaxBreakup, Me.XrLabel1, Me.XrRTFTerms, Me.TableTaxDetails, Me.XrLabel2, Me.CellAmountInWords, Me.Cellsign})
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(885, 250)
        Me.XrTableCell10.StylePriority.UseBorderColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        '
        'lblForStoreBrand
        '
        Me.lblForStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblForStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForStoreBrand.Location = New System.Drawing.Point(680, 157)
        Me.lblForStoreBrand.Name = "lblForStoreBrand"
        Me.lblForStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblForStoreBrand.Size = New System.Drawing.Size(200, 25)
        Me.lblForStoreBrand.StylePriority.UseBorders = False
        Me.lblForStoreBrand.StylePriority.UseFont = False
        '
        'lblTaxBreakup
        '
        Me.lblTaxBreakup.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblTaxBreakup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxBreakup.Location = New System.Drawing.Point(100, 0)
        Me.lblTaxBreakup.Name = "lblTaxBreakup"
        Me.lblTaxBreakup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTaxBreakup.Size = New System.Drawing.Size(605, 25)
        Me.lblTaxBreakup.StylePriority.UseBorders = False
        Me.lblTaxBreakup.StylePriority.UseFont = False
        Me.lblTaxBreakup.StylePriority.UseTextAlignment = False
        Me.lblTaxBreakup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Tax Breakup : "
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrRTFTerms
        '
        Me.XrRTFTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrRTFTerms.CanGrow = False
        Me.XrRTFTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrRTFTerms.Location = New System.Drawing.Point(122, 150)
        Me.XrRTFTerms.Name = "XrRTFTerms"
        Me.XrRTFTerms.SerializableRtfString = resources.GetString("XrRTFTerms.SerializableRtfString")
        Me.XrRTFTerms.Size = New System.Drawing.Size(542, 48)
        Me.XrRTFTerms.StylePriority.UseBorders = False
        Me.XrRTFTerms.StylePriority.UseFont = False
        '
        'TableTaxDetails
        '
        Me.TableTaxDetails.BorderColor = System.Drawing.Color.Black
        Me.TableTaxDetails.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.TableTaxDetails.Location = New System.Drawing.Point(705, 0)
        Me.TableTaxDetails.Name = "TableTaxDetails"
        Me.TableTaxDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19, Me.XrTableRow17, Me.XrTableRow16})
        Me.TableTaxDetails.Size = New System.Drawing.Size(180, 75)
        Me.TableTaxDetails.StylePriority.UseBorderColor = False
        Me.TableTaxDetails.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellTaxRate1, Me.CellTaxAmt1})
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(180, 25)
        Me.XrTableRow19.StylePriority.UseFont = False
        '
        'CellTaxRate1
        '
        Me.CellTaxRate1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTaxRate1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxRate1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTaxRate1.Location = New System.Drawing.Point(0, 0)
        Me.CellTaxRate1.Name = "CellTaxRate1"
        Me.CellTaxRate1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxRate1.Size = New System.Drawing.Size(90, 25)
        Me.CellTaxRate1.StylePriority.UseBorderColor = False
        Me.CellTaxRate1.StylePriority.UseBorders = False
        Me.CellTaxRate1.StylePriority.UseFont = False
        Me.CellTaxRate1.StylePriority.UseTextAlignment = False
        Me.CellTaxRate1.Text = "TAX"
        Me.CellTaxRate1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTaxAmt1
        '
        Me.CellTaxAmt1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTaxAmt1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxAmt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTaxAmt1.Location = New System.Drawing.Point(90, 0)
        Me.CellTaxAmt1.Name = "CellTaxAmt1"
        Me.CellTaxAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxAmt1.Size = New System.Drawing.Size(90, 25)
        Me.CellTaxAmt1.StylePriority.UseBorderColor = False
        Me.CellTaxAmt1.StylePriority.UseBorders = False
        Me.CellTaxAmt1.StylePriority.UseFont = False
        Me.CellTaxAmt1.StylePriority.UseTextAlignment = False
        Me.CellTaxAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.cellrod})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(180, 25)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell16.StylePriority.UseBorderColor = False
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "ROD"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellrod
        '
        Me.cellrod.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellrod.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellrod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellrod.Location = New System.Drawing.Point(90, 0)
        Me.cellrod.Name = "cellrod"
        Me.cellrod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellrod.Size = New System.Drawing.Size(90, 25)
        Me.cellrod.StylePriority.UseBorderColor = False
        Me.cellrod.StylePriority.UseBorders = False
        Me.cellrod.StylePriority.UseFont = False
        Me.cellrod.StylePriority.UseTextAlignment = False
        Me.cellrod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.cellTotal})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(180, 25)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell6.StylePriority.UseBorderColor = False
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Net Amount"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotal
        '
        Me.cellTotal.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellTotal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotal.Location = New System.Drawing.Point(90, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(90, 25)
        Me.cellTotal.StylePriority.UseBorderColor = False
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseFont = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(8, 80)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(200, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Amount Chargeable(in words) : "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAmountInWords
        '
        Me.CellAmountInWords.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAmountInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmountInWords.Location = New System.Drawing.Point(22, 108)
        Me.CellAmountInWords.Multiline = True
        Me.CellAmountInWords.Name = "CellAmountInWords"
        Me.CellAmountInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmountInWords.Size = New System.Drawing.Size(630, 25)
        Me.CellAmountInWords.StylePriority.UseBorders = False
        Me.CellAmountInWords.StylePriority.UseFont = False
        Me.CellAmountInWords.StylePriority.UseTextAlignment = False
        Me.CellAmountInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Cellsign
        '
        Me.Cellsign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Cellsign.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.Cellsign.Location = New System.Drawing.Point(680, 208)
        Me.Cellsign.Multiline = True
        Me.Cellsign.Name = "Cellsign"
        Me.Cellsign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsign.Size = New System.Drawing.Size(200, 25)
        Me.Cellsign.StylePriority.UseBorders = False
        Me.Cellsign.StylePriority.UseFont = False
        Me.Cellsign.StylePriority.UseTextAlignment = False
        Me.Cellsign.Text = "Authorised Signatory"
        Me.Cellsign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Location = New System.Drawing.Point(40, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell4.StylePriority.UseBorderColor = False
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "ProductCode"
        '
        'CellSNo
        '
        Me.CellSNo.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellSNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellSNo.CanGrow = False
        Me.CellSNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellSNo.Location = New System.Drawing.Point(0, 0)
        Me.CellSNo.Name = "CellSNo"
        Me.CellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSNo.Size = New System.Drawing.Size(39, 25)
        Me.CellSNo.StylePriority.UseBorderColor = False
        Me.CellSNo.StylePriority.UseBorders = False
        Me.CellSNo.StylePriority.UseFont = False
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(40, 25)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Sl. No"
        '
        'CellProdCode
        '
        Me.CellProdCode.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellProdCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellProdCode.CanGrow = False
        Me.CellProdCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellProdCode.Location = New System.Drawing.Point(39, 0)
        Me.CellProdCode.Name = "CellProdCode"
        Me.CellProdCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellProdCode.Size = New System.Drawing.Size(101, 25)
        Me.CellProdCode.StylePriority.UseBorderColor = False
        Me.CellProdCode.StylePriority.UseBorders = False
        Me.CellProdCode.StylePriority.UseFont = False
        '
        'XrTableCell9
        '
        Me.XrTableCell9.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.CanGrow = False
        Me.XrTableCell9.Location = New System.Drawing.Point(570, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(70, 25)
        Me.XrTableCell9.StylePriority.UseBorderColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Text = "Units"
        '
        'CellUOM
        '
        Me.CellUOM.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellUOM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellUOM.CanGrow = False
        Me.CellUOM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellUOM.Location = New System.Drawing.Point(570, 0)
        Me.CellUOM.Name = "CellUOM"
        Me.CellUOM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellUOM.Size = New System.Drawing.Size(70, 25)
        Me.CellUOM.StylePriority.UseBorderColor = False
        Me.CellUOM.StylePriority.UseBorders = False
        Me.CellUOM.StylePriority.UseFont = False
        Me.CellUOM.StylePriority.UseTextAlignment = False
        Me.CellUOM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(1, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable9.Size = New System.Drawing.Size(425, 45)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblRefISNO, Me.lblRefISDate})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(425, 45)
        Me.XrTableRow3.StylePriority.UseBorders = False
        '
        'lblRefISNO
        '
        Me.lblRefISNO.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRefISNO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefISNO.Location = New System.Drawing.Point(0, 0)
        Me.lblRefISNO.Name = "lblRefISNO"
        Me.lblRefISNO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRefISNO.Size = New System.Drawing.Size(228, 45)
        Me.lblRefISNO.StylePriority.UseBorders = False
        Me.lblRefISNO.StylePriority.UseFont = False
        Me.lblRefISNO.StylePriority.UseTextAlignment = False
        Me.lblRefISNO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRefISDate
        '
        Me.lblRefISDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRefISDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefISDate.Location = New System.Drawing.Point(228, 0)
        Me.lblRefISDate.Name = "lblRefISDate"
        Me.lblRefISDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRefISDate.Size = New System.Drawing.Size(197, 45)
        Me.lblRefISDate.StylePriority.UseBorders = False
        Me.lblRefISDate.StylePriority.UseFont = False
        Me.lblRefISDate.StylePriority.UseTextAlignment = False
        Me.lblRefISDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Location = New System.Drawing.Point(14, 217)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = "Remarks :"
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Location = New System.Drawing.Point(122, 217)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(542, 25)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrControlStyle2
        '
        Me.XrControlStyle2.Name = "XrControlStyle2"
        Me.XrControlStyle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Location = New System.Drawing.Point(14, 150)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.Text = "Declaration :"
        '
        'RWBill4ValsaNix
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.Margins = New System.Drawing.Printing.Margins(20, 14, 20, 20)
        Me.PageHeight = 1268
        Me.PageWidth = 929
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Extra
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellHeader As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomerName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreBrandName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellDCNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellProductName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celltotItems As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents CellAmountInWords As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Cellsign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellStoreAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCusAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TableTaxDetails As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellTaxRate1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxAmt1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents HeaderMsg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQ As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celltax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellrod As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRTFTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTaxBreakup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblForStoreBrand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellProdCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellUOM As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblRefISNO As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRefISDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrControlStyle2 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
End Class
