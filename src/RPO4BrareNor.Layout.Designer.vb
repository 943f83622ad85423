Partial Public Class RPO4BrareNor
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable19 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSupplierID = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSupplVATANDLST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellsuppCST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrCellToSuppAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPONumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPoDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPODay = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPoStatus = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable18 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellStoreAdd = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPaymentTerms = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDeliveryDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDeliveryDay = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPOValid = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellstoreVatAndLST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellStoreCST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellStoreReference = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellNoofItems = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTotQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTotalvat = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTotAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.CelllPONumberAnddate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellpoDateNew = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrTable17 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable15 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellRemarks = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable16 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabelText = New DevExpress.XtraReports.UI.XRLabel
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellEAN = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellProductNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellProductname = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellUm = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCostPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltax = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellVat = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellLandingRate = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.PageHeader.Height = 25
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.Height = 25
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrTable1, Me.XrLabel1, Me.lblStoreAddress, Me.XrTable19, Me.XrLabel2, Me.XrTable6, Me.XrTable4, Me.XrTable2, Me.XrTable5, Me.XrTable18, Me.XrLabel3, Me.XrTable7, Me.XrLabel4, Me.XrTable8, Me.XrTable9})
        Me.ReportHeader.Height = 475
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(160, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(840, 25)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(840, 25)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Size = New System.Drawing.Size(840, 25)
        Me.XrTableCell1.Text = "PURCHASE ORDER"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(150, 60)
        '
        'XrLabel1
        '
        Me.XrLabel1.Location = New System.Drawing.Point(160, 30)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Size = New System.Drawing.Size(90, 30)
        '
        'lblStoreAddress
        '
        Me.lblStoreAddress.Location = New System.Drawing.Point(250, 30)
        Me.lblStoreAddress.Name = "lblStoreAddress"
        Me.lblStoreAddress.Size = New System.Drawing.Size(750, 30)
        '
        'XrTable19
        '
        Me.XrTable19.Location = New System.Drawing.Point(0, 70)
        Me.XrTable19.Name = "XrTable19"
        Me.XrTable19.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable19.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Size = New System.Drawing.Size(490, 25)
        '
        'XrLabel2
        '
        Me.XrLabel2.Location = New System.Drawing.Point(0, 95)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Size = New System.Drawing.Size(490, 25)
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(0, 120)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow8, Me.XrTableRow9})
        Me.XrTable6.Size = New System.Drawing.Size(490, 75)
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell14, Me.CellSupplierID})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell16.Text = "SUPPLIER ID"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell14.Text = ":"
        '
        'CellSupplierID
        '
        Me.CellSupplierID.Location = New System.Drawing.Point(170, 0)
        Me.CellSupplierID.Name = "CellSupplierID"
        Me.CellSupplierID.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell10, Me.CellSupplVATANDLST})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell17.Text = "VAT & LST"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell10.Text = ":"
        '
        'CellSupplVATANDLST
        '
        Me.CellSupplVATANDLST.Location = New System.Drawing.Point(170, 0)
        Me.CellSupplVATANDLST.Name = "CellSupplVATANDLST"
        Me.CellSupplVATANDLST.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell12, Me.CellsuppCST})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell18.Text = "CST"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell12.Text = ":"
        '
        'CellsuppCST
        '
        Me.CellsuppCST.Location = New System.Drawing.Point(170, 0)
        Me.CellsuppCST.Name = "CellsuppCST"
        Me.CellsuppCST.Size = New System.Drawing.Size(320, 25)
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 195)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(490, 100)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellToSuppAddress})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(490, 100)
        '
        'XrCellToSuppAddress
        '
        Me.XrCellToSuppAddress.Location = New System.Drawing.Point(0, 0)
        Me.XrCellToSuppAddress.Name = "XrCellToSuppAddress"
        Me.XrCellToSuppAddress.Size = New System.Drawing.Size(490, 100)
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(510, 70)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell49})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Size = New System.Drawing.Size(245, 25)
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Location = New System.Drawing.Point(245, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Size = New System.Drawing.Size(245, 25)
        '
        'XrTable5
        '
        Me.XrTable5.Location = New System.Drawing.Point(510, 95)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow7, Me.XrTableRow6})
        Me.XrTable5.Size = New System.Drawing.Size(490, 75)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell11, Me.CellPONumber})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell4.Text = "PO NUMBER"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell11.Text = ":"
        '
        'CellPONumber
        '
        Me.CellPONumber.Location = New System.Drawing.Point(170, 0)
        Me.CellPONumber.Name = "CellPONumber"
        Me.CellPONumber.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell13, Me.CellPoDate, Me.CellPODay})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell8.Text = "PO DATE"
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell13.Text = ":"
        '
        'CellPoDate
        '
        Me.CellPoDate.Location = New System.Drawing.Point(170, 0)
        Me.CellPoDate.Name = "CellPoDate"
        Me.CellPoDate.Size = New System.Drawing.Size(160, 25)
        '
        'CellPODay
        '
        Me.CellPODay.Location = New System.Drawing.Point(330, 0)
        Me.CellPODay.Name = "CellPODay"
        Me.CellPODay.Size = New System.Drawing.Size(160, 25)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell15, Me.CellPoStatus})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell5.Text = "STATUS"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell15.Text = ":"
        '
        'CellPoStatus
        '
        Me.CellPoStatus.Location = New System.Drawing.Point(170, 0)
        Me.CellPoStatus.Name = "CellPoStatus"
        Me.CellPoStatus.Size = New System.Drawing.Size(320, 25)
        '
        'XrTable18
        '
        Me.XrTable18.Location = New System.Drawing.Point(0, 300)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26})
        Me.XrTable18.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Size = New System.Drawing.Size(490, 25)
        '
        'XrLabel3
        '
        Me.XrLabel3.Location = New System.Drawing.Point(0, 325)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Size = New System.Drawing.Size(490, 25)
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(0, 350)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable7.Size = New System.Drawing.Size(490, 100)
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreAdd})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(490, 100)
        '
        'CellStoreAdd
        '
        Me.CellStoreAdd.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreAdd.Name = "CellStoreAdd"
        Me.CellStoreAdd.Size = New System.Drawing.Size(490, 100)
        '
        'XrLabel4
        '
        Me.XrLabel4.Location = New System.Drawing.Point(510, 300)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Size = New System.Drawing.Size(490, 25)
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(510, 325)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow25})
        Me.XrTable8.Size = New System.Drawing.Size(490, 75)
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell7, Me.CellPaymentTerms})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell6.Text = "PAYMENT TERMS"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell7.Text = ":"
        '
        'CellPaymentTerms
        '
        Me.CellPaymentTerms.Location = New System.Drawing.Point(170, 0)
        Me.CellPaymentTerms.Name = "CellPaymentTerms"
        Me.CellPaymentTerms.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20, Me.CellDeliveryDate, Me.CellDeliveryDay})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell19.Text = "DELIVERY DATE"
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell20.Text = ":"
        '
        'CellDeliveryDate
        '
        Me.CellDeliveryDate.Location = New System.Drawing.Point(170, 0)
        Me.CellDeliveryDate.Name = "CellDeliveryDate"
        Me.CellDeliveryDate.Size = New System.Drawing.Size(160, 25)
        '
        'CellDeliveryDay
        '
        Me.CellDeliveryDay.Location = New System.Drawing.Point(330, 0)
        Me.CellDeliveryDay.Name = "CellDeliveryDay"
        Me.CellDeliveryDay.Size = New System.Drawing.Size(160, 25)
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45, Me.XrTableCell46, Me.CellPOValid})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell45.Text = "VALID TILL"
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell46.Text = ":"
        '
        'CellPOValid
        '
        Me.CellPOValid.Location = New System.Drawing.Point(170, 0)
        Me.CellPOValid.Name = "CellPOValid"
        Me.CellPOValid.Size = New System.Drawing.Size(320, 25)
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(510, 400)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.XrTable9.Size = New System.Drawing.Size(490, 75)
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell21, Me.CellstoreVatAndLST})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell9.Text = "VAT & LST"
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell21.Text = ":"
        '
        'CellstoreVatAndLST
        '
        Me.CellstoreVatAndLST.Location = New System.Drawing.Point(170, 0)
        Me.CellstoreVatAndLST.Name = "CellstoreVatAndLST"
        Me.CellstoreVatAndLST.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell24, Me.CellStoreCST})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell23.Text = "CST"
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell24.Text = ":"
        '
        'CellStoreCST
        '
        Me.CellStoreCST.Location = New System.Drawing.Point(170, 0)
        Me.CellStoreCST.Name = "CellStoreCST"
        Me.CellStoreCST.Size = New System.Drawing.Size(320, 25)
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26, Me.XrTableCell27, Me.CellStoreReference})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(490, 25)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell26.Text = "REFERENCE"
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell27.Text = ":"
        '
        'CellStoreReference
        '
        Me.CellStoreReference.Location = New System.Drawing.Point(170, 0)
        Me.CellStoreReference.Name = "CellStoreReference"
        Me.CellStoreReference.Size = New System.Drawing.Size(320, 25)
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell63})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell48.Text = "S.NO"
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Location = New System.Drawing.Point(50, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Size = New System.Drawing.Size(120, 25)
        Me.XrTableCell53.Text = "EAN CODE"
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Location = New System.Drawing.Point(170, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell54.Text = "PRODUCT CODE"
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Location = New System.Drawing.Point(260, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Size = New System.Drawing.Size(250, 25)
        Me.XrTableCell55.Text = "PRODUCT NAME"
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Location = New System.Drawing.Point(510, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Size = New System.Drawing.Size(70, 25)
        Me.XrTableCell56.Text = "QTY"
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Location = New System.Drawing.Point(580, 0)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Size = New System.Drawing.Size(60, 25)
        Me.XrTableCell57.Text = "UOM"
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell59.Text = "COST PRICE"
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Location = New System.Drawing.Point(740, 0)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell60.Text = "TAX"
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Location = New System.Drawing.Point(840, 0)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Size = New System.Drawing.Size(60, 25)
        Me.XrTableCell61.Text = "VAT"
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Location = New System.Drawing.Point(900, 0)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell63.Text = "AMOUNT"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable12
        '
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable12.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell35, Me.XrTableCell50, Me.XrTableCell52, Me.CellNoofItems, Me.XrTotQty, Me.XrTableCell22, Me.lblTotalvat, Me.XrTotAmount})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Size = New System.Drawing.Size(170, 25)
        Me.XrTableCell35.Text = "TOTAL"
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Location = New System.Drawing.Point(170, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell50.Text = "NO OF ITEMS"
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Location = New System.Drawing.Point(260, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Size = New System.Drawing.Size(20, 25)
        Me.XrTableCell52.Text = ":"
        '
        'CellNoofItems
        '
        Me.CellNoofItems.Location = New System.Drawing.Point(280, 0)
        Me.CellNoofItems.Name = "CellNoofItems"
        Me.CellNoofItems.Size = New System.Drawing.Size(230, 25)
        '
        'XrTotQty
        '
        Me.XrTotQty.Location = New System.Drawing.Point(510, 0)
        Me.XrTotQty.Name = "XrTotQty"
        Me.XrTotQty.Size = New System.Drawing.Size(70, 25)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Location = New System.Drawing.Point(580, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Size = New System.Drawing.Size(260, 25)
        Me.XrTableCell22.Text = "TOTAL VAT"
        '
        'lblTotalvat
        '
        Me.lblTotalvat.Location = New System.Drawing.Point(840, 0)
        Me.lblTotalvat.Name = "lblTotalvat"
        Me.lblTotalvat.Size = New System.Drawing.Size(60, 25)
        '
        'XrTotAmount
        '
        Me.XrTotAmount.Location = New System.Drawing.Point(900, 0)
        Me.XrTotAmount.Name = "XrTotAmount"
        Me.XrTotAmount.Size = New System.Drawing.Size(100, 25)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15, Me.XrLabel12, Me.CelllPONumberAnddate, Me.XrLabel13, Me.CellpoDateNew, Me.XrTable13, Me.XrTable17, Me.XrLabelText, Me.XrTable16, Me.XrLabel11})
        Me.ReportFooter.Height = 250
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel12
        '
        Me.XrLabel12.Location = New System.Drawing.Point(0, 35)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Size = New System.Drawing.Size(150, 25)
        Me.XrLabel12.Text = "PO NUMBER :"
        '
        'CelllPONumberAnddate
        '
        Me.CelllPONumberAnddate.Location = New System.Drawing.Point(150, 35)
        Me.CelllPONumberAnddate.Name = "CelllPONumberAnddate"
        Me.CelllPONumberAnddate.Size = New System.Drawing.Size(350, 25)
        '
        'XrLabel13
        '
        Me.XrLabel13.Location = New System.Drawing.Point(500, 35)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Size = New System.Drawing.Size(150, 25)
        Me.XrLabel13.Text = "PO DATE :"
        '
        'CellpoDateNew
        '
        Me.CellpoDateNew.Location = New System.Drawing.Point(650, 35)
        Me.CellpoDateNew.Name = "CellpoDateNew"
        Me.CellpoDateNew.Size = New System.Drawing.Size(350, 25)
        '
        'XrLabel11
        '
        Me.XrLabel11.Location = New System.Drawing.Point(0, 225)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Size = New System.Drawing.Size(1000, 25)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Size = New System.Drawing.Size(200, 25)
        '
        'XrTable17
        '
        Me.XrTable17.Location = New System.Drawing.Point(0, 95)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24})
        Me.XrTable17.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell44})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTable13
        '
        Me.XrTable13.Location = New System.Drawing.Point(0, 70)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable13.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTable15
        '
        Me.XrTable15.Location = New System.Drawing.Point(0, 0)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTable15.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell38, Me.CellRemarks})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Size = New System.Drawing.Size(150, 25)
        Me.XrTableCell38.Text = "REMARKS :"
        '
        'CellRemarks
        '
        Me.CellRemarks.Location = New System.Drawing.Point(150, 0)
        Me.CellRemarks.Name = "CellRemarks"
        Me.CellRemarks.Size = New System.Drawing.Size(850, 25)
        '
        'XrTable16
        '
        Me.XrTable16.Location = New System.Drawing.Point(0, 190)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23})
        Me.XrTable16.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Size = New System.Drawing.Size(333, 25)
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Location = New System.Drawing.Point(333, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Size = New System.Drawing.Size(333, 25)
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Location = New System.Drawing.Point(666, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Size = New System.Drawing.Size(334, 25)
        '
        'XrLabelText
        '
        Me.XrLabelText.Location = New System.Drawing.Point(0, 130)
        Me.XrLabelText.Name = "XrLabelText"
        Me.XrLabelText.Size = New System.Drawing.Size(1000, 50)
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupFooter1})
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable10})
        Me.Detail1.Height = 50
        Me.Detail1.Name = "Detail1"
        '
        'XrTable11
        '
        Me.XrTable11.Location = New System.Drawing.Point(0, 0)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable11.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSNo, Me.CellEAN, Me.CellProductNo, Me.CellProductname, Me.CellQty, Me.CellUm, Me.CellCostPrice, Me.celltax, Me.CellVat, Me.CellAmount})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(1000, 25)
        '
        'CellSNo
        '
        Me.CellSNo.Location = New System.Drawing.Point(0, 0)
        Me.CellSNo.Name = "CellSNo"
        Me.CellSNo.Size = New System.Drawing.Size(50, 25)
        '
        'CellEAN
        '
        Me.CellEAN.Location = New System.Drawing.Point(50, 0)
        Me.CellEAN.Name = "CellEAN"
        Me.CellEAN.Size = New System.Drawing.Size(120, 25)
        '
        'CellProductNo
        '
        Me.CellProductNo.Location = New System.Drawing.Point(170, 0)
        Me.CellProductNo.Name = "CellProductNo"
        Me.CellProductNo.Size = New System.Drawing.Size(90, 25)
        '
        'CellProductname
        '
        Me.CellProductname.Location = New System.Drawing.Point(260, 0)
        Me.CellProductname.Name = "CellProductname"
        Me.CellProductname.Size = New System.Drawing.Size(250, 25)
        '
        'CellQty
        '
        Me.CellQty.Location = New System.Drawing.Point(510, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Size = New System.Drawing.Size(70, 25)
        '
        'CellUm
        '
        Me.CellUm.Location = New System.Drawing.Point(580, 0)
        Me.CellUm.Name = "CellUm"
        Me.CellUm.Size = New System.Drawing.Size(60, 25)
        '
        'CellCostPrice
        '
        Me.CellCostPrice.Location = New System.Drawing.Point(640, 0)
        Me.CellCostPrice.Name = "CellCostPrice"
        Me.CellCostPrice.Size = New System.Drawing.Size(100, 25)
        '
        'celltax
        '
        Me.celltax.Location = New System.Drawing.Point(740, 0)
        Me.celltax.Name = "celltax"
        Me.celltax.Size = New System.Drawing.Size(100, 25)
        '
        'CellVat
        '
        Me.CellVat.Location = New System.Drawing.Point(840, 0)
        Me.CellVat.Name = "CellVat"
        Me.CellVat.Size = New System.Drawing.Size(60, 25)
        '
        'CellAmount
        '
        Me.CellAmount.Location = New System.Drawing.Point(900, 0)
        Me.CellAmount.Name = "CellAmount"
        Me.CellAmount.Size = New System.Drawing.Size(100, 25)
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 25)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable10.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell3, Me.CellMRP, Me.XrTableCell28, Me.CellLandingRate})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(1000, 25)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Size = New System.Drawing.Size(260, 25)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(260, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Size = New System.Drawing.Size(90, 25)
        Me.XrTableCell3.Text = "MRP :"
        '
        'CellMRP
        '
        Me.CellMRP.Location = New System.Drawing.Point(350, 0)
        Me.CellMRP.Name = "CellMRP"
        Me.CellMRP.Size = New System.Drawing.Size(250, 25)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Location = New System.Drawing.Point(600, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Size = New System.Drawing.Size(130, 25)
        Me.XrTableCell28.Text = "LANDING RATE :"
        '
        'CellLandingRate
        '
        Me.CellLandingRate.Location = New System.Drawing.Point(730, 0)
        Me.CellLandingRate.Name = "CellLandingRate"
        Me.CellLandingRate.Size = New System.Drawing.Size(270, 25)
        '
        'RPO4BrareNor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter, Me.DetailReport})
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
