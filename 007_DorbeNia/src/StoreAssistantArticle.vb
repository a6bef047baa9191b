''' <summary>Cavabla bağlı açıla bilən proqram bölməsi.</summary>
Public Enum StoreAssistantNavigationTarget
    None
    Campaigns
    DayReport
    Products
    Purchases
    Sales
    Customers
    AuditCenter
    BulkOperations
    Admin
End Enum

''' <summary>Bilik bazasındakı bir təlimat məqaləsi.</summary>
Public NotInheritable Class StoreAssistantArticle

    ''' <summary>
    ''' Kept trimmed and lower-cased with the invariant culture; the question must be normalized the
    ''' same way for the ordinal search in MatchScore to find anything.
    ''' </summary>
    Private ReadOnly articleKeywords As String()

    Public Sub New(key As String,
                   title As String,
                   category As String,
                   keywords As IEnumerable(Of String),
                   answer As String,
                   Optional navigationTarget As StoreAssistantNavigationTarget = StoreAssistantNavigationTarget.None,
                   Optional navigationCaption As String = Nothing)
        ' Null text arguments become empty strings, so these properties never return Nothing; the
        ' keywords sequence itself must not be null.
        Me.Key = If(key, String.Empty)
        Me.Title = If(title, String.Empty)
        Me.Category = If(category, String.Empty)
        Me.Answer = If(answer, String.Empty)
        Me.NavigationTarget = navigationTarget
        Me.NavigationCaption = If(navigationCaption, String.Empty)
        Me.articleKeywords = keywords.Select(Function(value) value.Trim().ToLowerInvariant()).ToArray()
    End Sub

    Public ReadOnly Property Key As String
    Public ReadOnly Property Title As String
    Public ReadOnly Property Category As String
    Public ReadOnly Property Answer As String
    Public ReadOnly Property NavigationTarget As StoreAssistantNavigationTarget
    Public ReadOnly Property NavigationCaption As String

    ''' <summary>
    ''' Each keyword found anywhere in the question as a substring adds ten points per word it
    ''' contains, so longer phrases outweigh single words: a four-word keyword adds 40 and a
    ''' one-word keyword adds 10. Matching is not bound to word edges, and the question is expected
    ''' already normalized by StoreAssistantKnowledgeBase.
    ''' </summary>
    Public Function MatchScore(normalizedQuestion As String) As Integer
        Dim score As Integer
        For Each keyword As String In articleKeywords
            If normalizedQuestion.IndexOf(keyword, StringComparison.Ordinal) >= 0 Then
                score += Math.Max(1, keyword.Split(" "c).Length * 10)
            End If
        Next
        Return score
    End Function

End Class
