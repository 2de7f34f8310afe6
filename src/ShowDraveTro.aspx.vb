Imports Fennoren.Shopaid.Interfaces

Partial Public Class ShowDraveTro
    Inherits System.Web.UI.Page
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim _print As ITOPrint = Nothing
        Dim _err As String = ""
        Try

            _print = TOPrintFormatFactory.PlugFormat("Manix")

            Me.ViewState("FromStore") = 1

            With _print
                ' Fixed test transfer: store 478 to store 615, number 92.
                .StoreCode = 478
                .TerminalNumber = 1
                .TransactionDate = "2017-12-07 00:00:00.000"
                .TransactionNumber = 92
                .TransactionSeries = "TO"
                .ToStoreCode = 615
                'For Test it Should come from store setting
                .Mode = Me.ViewState("Mode")
                .Type = "TransferOut"
                ' Set last, so any exception above leaves the viewer without this report; the
                ' message is shown in the form in its place.
                rptViewer.Report = .CreatePrint
            End With

        Catch ex As Exception : _err = ex.Message
            frmPrint.Controls.Add(New System.Web.UI.LiteralControl(Server.HtmlEncode(_err)))
        End Try
    End Sub

End Class
