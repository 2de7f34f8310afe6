' Stand-in for DevExpress.XtraReports.Web of the DevExpress XtraReports 8.2 reporting library:
' ReportViewer shows its Report as plain HTML, the bands in print order and the Detail band once
' per row of the DataSource table that DataMember names. ReportToolbar renders nothing.
Imports System.Data
Imports System.Net
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl
        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand),
            GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public Property Report As XtraReport

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            For Each band In Report.Bands.OrderBy(Function(b) Array.IndexOf(PrintOrder, b.GetType()))
                If TypeOf band Is DetailBand AndAlso Report.DataSource IsNot Nothing Then
                    For Each row As DataRow In DirectCast(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
                        RenderBand(writer, band, row)
                    Next
                Else
                    RenderBand(writer, band, Nothing)
                End If
            Next
        End Sub

        Private Sub RenderBand(ByVal writer As HtmlTextWriter, ByVal band As Band, ByVal row As DataRow)
            writer.Write("<div class=""" & band.GetType().Name & """>")
            For Each control In band.Controls
                RenderItem(writer, control, row)
            Next
            writer.Write("</div>")
        End Sub

        Private Sub RenderItem(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            If TypeOf control Is XRTable Then
                writer.Write("<table>")
                For Each tableRow In DirectCast(control, XRTable).Rows
                    writer.Write("<tr>")
                    For Each cell In tableRow.Cells
                        writer.Write("<td>")
                        RenderContent(writer, cell, row)
                        writer.Write("</td>")
                    Next
                    writer.Write("</tr>")
                Next
                writer.Write("</table>")
            Else
                writer.Write("<div>")
                RenderContent(writer, control, row)
                writer.Write("</div>")
            End If
        End Sub

        ' The control's Text, or the column that its Text binding names in the current row.
        Private Sub RenderContent(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            Dim text = control.Text
            Dim binding = control.DataBindings.Find(Function(b) b.PropertyName = "Text")
            If binding IsNot Nothing AndAlso row IsNot Nothing Then
                text = row(binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)).ToString()
            End If
            writer.Write(WebUtility.HtmlEncode(text).Replace(vbCrLf, "<br />").Replace(vbLf, "<br />"))
            For Each child In control.Controls
                RenderItem(writer, child, row)
            Next
        End Sub
    End Class
End Namespace
