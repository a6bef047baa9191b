Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Holds one HttpClient for the whole process. The private constructor means the class is used only
''' through its shared SendAsync.
''' </summary>
Public NotInheritable Class SupportContactClient
    Private Const SupportEndpoint As String = "https://www.support-portal.example/api/bize-yazin"
    Private Shared ReadOnly SharedHttpClient As HttpClient = CreateHttpClient()

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Runs once, when the shared field is first initialized. It adds TLS 1.2 to the process-wide
    ''' protocol set before the client exists. A failure there, or in parsing the user agent, is
    ''' ignored, so a client is always returned.
    ''' </summary>
    Private Shared Function CreateHttpClient() As HttpClient
        Try
            System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or System.Net.SecurityProtocolType.Tls12
        Catch
        End Try

        Dim httpClient As New HttpClient()
        httpClient.Timeout = TimeSpan.FromSeconds(20)
        Try
            httpClient.DefaultRequestHeaders.UserAgent.ParseAdd("SelviRo-Desktop/1.0")
        Catch
        End Try
        Return httpClient
    End Function

    ''' <summary>
    ''' Repeats the form's message and e-mail checks for any other caller; a blank e-mail passes. A
    ''' non-success status throws, and a 20-second timeout or a cancellation surfaces as an
    ''' HttpClient exception. The form shows the message of either as its status text.
    ''' </summary>
    Public Shared Async Function SendAsync(request As SupportContactRequest, Optional cancellationToken As System.Threading.CancellationToken = Nothing) As Task
        If request Is Nothing Then Throw New ArgumentNullException(NameOf(request))

        If String.IsNullOrWhiteSpace(request.Message) OrElse request.Message.Trim().Length < 5 Then
            Throw New ArgumentException("Mesaj ən azı 5 simvol olmalıdır.")
        End If

        If Not String.IsNullOrWhiteSpace(request.Email) AndAlso Not request.Email.Contains("@") Then
            Throw New ArgumentException("E-poçt düzgün yazılmalıdır.")
        End If

        Dim payload = JsonConvert.SerializeObject(request)
        Using httpRequest As New HttpRequestMessage(HttpMethod.Post, SupportEndpoint)
            httpRequest.Headers.Referrer = New Uri("https://www.support-portal.example/desktop-app")
            httpRequest.Content = New StringContent(payload, Encoding.UTF8, "application/json")

            ' ConfigureAwait(False) is harmless here because nothing after it touches the UI, and
            ' the form's own await still resumes on its thread.
            Dim response = Await SharedHttpClient.SendAsync(httpRequest, cancellationToken).ConfigureAwait(False)
            Using response
                If Not response.IsSuccessStatusCode Then
                    Throw New InvalidOperationException("Mesaj göndərilmədi. Zəhmət olmasa bir az sonra yenidən cəhd edin.")
                End If
            End Using
        End Using
    End Function
End Class
