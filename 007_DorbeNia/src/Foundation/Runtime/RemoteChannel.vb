Imports DorbeNia
Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json

Namespace Global.Foundation.Runtime

    ''' <summary>
    ''' Mərkəzi HTTP ötürücü kanal kimi xidmət edir.
    ''' </summary>
    Public NotInheritable Class RemoteChannel
        ' ─── Tekbilət (singleton) anbarı ────────────────────────────
        Private Shared _current As RemoteChannel
        ''' <summary>
        ''' SyncRoot is locked by both Current and Initialize, so reading, creating and replacing
        ''' _current never overlap across threads.
        ''' </summary>
        Private Shared ReadOnly SyncRoot As New Object()

        Private ReadOnly _client As HttpClient
        ''' <summary>
        ''' The key is fixed for the life of an instance and sent as the HddKey header on every
        ''' registration request; using a different key means building a new instance through
        ''' Initialize.
        ''' </summary>
        Private ReadOnly _nodeKey As String

        Private Shared Function ApplicationToken() As String
            Return "YOUR-APP-KEY-PLACEHOLDER"
        End Function

        ''' <summary>
        ''' Private, so instances come only from Current or Initialize. The TLS step ORs Tls12 into
        ''' the process-wide mask instead of replacing it, so protocols already enabled elsewhere
        ''' stay on.
        ''' </summary>
        Private Sub New(nodeKey As String)
            _nodeKey = nodeKey
            ' TLS 1.2 əlavə edilir.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or
                SecurityProtocolType.Tls12

            ' Relative request paths such as "user/register" resolve against BaseAddress, and each
            ' new instance gets its own HttpClient.
            _client = New HttpClient() With {
                .BaseAddress = New Uri("https://api.retail-cloud.example/"),
                .Timeout = TimeSpan.FromMinutes(15)
            }
        End Sub

        ''' <summary>Aktiv tekbilətin nümunəsi.</summary>
        Public Shared ReadOnly Property Current() As RemoteChannel
            Get
                SyncLock SyncRoot
                    ' Lazy creation on first access, with the key taken from NodeVault.GetNodeKey.
                    If _current Is Nothing Then
                        _current = New RemoteChannel(NodeVault.GetNodeKey())
                    End If
                    Return _current
                End SyncLock
            End Get
        End Property

        ''' <summary>Aktiv tekbilətin açarını yeniləyir.</summary>
        Public Shared Sub Initialize(nodeKey As String)
            ' A null, empty or whitespace key falls back to the same NodeVault source that Current
            ' uses.
            If String.IsNullOrWhiteSpace(nodeKey) Then
                nodeKey = NodeVault.GetNodeKey()
            End If

            SyncLock SyncRoot
                ' The comparison ignores case, so "ab12" after "AB12" keeps the existing instance
                ' and its HttpClient instead of rebuilding them.
                If _current IsNot Nothing AndAlso
                   String.Equals(_current._nodeKey, nodeKey, StringComparison.OrdinalIgnoreCase) Then
                    Return
                End If
                ' Any other key replaces the singleton; code still holding the previous instance
                ' keeps sending the previous key.
                _current = New RemoteChannel(nodeKey)
            End SyncLock
        End Sub

        ''' <summary>
        ''' Qeydiyyat sorğusu göndərir.
        ''' </summary>
        Public Async Function Register(request As ConnectRequest) As Task(Of TransportResult)
            If request Is Nothing Then Throw New ArgumentNullException(NameOf(request))

            Using msg As New HttpRequestMessage(HttpMethod.Post, "user/register")
                ' TryAddWithoutValidation skips header-format checks and returns False instead of
                ' throwing.
                msg.Headers.TryAddWithoutValidation("HddKey", _nodeKey)
                msg.Headers.TryAddWithoutValidation("AppKey", ApplicationToken())

                ' The request and the reply both go through JsonBridge.Settings, so both
                ' directions share one set of serializer rules.
                Dim payload = JsonConvert.SerializeObject(request, Formatting.None, JsonBridge.Settings)
                msg.Content = New StringContent(payload, Encoding.UTF8, "application/json")

                Using reply = Await _client.SendAsync(msg).ConfigureAwait(False)
                    ' The Date header is passed on before the status check, so the remote time is
                    ' observed even for error replies.
                    If reply.Headers.Date.HasValue Then
                        ClockAnchor.ObserveRemote(reply.Headers.Date.Value.UtcDateTime)
                    End If

                    Dim raw = Await reply.Content.ReadAsStringAsync().ConfigureAwait(False)

                    ' The body has already been read, but on a non-success status this throws
                    ' HttpRequestException and the body is not returned.
                    reply.EnsureSuccessStatusCode()

                    Dim parcel = JsonConvert.DeserializeObject(Of TransportResult)(raw, JsonBridge.Settings)
                    ' A JSON null reply deserializes to Nothing; turning that into an exception
                    ' means callers never receive Nothing.
                    If parcel Is Nothing Then
                        Throw New InvalidOperationException("Server boş cavab qaytardı.")
                    End If
                    Return parcel
                End Using
            End Using
        End Function
    End Class
End Namespace
