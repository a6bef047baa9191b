Imports System.Net
Imports System.Net.Http
Imports System.Net.NetworkInformation
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json

Public NotInheritable Class SupportContactClient

    Private Sub New()
    End Sub

    Private Const SupportEndpoint As String = "https://www.pos-vendor.example/api/bize-yazin"
    Private Const ConnectivityEndpoint As String = "https://www.pos-vendor.example/"
    ''' <summary>
    ''' A single HttpClient is created once and shared by the connectivity check and the send, so
    ''' its 20-second timeout and default headers apply to both.
    ''' </summary>
    Private Shared ReadOnly SharedHttpClient As HttpClient = CreateHttpClient()

    Private Class SupportContactApiResponse
        Public Property Message As String
    End Class

    Private Shared Function CreateHttpClient() As HttpClient
        Try
            ' Adds TLS 1.2 to the process-wide protocol set without removing others; a failure
            ' here is ignored and the client is still created.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls12
        Catch
        End Try

        Dim client As New HttpClient With {
            .Timeout = TimeSpan.FromSeconds(20)
        }
        Try
            ' If the header value is rejected, the error is ignored and requests go without it.
            client.DefaultRequestHeaders.UserAgent.ParseAdd("SelviRo-Kassa/1.0")
        Catch
        End Try
        Return client
    End Function

    Public Shared Async Function HasInternetAccessAsync(Optional cancellationToken As CancellationToken = Nothing) As Task(Of Boolean)
        ' Returns False without making a request when no network interface is up.
        If Not NetworkInterface.GetIsNetworkAvailable Then Return False

        Try
            Using timeoutCts As CancellationTokenSource = CancellationTokenSource.CreateLinkedTokenSource(cancellationToken)
                ' The linked source cancels after 6 seconds or when the caller cancels, whichever
                ' comes first, which keeps the check well under the 20-second client timeout.
                timeoutCts.CancelAfter(TimeSpan.FromSeconds(6))
                ' ResponseHeadersRead ends the wait once headers arrive, without downloading the
                ' page body.
                Using response = Await SharedHttpClient.GetAsync(ConnectivityEndpoint, HttpCompletionOption.ResponseHeadersRead, timeoutCts.Token).ConfigureAwait(False)
                    ' Any answer from 200 to 499 counts as reachable because the server responded;
                    ' for example, 404 gives True and 503 gives False.
                    Return CInt(response.StatusCode) >= 200 AndAlso CInt(response.StatusCode) < 500
                End Using
            End Using
        Catch
            ' Timeouts, caller cancellation and network errors all return False rather than
            ' throwing.
            Return False
        End Try
    End Function

    Public Shared Async Function SendAsync(request As SupportContactRequest, Optional cancellationToken As CancellationToken = Nothing) As Task
        If request Is Nothing Then Throw New ArgumentNullException(NameOf(request))
        If String.IsNullOrWhiteSpace(request.FullName) Then Throw New ArgumentException("Ad soyad məcburidir.")
        If String.IsNullOrWhiteSpace(request.Phone) Then Throw New ArgumentException("Telefon məcburidir.")
        ' The length is counted after trimming, so "  abcd  " (4 characters) fails and "abcde"
        ' passes.
        If String.IsNullOrWhiteSpace(request.Message) OrElse request.Message.Trim.Length < 5 Then Throw New ArgumentException("Mesaj ən azı 5 simvol olmalıdır.")
        ' E-mail is optional; when given, the only check is that it contains "@".
        If Not String.IsNullOrWhiteSpace(request.Email) AndAlso Not request.Email.Contains("@") Then Throw New ArgumentException("E-poçt düzgün yazılmalıdır.")

        ' Validation comes first, so bad input fails without any network traffic.
        If Not Await HasInternetAccessAsync(cancellationToken).ConfigureAwait(False) Then
            Throw New InvalidOperationException("İnternet bağlantısı yoxdur. İnterneti yoxlayıb yenidən cəhd edin.")
        End If

        Dim payload As String = JsonConvert.SerializeObject(request)
        Using req As New HttpRequestMessage(HttpMethod.Post, SupportEndpoint)
            req.Headers.Referrer = New Uri("https://www.pos-vendor.example/kassa-app")
            req.Content = New StringContent(payload, Encoding.UTF8, "application/json")

            Using response As HttpResponseMessage = Await SharedHttpClient.SendAsync(req, cancellationToken).ConfigureAwait(False)
                ' On a success status the method returns without reading the body.
                If Not response.IsSuccessStatusCode Then
                    Dim body As String = Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                    Try
                        Dim data = JsonConvert.DeserializeObject(Of SupportContactApiResponse)(body)
                        If data IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(data.Message) Then
                            Throw New InvalidOperationException(data.Message)
                        End If
                    Catch ex As InvalidOperationException
                        ' Rethrows the exception that carries the server's message so the catch
                        ' below cannot swallow it; JSON parse errors fall through.
                        Throw
                    Catch
                    End Try
                    ' Reached when the body is not JSON or has no message.
                    Throw New InvalidOperationException("Mesaj göndərilmədi. Zəhmət olmasa bir az sonra yenidən cəhd edin.")
                End If
            End Using
        End Using
    End Function

End Class
