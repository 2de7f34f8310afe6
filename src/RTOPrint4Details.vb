''' <summary>
''' Layout is sized to the A4 printable width: 827 page width minus 36 and 35 margins leaves 756,
''' the width of every table.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RTOPrint4Details
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components are released only on an explicit dispose, and only if the designer
        ' created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base report must be disposed on both paths, including finalization.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tblProduct = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCompName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMName = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBarCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellIssueDetails = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalPRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.Precision = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tblProduct.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblProduct.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.tblProduct.Location = New System.Drawing.Point(0, 0)
        Me.tblProduct.Name = "tblProduct"
        Me.tblProduct.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.tblProduct.Size = New System.Drawing.Size(756, 25)
        Me.tblProduct.StylePriority.UseBorders = False
        Me.tblProduct.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellCompName, Me.cellMName, Me.CellBarCode, Me.cellPRate, Me.cellMRP})
        Me.XrTableRow2.Font = New System.Drawing.Font("Tahoma", 9.2!)
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(756, 25)
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.StylePriority.UseFont = False
        '
        'cellSNo
        '
        Me.cellSNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(49, 25)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseFont = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellCompName
        '
        Me.cellCompName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellCompName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCompName.Location = New System.Drawing.Point(49, 0)
        Me.cellCompName.Name = "cellCompName"
        Me.cellCompName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCompName.Size = New System.Drawing.Size(151, 25)
        Me.cellCompName.StylePriority.UseBorders = False
        Me.cellCompName.StylePriority.UseFont = False
        Me.cellCompName.StylePriority.UseTextAlignment = False
        Me.cellCompName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellMName
        '
        Me.cellMName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellMName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMName.Location = New System.Drawing.Point(200, 0)
        Me.cellMName.Name = "cellMName"
        Me.cellMName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMName.Size = New System.Drawing.Size(216, 25)
        Me.cellMName.StylePriority.UseBorders = False
        Me.cellMName.StylePriority.UseFont = False
        Me.cellMName.StylePriority.UseTextAlignment = False
        Me.cellMName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellBarCode
        '
        Me.CellBarCode.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellBarCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellBarCode.Location = New System.Drawing.Point(416, 0)
        Me.CellBarCode.Name = "CellBarCode"
        Me.CellBarCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBarCode.Size = New System.Drawing.Size(121, 25)
        Me.CellBarCode.StylePriority.UseBorders = False
        Me.CellBarCode.StylePriority.UseFont = False
        Me.CellBarCode.StylePriority.UseTextAlignment = False
        Me.CellBarCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPRate
        '
        Me.cellPRate.BorderColor = System.Drawing.Color.Black
        Me.cellPRate.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellPRate.BorderWidth = 1
        Me.cellPRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPRate.Location = New System.Drawing.Point(537, 0)
        Me.cellPRate.Name = "cellPRate"
        Me.cellPRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPRate.Size = New System.Drawing.Size(98, 25)
        Me.cellPRate.StylePriority.UseBorderColor = False
        Me.cellPRate.StylePriority.UseBorders = False
        Me.cellPRate.StylePriority.UseBorderWidth = False
        Me.cellPRate.StylePriority.UseFont = False
        Me.cellPRate.StylePriority.UseTextAlignment = False
        Me.cellPRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.BorderColor = System.Drawing.Color.Black
        Me.cellMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.BorderWidth = 1
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMRP.Location = New System.Drawing.Point(635, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(121, 25)
        Me.cellMRP.StylePriority.UseBorderColor = False
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseBorderWidth = False
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.PageHeader.Height = 96
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(756, 96)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellIssueDetails})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(756, 96)
        Me.XrTableRow4.StylePriority.UseBorderColor = False
        Me.XrTableRow4.StylePriority.UseBorders = False
        Me.XrTableRow4.StylePriority.UseFont = False
        '
        'CellIssueDetails
        '
        Me.CellIssueDetails.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellIssueDetails.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellIssueDetails.Location = New System.Drawing.Point(0, 0)
        Me.CellIssueDetails.Multiline = True
        Me.CellIssueDetails.Name = "CellIssueDetails"
        Me.CellIssueDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellIssueDetails.Size = New System.Drawing.Size(756, 96)
        Me.CellIssueDetails.StylePriority.UseBorders = False
        Me.CellIssueDetails.StylePriority.UseFont = False
        Me.CellIssueDetails.StylePriority.UseTextAlignment = False
        Me.CellIssueDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 42
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.Color.Black
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(756, 23)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell13, Me.XrTableCell8, Me.XrTableCell2, Me.XrTableCell1, Me.XrTableCell9})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(756, 23)
        Me.XrTableRow1.StylePriority.UseBorders = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(50, 23)
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "SI No"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(50, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(151, 23)
        Me.XrTableCell13.Text = "Company Name"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(201, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(216, 23)
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Model No"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.BorderWidth = 1
        Me.XrTableCell2.Location = New System.Drawing.Point(417, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(121, 23)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseBorderWidth = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "BarCode"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(538, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(98, 23)
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "P.Rate"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Location = New System.Drawing.Point(636, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(120, 23)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "MRP"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTotal})
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'tblTotal
        '
        Me.tblTotal.BorderColor = System.Drawing.Color.Black
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTotal.Location = New System.Drawing.Point(0, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblTotal.Size = New System.Drawing.Size(756, 25)
        Me.tblTotal.StylePriority.UseBorderColor = False
        Me.tblTotal.StylePriority.UseBorders = False
        Me.tblTotal.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellTotalPRate, Me.cellTotalMRP})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(756, 25)
        Me.XrTableRow3.StylePriority.UseBorderColor = False
        Me.XrTableRow3.StylePriority.UseBorders = False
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
        Me.XrTableCell10.Size = New System.Drawing.Size(537, 25)
        Me.XrTableCell10.StylePriority.UseBorderColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Total Amount"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalPRate
        '
        Me.cellTotalPRate.BorderColor = System.Drawing.Color.Black
        Me.cellTotalPRate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalPRate.BorderWidth = 1
        Me.cellTotalPRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalPRate.Location = New System.Drawing.Point(537, 0)
        Me.cellTotalPRate.Name = "cellTotalPRate"
        Me.cellTotalPRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalPRate.Size = New System.Drawing.Size(98, 25)
        Me.cellTotalPRate.StylePriority.UseBorderColor = False
        Me.cellTotalPRate.StylePriority.UseBorders = False
        Me.cellTotalPRate.StylePriority.UseBorderWidth = False
        Me.cellTotalPRate.StylePriority.UseFont = False
        Me.cellTotalPRate.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:#.00}"
        Me.cellTotalPRate.Summary = XrSummary3
        Me.cellTotalPRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalMRP
        '
        Me.cellTotalMRP.BorderColor = System.Drawing.Color.Black
        Me.cellTotalMRP.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalMRP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalMRP.Location = New System.Drawing.Point(635, 0)
        Me.cellTotalMRP.Name = "cellTotalMRP"
        Me.cellTotalMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalMRP.Size = New System.Drawing.Size(121, 25)
        Me.cellTotalMRP.StylePriority.UseBorderColor = False
        Me.cellTotalMRP.StylePriority.UseBorders = False
        Me.cellTotalMRP.StylePriority.UseFont = False
        Me.cellTotalMRP.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:#.00}"
        Me.cellTotalMRP.Summary = XrSummary4
        Me.cellTotalMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Precision
        '
        Me.Precision.Name = "Precision"
        Me.Precision.Value = ""
        '
        'RTOPrint4Details
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.Margins = New System.Drawing.Printing.Margins(36, 35, 50, 55)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Precision})
        Me.Version = "8.2"
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Each data record prints as one 25-high tblProduct row whose six cells are 49, 151, 216, 121,
    ''' 98 and 121 wide, ending at 200, 416, 537, 635 and 756.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' The footer holds no controls, so its 42 units only leave blank space at the foot of each
    ''' page.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' The column captions use widths 50, 151, 216, 121, 98 and 120, which also sum to 756.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    ''' <summary>
    ''' Total cells start at 537 and 635, matching the rate and MRP columns so totals sit under
    ''' them.
    ''' </summary>
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' The three cells are 537, 98 and 121 wide, so the row fills the full 756.
    ''' </summary>
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Its 537 width covers the first four detail columns, 49 + 151 + 216 + 121.
    ''' </summary>
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Totals use "{0:#.00}", so 1234.5 prints as "1234.50" and 0.5 prints as ".50".
    ''' </summary>
    Friend WithEvents cellTotalPRate As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The MRP total uses the same "{0:#.00}" format as the rate total, so both print two decimals.
    ''' </summary>
    Friend WithEvents cellTotalMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblProduct As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' Each cell draws its own left border and cellMRP also draws the right one, so every column is
    ''' separated by a vertical rule.
    ''' </summary>
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCompName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellBarCode As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Rate and MRP cells are right-aligned so their values line up with the right-aligned totals
    ''' below them.
    ''' </summary>
    Friend WithEvents cellPRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Precision As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Multiline is on, so line breaks in its text print as separate lines inside the 96-high cell.
    ''' </summary>
    Friend WithEvents CellIssueDetails As DevExpress.XtraReports.UI.XRTableCell
End Class
