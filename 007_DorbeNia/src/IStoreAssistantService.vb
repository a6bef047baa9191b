Imports System.Threading
Imports System.Threading.Tasks

''' <summary>
''' Mağaza köməkçisi xidmətinin yeganə daxil olma nöqtəsi.
''' </summary>
Public Interface IStoreAssistantService
    ''' <summary>
    ''' Fixed label naming the mode the service runs in; the preview implementation always returns
    ''' the same text.
    ''' </summary>
    ReadOnly Property ModeCaption As String
    Function AskAsync(request As StoreAssistantRequest, cancellationToken As CancellationToken) As Task(Of StoreAssistantResponse)
End Interface

Public NotInheritable Class StoreAssistantRequest
    Public Property Question As String
    Public Property Conversation As IReadOnlyList(Of StoreAssistantMessage)
End Class

Public NotInheritable Class StoreAssistantResponse
    Public Property Answer As String
    ''' <summary>
    ''' None, the enum's zero value, is what a response keeps when no article matched, meaning no
    ''' section is offered to open.
    ''' </summary>
    Public Property NavigationTarget As StoreAssistantNavigationTarget
    Public Property NavigationCaption As String
End Class

Public NotInheritable Class StoreAssistantNavigationEventArgs
    Inherits EventArgs
    Public Sub New(target As StoreAssistantNavigationTarget)
        Me.Target = target
    End Sub
    Public ReadOnly Property Target As StoreAssistantNavigationTarget
End Class

''' <summary>
''' Sınaq rejimi: real şəbəkə çağırışı yoxdur.
''' </summary>
Public NotInheritable Class PreviewStoreAssistantService
    Implements IStoreAssistantService

    Public ReadOnly Property ModeCaption As String Implements IStoreAssistantService.ModeCaption
        Get
            Return "SINAQ REJİMİ"
        End Get
    End Property

    Public Async Function AskAsync(request As StoreAssistantRequest, cancellationToken As CancellationToken) As Task(Of StoreAssistantResponse) Implements IStoreAssistantService.AskAsync
        ' Validation runs before the delay, so a bad request fails with ArgumentException at once
        ' rather than after waiting.
        If request Is Nothing OrElse String.IsNullOrWhiteSpace(request.Question) Then
            Throw New ArgumentException("Sual boş ola bilməz.", NameOf(request))
        End If

        ' Canlı görünüm üçün kiçik gecikmə.
        Await Task.Delay(650, cancellationToken)

        ' A cancelled token ends the delay above with a TaskCanceledException, so no lookup
        ' happens; otherwise the best-scoring article supplies both the answer and the navigation
        ' data.
        Dim article = StoreAssistantKnowledgeBase.FindArticle(request.Question)
        ' No article means a blank question, a greeting or no keyword hit; FindAnswer repeats the
        ' lookup and returns the greeting or fallback text, while the target stays None and the
        ' caption stays Nothing.
        If article Is Nothing Then
            Return New StoreAssistantResponse With {
                .Answer = StoreAssistantKnowledgeBase.FindAnswer(request.Question)
            }
        End If

        ' For articles built without a caption this is an empty string, not Nothing.
        Return New StoreAssistantResponse With {
            .Answer = article.Answer,
            .NavigationTarget = article.NavigationTarget,
            .NavigationCaption = article.NavigationCaption
        }
    End Function
End Class
