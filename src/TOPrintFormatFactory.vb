Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Hands a caller the print builder of a print format by name.
''' </summary>
Public Class TOPrintFormatFactory
    Public Shared Function PlugFormat(ByVal formatName As String) As ITOPrint
        Select Case formatName
            Case "Manix"
                Return New DraveTroDetails
            Case Else
                Throw New ArgumentException("Unknown print format: " & formatName)
        End Select
    End Function
End Class
