''' <summary>
''' Plain data holder with no logic; its properties start as Nothing or zero.
''' </summary>
Friend Class FiscalDocumentResult
    Public Property DocumentId As String
    Public Property DocumentNumber As Integer
    Public Property ShiftDocumentNumber As Integer
    Public Property ShortDocumentId As String
End Class
