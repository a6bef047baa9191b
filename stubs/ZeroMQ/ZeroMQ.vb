' Stand-in for the ZeroMQ (clrzmq4) members that 003's NbaCashRegisterClient calls: a REQ socket,
' frames and the library's exception. It is not the vendor's library; the work is handed on to
' NetMQ (a managed ZeroMQ), so a request really goes out over tcp:// and its reply comes back.
Imports System.Text
Imports NetMQ
Imports NetMQ.Sockets

Namespace ZeroMQ

    Public Enum ZSocketType
        REQ = 3
    End Enum

    ''' <summary>A failure of the messaging layer (bad endpoint, closed socket, ...).</summary>
    Public Class ZException
        Inherits Exception

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>One message frame; text goes in and out as UTF-8.</summary>
    Public Class ZFrame
        Implements IDisposable

        Private _data As Byte()

        Public Sub New(text As String)
            _data = Encoding.UTF8.GetBytes(If(text, String.Empty))
        End Sub

        Friend Sub New(data As Byte())
            _data = data
        End Sub

        Friend ReadOnly Property Data As Byte()
            Get
                Return _data
            End Get
        End Property

        Public Function ReadString() As String
            Return Encoding.UTF8.GetString(_data)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _data = Nothing
        End Sub
    End Class

    ''' <summary>A socket of the given type over NetMQ. Only REQ is used by the callers.</summary>
    Public Class ZSocket
        Implements IDisposable

        Private ReadOnly _socket As NetMQSocket

        Public Sub New(socketType As ZSocketType)
            Select Case socketType
                Case ZSocketType.REQ
                    _socket = New RequestSocket()
                Case Else
                    Throw New ZException("Socket type not supported: " & socketType.ToString(), Nothing)
            End Select
            ' Nothing may hold the process after Dispose when a reply never came.
            _socket.Options.Linger = TimeSpan.Zero
            ReceiveTimeout = TimeSpan.FromMilliseconds(-1)
        End Sub

        ''' <summary>How long ReceiveFrame waits; a negative value waits for ever.</summary>
        Public Property ReceiveTimeout As TimeSpan

        Public Sub Connect(endpoint As String)
            Try
                _socket.Connect(endpoint)
            Catch ex As Exception When Not TypeOf ex Is ZException
                Throw New ZException(ex.Message, ex)
            End Try
        End Sub

        Public Sub Send(frame As ZFrame)
            Try
                _socket.SendFrame(frame.Data)
            Catch ex As Exception
                Throw New ZException(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>Waits up to ReceiveTimeout for one frame; Nothing when none came in time.</summary>
        Public Function ReceiveFrame() As ZFrame
            Dim data As Byte() = Nothing
            Try
                If ReceiveTimeout < TimeSpan.Zero Then
                    data = _socket.ReceiveFrameBytes()
                ElseIf Not _socket.TryReceiveFrameBytes(ReceiveTimeout, data) Then
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New ZException(ex.Message, ex)
            End Try
            Return New ZFrame(data)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _socket.Dispose()
        End Sub
    End Class

End Namespace
