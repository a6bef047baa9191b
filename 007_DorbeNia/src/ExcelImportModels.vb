Imports System.Data
Imports System.IO

''' <summary>
''' Result of reading one sheet: rows in Data, plus sheet name, header row number, source format and
''' warnings; the table and list start empty rather than null.
''' </summary>
Public Class ExcelImportDocument
    Public Property Data As New DataTable
    Public Property SheetName As String = ""
    Public Property HeaderRowNumber As Integer
    Public Property SourceFormat As String = ""
    Public Property Warnings As New List(Of String)
End Class

''' <summary>
''' Progress report giving Completed out of Total for the named Phase.
''' </summary>
Public Class ExcelImportProgressInfo
    Public Property Phase As String = ""
    Public Property Completed As Integer
    Public Property Total As Integer
    Public Property Message As String = ""
End Class

''' <summary>
''' Outcome of the duplicate check: indexes of rows to import, plus counts for each reason a row was
''' left out.
''' </summary>
Public Class ExcelImportDuplicatePlan
    Public Property RowsToImport As New List(Of Integer)
    Public Property ExistingDuplicateCount As Integer
    Public Property FileDuplicateCount As Integer
    Public Property InvalidCount As Integer
    Public Property EmptyRowCount As Integer
    Public Property ConversionWarningCount As Integer
    Public Property Notes As New List(Of String)

    ''' <summary>
    ''' Adds the four skip reasons, leaving out ConversionWarningCount; for example 2 existing, 1
    ''' file duplicate, 3 invalid and 0 empty rows give 6.
    ''' </summary>
    Public ReadOnly Property SkippedCount As Integer
        Get
            Return ExistingDuplicateCount + FileDuplicateCount + InvalidCount + EmptyRowCount
        End Get
    End Property
End Class

''' <summary>
''' Derives from IOException, so existing IOException handlers still catch it, and carries a Failure
''' value that tells callers the cause.
''' </summary>
Public NotInheritable Class ExcelImportFileAccessException
    Inherits IOException

    Public Sub New(message As String, failure As ExcelImportFileAccessFailure, Optional innerException As Exception = Nothing)
        MyBase.New(message, innerException)
        _Failure = failure
    End Sub

    Public ReadOnly Property Failure As ExcelImportFileAccessFailure
End Class
