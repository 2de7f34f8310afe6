Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A print builder of a transfer note, as TOPrintFormatFactory hands it to a caller.
    ''' </summary>
    Public Interface ITOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property ToStoreCode() As Integer
        Property Type() As String
    End Interface
End Namespace
