''' <summary>
''' After LoadSettings, both lists are trimmed, non-empty and equal in length.
''' </summary>
Public Class ReportEmailSettings
    Public Property SettingsPath As String = String.Empty
    Public Property DisplayNames As New List(Of String)
    Public Property EmailList As New List(Of String)
End Class

Public Class ReportEmailResult
    Public Property SentCount As Integer
    Public Property FailedCount As Integer
    ''' <summary>
    ''' One line per recipient, in send order, prefixed by outcome.
    ''' </summary>
    Public Property Details As New List(Of String)
End Class
