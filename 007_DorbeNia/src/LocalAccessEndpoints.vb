Imports System
Imports System.Collections.Generic
''' <summary>
''' Kurulum ekranında göstəriləcək yerli və xarici istifadəçi ünvanları.
''' </summary>
Public Class LocalAccessEndpoints
    Public ReadOnly Property Port As Integer
    Public ReadOnly Property LoopbackUrl As String
    Public ReadOnly Property InternalNetworkUrl As String
    Public ReadOnly Property PublicAddress As String
    Public ReadOnly Property PublicUrl As String

    Public Sub New(port As Integer, loopbackUrl As String, internalNetworkUrl As String, publicAddress As String, publicUrl As String)
        Me.Port = port
        Me.LoopbackUrl = loopbackUrl
        Me.InternalNetworkUrl = internalNetworkUrl
        Me.PublicAddress = publicAddress
        Me.PublicUrl = publicUrl
    End Sub

    ''' <summary>
    ''' Falls back to LoopbackUrl when no LAN URL was resolved, so through Create the "Daxildən"
    ''' line of the setup message always has a value.
    ''' </summary>
    Public ReadOnly Property InternalUrl As String
        Get
            Return If(String.IsNullOrWhiteSpace(InternalNetworkUrl), LoopbackUrl, InternalNetworkUrl)
        End Get
    End Property

    ''' <summary>
    ''' Builds every URL with LocalAccessEndpointResolver.BuildHttpUrl on the same port. A blank or
    ''' whitespace LAN or public address becomes a Nothing URL instead of a malformed one, while
    ''' PublicAddress keeps the raw input. For example, Create(8080, "", "") leaves
    ''' InternalNetworkUrl and PublicUrl as Nothing, so InternalUrl returns the loopback URL and
    ''' ToSetupMessage takes the "not found" branch.
    ''' </summary>
    Public Shared Function Create(port As Integer, lanAddress As String, publicAddress As String) As LocalAccessEndpoints
        Dim loopback As String = LocalAccessEndpointResolver.BuildHttpUrl("127.0.0.1", port)
        Dim internalUrl As String = If(String.IsNullOrWhiteSpace(lanAddress), Nothing, LocalAccessEndpointResolver.BuildHttpUrl(lanAddress, port))
        Dim external As String = If(String.IsNullOrWhiteSpace(publicAddress), Nothing, LocalAccessEndpointResolver.BuildHttpUrl(publicAddress, port))
        Return New LocalAccessEndpoints(port, loopback, internalUrl, publicAddress, external)
    End Function

    ''' <summary>
    ''' Lines are joined with Environment.NewLine in a fixed order: heading, port, loopback,
    ''' internal, external, then the port-forwarding hint.
    ''' </summary>
    Public Function ToSetupMessage() As String
        Dim lines As New List(Of String) From {
            "Quraşdırma tamamlandı.",
            $"Port: {Port}",
            $"Bu kompüterdə: {LoopbackUrl}",
            $"Daxildən: {InternalUrl}"
        }

        If String.IsNullOrWhiteSpace(PublicUrl) Then
            lines.Add("Xaricdən: xarici IP avtomatik tapılmadı. Modem/router port yönləndirməsindən sonra public IP və ya domenlə yoxlayın.")
        Else
            lines.Add($"Xaricdən: {PublicUrl}")
        End If

        ' Both branches give the decimal port as text, so port 80 gives "80" and 8080 gives
        ' "8080".
        Dim externalPort = If(Port = 80, "80", Port.ToString())
        lines.Add($"Modem/router varsa xarici {externalPort} portunu bu kompüterə yönləndirin.")
        Return String.Join(Environment.NewLine, lines)
    End Function
End Class
