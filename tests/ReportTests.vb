Imports System.IO
Imports System.Web.UI
Imports DevExpress.XtraReports.Web
Imports Xunit

Public Class ReportTests
    Friend Shared Function Show(ByVal report As Object) As String
        Dim viewer As New ReportViewer With {.Report = report}
        Using text As New StringWriter, writer As New HtmlTextWriter(text)
            viewer.RenderControl(writer)
            Return text.ToString()
        End Using
    End Function

    <Fact>
    Public Sub ConsignmentNoteShowsItsLayout()
        Dim report As New RTOPrint4Header
        report.Parameters("Precision").Value = "0.00"
        Dim html = Show(report)
        Assert.Equal("0.00", report.Parameters("Precision").Value)
        For Each caption In {"Con Note No.", "Issue Date", "CONSIGMENT NOTE", "Commodity and Description", "Quantity", "Amount", "Total", "Authorised Signatory"}
            Assert.Contains(caption, html)
        Next
        Assert.True(html.IndexOf("Commodity and Description") < html.IndexOf("Authorised Signatory"))
    End Sub
End Class
