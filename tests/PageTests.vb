Imports System.Net.Http
Imports Xunit

''' <summary>
''' Asks the site, as start.sh serves it, for the page and its fixed transfer 478 to 615, TO 92.
''' </summary>
Public Class PageTests
    Private Shared Function GetPage() As String
        Using client As New HttpClient
            Return client.GetStringAsync("http://127.0.0.1:8080/ShowDraveTro.aspx").Result
        End Using
    End Function

    <Fact>
    Public Sub PageShowsTheNoteOfItsTransfer()
        AddStore(478, "Central Store", "Manix Retail")
        AddStore(615, "City Store", "")
        AddTransfer(478, 615, "TO", 92, #12/7/2017#, "Weekly stock", {"Pump", 100.5, 120}, {"Valve", 20, 25})
        Dim html = GetPage()
        Assert.Contains("Issue Details On 07/12/2017<br />Reference Number TO 92  Remarks : Weekly stock<br />" &
                        "Issue From : Manix Retail.  Issue To : City Store", html)
        Assert.Contains("<tr><td>1</td><td>Acme</td><td>Pump</td><td>B1</td><td>100.50</td><td>120.00</td></tr>", html)
        Assert.Contains("<tr><td>2</td><td>Acme</td><td>Valve</td><td>B2</td><td>20.00</td><td>25.00</td></tr>", html)
        Assert.Contains("<td>Total Amount</td><td>120.50</td><td>145.00</td>", html)

        RemoveTransfer(478, "TO", 92)
        html = GetPage()
        Assert.Contains("id=""rptViewer""", html)
        Assert.DoesNotContain("Issue Details On", html)
        Assert.Contains("Error At: ", html)
    End Sub
End Class
