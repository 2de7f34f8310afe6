<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RTOPrint4Header
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tblProduct = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSiNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCompanyName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellToStore = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellConNote = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblIssueDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConNote = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblFromTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTOSeries = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellFromStore = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblFromStore = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Cellsign = New DevExpress.XtraReports.UI.XRLabel
        Me.lblForStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.Precision = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProduct})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblProduct
        '
        Me.tblProduct.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.tblProduct.Location = New System.Drawing.Point(0, 0)
        Me.tblProduct.Name = "tblProduct"
        Me.tblProduct.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblProduct.Size = New System.Drawing.Size(756, 25)
        Me.tblProduct.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSiNo, Me.cellCompanyName, Me.cellQuantity, Me.cellAmount})
        Me.XrTableRow3.Font = New System.Drawing.Font("Tahoma", 9.2!)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(756, 25)
        Me.XrTableRow3.StylePriority.UseBorders = False
        Me.XrTableRow3.StylePriority.UseFont = False
        '
        'cellSiNo
        '
        Me.cellSiNo.BorderColor = System.Drawing.Color.Black
        Me.cellSiNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellSiNo.BorderWidth = 1
        Me.cellSiNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSiNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSiNo.Name = "cellSiNo"
        Me.cellSiNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSiNo.Size = New System.Drawing.Size(66, 25)
        Me.cellSiNo.StylePriority.UseBorderColor = False
        Me.cellSiNo.StylePriority.UseBorders = False
        Me.cellSiNo.StylePriority.UseBorderWidth = False
        Me.cellSiNo.StylePriority.UseFont = False
        Me.cellSiNo.StylePriority.UseTextAlignment = False
        Me.cellSiNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellCompanyName
        '
        Me.cellCompanyName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellCompanyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCompanyName.Location = New System.Drawing.Point(66, 0)
        Me.cellCompanyName.Name = "cellCompanyName"
        Me.cellCompanyName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCompanyName.Size = New System.Drawing.Size(450, 25)
        Me.cellCompanyName.StylePriority.UseBorders = False
        Me.cellCompanyName.StylePriority.UseFont = False
        Me.cellCompanyName.StylePriority.UseTextAlignment = False
        Me.cellCompanyName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellQuantity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQuantity.Location = New System.Drawing.Point(516, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(120, 25)
        Me.cellQuantity.StylePriority.UseBorders = False
        Me.cellQuantity.StylePriority.UseFont = False
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAmount
        '
        Me.cellAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmount.Location = New System.Drawing.Point(636, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(120, 25)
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
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 251
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable5
        '
        Me.XrTable5.Location = New System.Drawing.Point(0, 153)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable5.Size = New System.Drawing.Size(756, 98)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellToStore, Me.XrTableCell11, Me.CellConNote})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(756, 98)
        '
        'CellToStore
        '
        Me.CellToStore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellToStore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellToStore.Location = New System.Drawing.Point(0, 0)
        Me.CellToStore.Multiline = True
        Me.CellToStore.Name = "CellToStore"
        Me.CellToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellToStore.Size = New System.Drawing.Size(314, 98)
        Me.CellToStore.StylePriority.UseBorders = False
        Me.CellToStore.StylePriority.UseFont = False
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(314, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(152, 98)
        '
        'CellConNote
        '
        Me.CellConNote.BorderColor = System.Drawing.Color.Black
        Me.CellConNote.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellConNote.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIssueDate, Me.lblConNote, Me.XrLabel2, Me.XrLabel1})
        Me.CellConNote.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellConNote.Location = New System.Drawing.Point(466, 0)
        Me.CellConNote.Multiline = True
        Me.CellConNote.Name = "CellConNote"
        Me.CellConNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellConNote.Size = New System.Drawing.Size(290, 98)
        Me.CellConNote.StylePriority.UseBorderColor = False
        Me.CellConNote.StylePriority.UseBorders = False
        Me.CellConNote.StylePriority.UseFont = False
        '
        'lblIssueDate
        '
        Me.lblIssueDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIssueDate.Location = New System.Drawing.Point(205, 27)
        Me.lblIssueDate.Name = "lblIssueDate"
        Me.lblIssueDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIssueDate.Size = New System.Drawing.Size(80, 25)
        Me.lblIssueDate.StylePriority.UseBorders = False
        Me.lblIssueDate.StylePriority.UseTextAlignment = False
        Me.lblIssueDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblConNote
        '
        Me.lblConNote.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblConNote.Location = New System.Drawing.Point(205, 2)
        Me.lblConNote.Name = "lblConNote"
        Me.lblConNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConNote.Size = New System.Drawing.Size(80, 25)
        Me.lblConNote.StylePriority.UseBorders = False
        Me.lblConNote.StylePriority.UseTextAlignment = False
        Me.lblConNote.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Location = New System.Drawing.Point(123, 27)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(80, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Issue Date"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Location = New System.Drawing.Point(123, 2)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(80, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Con Note No."
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 103)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(756, 50)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(756, 50)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFromTinNo, Me.lblTOSeries, Me.lblFromCSTNo})
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(756, 50)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'lblFromTinNo
        '
        Me.lblFromTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFromTinNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFromTinNo.Location = New System.Drawing.Point(4, 0)
        Me.lblFromTinNo.Name = "lblFromTinNo"
        Me.lblFromTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromTinNo.Size = New System.Drawing.Size(208, 23)
        Me.lblFromTinNo.StylePriority.UseBorders = False
        Me.lblFromTinNo.StylePriority.UseFont = False
        Me.lblFromTinNo.StylePriority.UseTextAlignment = False
        Me.lblFromTinNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTOSeries
        '
        Me.lblTOSeries.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTOSeries.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTOSeries.Location = New System.Drawing.Point(283, 22)
        Me.lblTOSeries.Name = "lblTOSeries"
        Me.lblTOSeries.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTOSeries.Size = New System.Drawing.Size(208, 23)
        Me.lblTOSeries.StylePriority.UseBorders = False
        Me.lblTOSeries.StylePriority.UseFont = False
        Me.lblTOSeries.StylePriority.UseTextAlignment = False
        Me.lblTOSeries.Text = "CONSIGMENT NOTE"
        Me.lblTOSeries.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFromCSTNo
        '
        Me.lblFromCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFromCSTNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFromCSTNo.Location = New System.Drawing.Point(560, 0)
        Me.lblFromCSTNo.Name = "lblFromCSTNo"
        Me.lblFromCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromCSTNo.Size = New System.Drawing.Size(192, 23)
        Me.lblFromCSTNo.StylePriority.UseBorders = False
        Me.lblFromCSTNo.StylePriority.UseFont = False
        Me.lblFromCSTNo.StylePriority.UseTextAlignment = False
        Me.lblFromCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Location = New System.Drawing.Point(0, 8)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(756, 95)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellFromStore})
        Me.XrTableRow1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(756, 95)
        Me.XrTableRow1.StylePriority.UseBorderColor = False
        Me.XrTableRow1.StylePriority.UseBorders = False
        Me.XrTableRow1.StylePriority.UseFont = False
        '
        'CellFromStore
        '
        Me.CellFromStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellFromStore.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFromStore, Me.lblFromStoreName})
        Me.CellFromStore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellFromStore.Location = New System.Drawing.Point(0, 0)
        Me.CellFromStore.Multiline = True
        Me.CellFromStore.Name = "CellFromStore"
        Me.CellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellFromStore.Size = New System.Drawing.Size(756, 95)
        Me.CellFromStore.StylePriority.UseBorders = False
        Me.CellFromStore.StylePriority.UseFont = False
        Me.CellFromStore.StylePriority.UseTextAlignment = False
        Me.CellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFromStore
        '
        Me.lblFromStore.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblFromStore.Location = New System.Drawing.Point(0, 26)
        Me.lblFromStore.Multiline = True
        Me.lblFromStore.Name = "lblFromStore"
        Me.lblFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromStore.Size = New System.Drawing.Size(756, 69)
        Me.lblFromStore.StylePriority.UseBorders = False
        '
        'lblFromStoreName
        '
        Me.lblFromStoreName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top + (DevExpress.XtraPrinting.BorderSide.Left + DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.lblFromStoreName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromStoreName.Location = New System.Drawing.Point(0, 1)
        Me.lblFromStoreName.Name = "lblFromStoreName"
        Me.lblFromStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromStoreName.Size = New System.Drawing.Size(756, 25)
        Me.lblFromStoreName.StylePriority.UseBorders = False
        Me.lblFromStoreName.StylePriority.UseFont = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.Color.Black
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable3.Size = New System.Drawing.Size(756, 23)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell6, Me.XrTableCell9, Me.XrTableCell3})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(756, 23)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(67, 23)
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "SI No"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(67, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(450, 23)
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Commodity and Description"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(517, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(120, 23)
        Me.XrTableCell9.StylePriority.UsePadding = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Quantity"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(637, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(119, 23)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Amount"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.tblTotal})
        Me.GroupFooter1.Height = 150
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrTable6.Location = New System.Drawing.Point(0, 25)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable6.Size = New System.Drawing.Size(756, 125)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseForeColor = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(756, 125)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(756, 125)
        '
        'tblTotal
        '
        Me.tblTotal.BorderColor = System.Drawing.Color.Black
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTotal.Location = New System.Drawing.Point(0, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.tblTotal.Size = New System.Drawing.Size(756, 25)
        Me.tblTotal.StylePriority.UseBorderColor = False
        Me.tblTotal.StylePriority.UseBorders = False
        Me.tblTotal.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellTotalQty, Me.cellTotAmt})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(756, 25)
        Me.XrTableRow5.StylePriority.UseBorderColor = False
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(516, 25)
        Me.XrTableCell10.StylePriority.UseBorderColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Total"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.BorderColor = System.Drawing.Color.Black
        Me.cellTotalQty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.BorderWidth = 1
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(516, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(120, 25)
        Me.cellTotalQty.StylePriority.UseBorderColor = False
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseBorderWidth = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:#.00}"
        Me.cellTotalQty.Summary = XrSummary1
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTotAmt
        '
        Me.cellTotAmt.BorderColor = System.Drawing.Color.Black
        Me.cellTotAmt.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotAmt.Location = New System.Drawing.Point(636, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(120, 25)
        Me.cellTotAmt.StylePriority.UseBorderColor = False
        Me.cellTotAmt.StylePriority.UseBorders = False
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrSubreport1, Me.XrTable4})
        Me.ReportFooter.Height = 219
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel3
        '
        Me.XrLabel3.Location = New System.Drawing.Point(0, 150)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Location = New System.Drawing.Point(0, 192)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.Size = New System.Drawing.Size(100, 25)
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.Size = New System.Drawing.Size(756, 120)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(756, 120)
        Me.XrTableRow6.StylePriority.UseBorders = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Cellsign, Me.lblForStoreBrand})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(756, 120)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell12"
        '
        'Cellsign
        '
        Me.Cellsign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Cellsign.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cellsign.Location = New System.Drawing.Point(550, 92)
        Me.Cellsign.Multiline = True
        Me.Cellsign.Name = "Cellsign"
        Me.Cellsign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsign.Size = New System.Drawing.Size(200, 25)
        Me.Cellsign.StylePriority.UseBorders = False
        Me.Cellsign.StylePriority.UseFont = False
        Me.Cellsign.StylePriority.UseTextAlignment = False
        Me.Cellsign.Text = "Authorised Signatory"
        Me.Cellsign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblForStoreBrand
        '
        Me.lblForStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblForStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblForStoreBrand.Location = New System.Drawing.Point(475, 25)
        Me.lblForStoreBrand.Name = "lblForStoreBrand"
        Me.lblForStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblForStoreBrand.Size = New System.Drawing.Size(275, 25)
        Me.lblForStoreBrand.StylePriority.UseBorders = False
        Me.lblForStoreBrand.StylePriority.UseFont = False
        Me.lblForStoreBrand.StylePriority.UseTextAlignment = False
        Me.lblForStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Precision
        '
        Me.Precision.Name = "Precision"
        Me.Precision.Value = ""
        '
        'RTOPrint4Header
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(55, 16, 15, 55)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Precision})
        Me.Version = "8.2"
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellFromStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFromCSTNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTOSeries As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromTinNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblProduct As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSiNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCompanyName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellToStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellConNote As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblForStoreBrand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Cellsign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblFromStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIssueDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblConNote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Precision As DevExpress.XtraReports.Parameters.Parameter
End Class
