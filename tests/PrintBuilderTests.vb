Imports Fennoren.Shopaid.Interfaces
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PrintBuilderTests
    Public Sub New()
        AddStore(901, "North Store", "Brand North")
        AddStore(902, "South Store", "")
    End Sub

    Private Shared Function Print(ByVal fromStore As Integer, ByVal toStore As Integer) As Object
        Dim builder As ITOPrint = TOPrintFormatFactory.PlugFormat("Manix")
        builder.StoreCode = fromStore
        builder.ToStoreCode = toStore
        builder.TransactionSeries = "TO"
        builder.TransactionNumber = 7
        builder.TransactionDate = #3/5/2024#
        Return builder.CreatePrint()
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheNoteFromTheDatabase()
        AddTransfer(901, 902, "TO", 7, #3/5/2024#, "Urgent", {"Pump", 100.5, 120.25}, {"Valve", 200, 250})
        Dim report = Print(901, 902)
        Dim html = ReportTests.Show(report)
        Assert.Equal("0.00", report.Parameters("Precision").Value)
        Assert.Contains("Issue Details On 05/03/2024<br />Reference Number TO 7  Remarks : Urgent<br />" &
                        "Issue From : Brand North.  Issue To : South Store", html)
        Assert.Contains("<tr><td>1</td><td>Acme</td><td>Pump</td><td>B1</td><td>100.50</td><td>120.25</td></tr>", html)
        Assert.Contains("<tr><td>2</td><td>Acme</td><td>Valve</td><td>B2</td><td>200.00</td><td>250.00</td></tr>", html)
        Assert.Contains("<td>Total Amount</td><td>300.50</td><td>370.25</td>", html)
    End Sub

    <Fact>
    Public Sub RepeatedPrintsGiveTheirConnectionsBack()
        AddTransfer(901, 902, "TO", 7, #3/5/2024#, "", {"Pump", 1, 2})
        For i = 1 To 10
            Print(901, 902)
        Next
    End Sub

    <Fact>
    Public Sub SenderFallsBackToClientNameAndReceiverToStoreName()
        AddTransfer(902, 901, "TO", 7, #3/5/2024#, "", {"Pump", 1, 2})
        Assert.Contains("Issue From : " & ClientName & ".  Issue To : Brand North", ReportTests.Show(Print(902, 901)))
    End Sub

    <Fact>
    Public Sub MissingStoreFailsAtItsStep()
        Dim sender = Assert.Throws(Of ApplicationException)(Function() Print(999, 902))
        Assert.StartsWith("Error At: D5 Error : ", sender.Message)
        Assert.Contains("999 does not exist", sender.Message)
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", sender.Message)
        Dim receiver = Assert.Throws(Of ApplicationException)(Function() Print(901, 999))
        Assert.StartsWith("Error At: D8 Error : ", receiver.Message)
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", receiver.Message)
    End Sub
End Class
