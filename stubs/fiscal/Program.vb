' Fiscal cash register stand-in (a device: it is not rebuilt). A plain program that answers one
' register protocol on 127.0.0.1 as 003's clients send it, keeping a shift and document numbers.
' VB net48, run under Mono; HTTP through HttpListener, NBA's ZeroMQ through NetMQ.
'
'   mono fiscal.exe <cashpos|wizarpos|datapay|omnitech|nba> <port> [user=..] [password=..] [serial=..]
'
' user/password are what the register accepts at login (NBA: role and PIN; WizarPOS: password is the
' signing key); serial is the factory number checked where a client sends one. The line
' "listening <provider> 127.0.0.1:<port>" is written once the port is open.
Imports System.IO
Imports System.Net
Imports System.Text
Imports NetMQ
Imports NetMQ.Sockets

Public Module Program
    Public Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: fiscal.exe <cashpos|wizarpos|datapay|omnitech|nba> <port> [user=..] [password=..] [serial=..]")
            Return 2
        End If
        Dim provider = args(0).ToLowerInvariant()
        Dim port = Integer.Parse(args(1))
        Dim register As New FiscalRegister()
        For Each arg In args.Skip(2)
            Dim pair = arg.Split({"="c}, 2)
            Select Case pair(0)
                Case "user" : register.UserName = pair(1)
                Case "password" : register.Password = pair(1)
                Case "serial" : register.FactoryNumber = pair(1)
            End Select
        Next

        Select Case provider
            Case "cashpos" : ServeHttp(provider, port, AddressOf New CashPosProtocol(register).Handle)
            Case "wizarpos" : ServeHttp(provider, port, AddressOf New WizarPosProtocol(register).Handle)
            Case "datapay" : ServeHttp(provider, port, AddressOf New DataPayProtocol(register).Handle)
            Case "omnitech" : ServeHttp(provider, port, AddressOf New OmnitechProtocol(register).Handle)
            Case "nba" : ServeZeroMq(port, New NbaProtocol(register))
            Case Else
                Console.Error.WriteLine("unknown provider: " & provider)
                Return 2
        End Select
        Return 0
    End Function

    Private Delegate Function HttpHandler(method As String, path As String, headers As Specialized.NameValueCollection, body As String) As HttpReply

    ''' <summary>One request at a time, as a register serves them.</summary>
    Private Sub ServeHttp(provider As String, port As Integer, handler As HttpHandler)
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        Console.WriteLine($"listening {provider} 127.0.0.1:{port}")
        Do
            Dim context = listener.GetContext()
            Dim reply As HttpReply
            Try
                Dim body As String
                Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                    body = reader.ReadToEnd()
                End Using
                reply = handler(context.Request.HttpMethod, context.Request.Url.AbsolutePath, context.Request.Headers, body)
            Catch ex As Exception
                reply = New HttpReply(500, Envelope(500, ex.Message, Nothing))
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(reply.Body)
            context.Response.StatusCode = reply.Status
            context.Response.ContentType = "application/json; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Sub ServeZeroMq(port As Integer, protocol As NbaProtocol)
        Using socket As New ResponseSocket()
            socket.Bind($"tcp://127.0.0.1:{port}")
            Console.WriteLine($"listening nba 127.0.0.1:{port}")
            Do
                Dim request = socket.ReceiveFrameString(Encoding.UTF8)
                Dim reply As String
                Try
                    reply = protocol.Handle(request)
                Catch ex As Exception
                    reply = Envelope(500, ex.Message, Nothing).ToString(Newtonsoft.Json.Formatting.None)
                End Try
                socket.SendFrame(reply)
            Loop
        End Using
    End Sub
End Module
