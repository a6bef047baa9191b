Imports System
Imports System.Collections.Generic
Imports System.Linq

''' <summary>
''' Common base, so callers can catch validation and concurrency failures with a single handler.
''' </summary>
Public Class SatisKampaniyaException
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(message As String, innerException As Exception)
        MyBase.New(message, innerException)
    End Sub
End Class

Public NotInheritable Class SatisKampaniyaValidationException
    Inherits SatisKampaniyaException

    Public Sub New(messages As IEnumerable(Of String))
        MyBase.New(FormatMessages(messages))
    End Sub

    ''' <summary>
    ''' Treats Nothing as no messages and drops blank entries. The rest are trimmed, bulleted and
    ''' separated by blank lines. If nothing remains, a generic message is used instead of an empty
    ''' list.
    ''' </summary>
    Private Shared Function FormatMessages(messages As IEnumerable(Of String)) As String
        Dim items = (If(messages, Enumerable.Empty(Of String)())).
            Where(Function(item) Not String.IsNullOrWhiteSpace(item)).
            Select(Function(item) "• " & item.Trim()).ToList()

        If items.Count = 0 Then Return "Kampaniya məlumatlarında düzəldilməli sahə var."
        Return "Kampaniya saxlanmadı. Aşağıdakı qaydaları düzəldin:" & Environment.NewLine & Environment.NewLine & String.Join(Environment.NewLine & Environment.NewLine, items)
    End Function
End Class

Public NotInheritable Class SatisKampaniyaConcurrencyException
    Inherits SatisKampaniyaException

    ''' <summary>
    ''' Fixed message with no inner exception; the caller learns only that the record changed.
    ''' </summary>
    Public Sub New()
        MyBase.New("Kampaniya başqa istifadəçi tərəfindən dəyişdirilib. Siyahını yeniləyib təkrar yoxlayın.")
    End Sub
End Class
