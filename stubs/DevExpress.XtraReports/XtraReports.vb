' Stand-in for DevExpress.XtraReports.UI and DevExpress.XtraReports.Parameters of the DevExpress
' XtraReports 8.2 reporting library: the report objects keep what the layouts set; no fonts,
' layout, paging or export. ReportViewer (Web.vb) shows them as HTML.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                Return Find(Function(p) p.Name = name)
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>Binds a property of a control to a column, DataMember being "table.column".</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRSubreport
        Inherits XRControl
    End Class

    Public Class XRSummary
        Public Property FormatString As String
    End Class

    Public Class XRTableCell
        Inherits XRControl
        Public Property Summary As XRSummary
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        Public Property Height As Integer
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New Parameters.ParameterCollection
        Public Property Margins As Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
