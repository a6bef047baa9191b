''' <summary>
''' Only holds values and computes nothing, so every count and total stays zero until whatever
''' builds the report sets it.
''' </summary>
Public Class CariHesabatSummary
    Public Property CariCount As Integer
    Public Property AlacaqliCariCount As Integer
    Public Property BorcluCariCount As Integer
    Public Property BagliCariCount As Integer
    Public Property AlisTotal As Decimal
    Public Property AlisQaytarmaTotal As Decimal
    Public Property NetAlisTotal As Decimal
    Public Property SatisTotal As Decimal
    Public Property SatisQaytarmaTotal As Decimal
    Public Property NetSatisTotal As Decimal
    Public Property OdenisAlinibTotal As Decimal
    Public Property OdenisOlunubTotal As Decimal
    Public Property AlacaqTotal As Decimal
    Public Property BorcTotal As Decimal
    Public Property NetBalance As Decimal
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so callers can read it without a null check.
    ''' </summary>
    Public Property StatusText As String = String.Empty
End Class

''' <summary>
''' Rows, Summary and Range have no initializers, so each is Nothing until the code that builds the
''' report assigns it.
''' </summary>
Public Class CariHesabatReportData
    Public Property Rows As DataTable
    Public Property Summary As CariHesabatSummary
    Public Property Range As ReportDateRange
End Class
