Imports System.Net
Imports System.Net.Http
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

Public NotInheritable Class LocalAccessEndpointResolver
    ''' <summary>
    ''' The full resolve path queries this service over HTTPS, and its trimmed reply is used only if
    ''' it parses as an IPv4 address.
    ''' </summary>
    Private Shared ReadOnly PublicIpServiceUri As New Uri("https://api.ipify.org")
    Private ReadOnly _httpClient As HttpClient

    ''' <summary>
    ''' The caller supplies the client, and this class only reads it and never disposes it, so its
    ''' lifetime stays with the caller.
    ''' </summary>
    Public Sub New(httpClient As HttpClient)
        _httpClient = httpClient
    End Sub

    ''' <summary>
    ''' Makes no network call, so the result never carries a public address.
    ''' </summary>
    Public Function ResolveLocalOnly(port As Integer) As LocalAccessEndpoints
        Return LocalAccessEndpoints.Create(port, TryGetLanIPv4Address(), Nothing)
    End Function

    Public Shared Function BuildHttpUrl(host As String, port As Integer) As String
        Dim portSuffix = If(port = 80, "", $":{port}")
        Return $"http://{host}{portSuffix}"
    End Function

    Private Shared Function TryGetLanIPv4Address() As String
        Try
            ' The first qualifying address in adapter enumeration order wins, and any exception
            ' while enumerating ends the search with Nothing.
            For Each adapter In NetworkInterface.GetAllNetworkInterfaces()
                If adapter.OperationalStatus <> OperationalStatus.Up OrElse adapter.NetworkInterfaceType = NetworkInterfaceType.Loopback OrElse adapter.NetworkInterfaceType = NetworkInterfaceType.Tunnel Then
                    Continue For
                End If

                For Each unicast In adapter.GetIPProperties().UnicastAddresses
                    Dim address = unicast.Address
                    If address.AddressFamily = AddressFamily.InterNetwork AndAlso
                        Not IPAddress.IsLoopback(address) AndAlso
                        Not IsAutomaticPrivateAddress(address) Then
                        Return address.ToString()
                    End If
                Next
            Next
        Catch
        End Try

        Return Nothing
    End Function

    Private Shared Function IsAutomaticPrivateAddress(address As IPAddress) As Boolean
        Dim bytes = address.GetAddressBytes()
        ' Matches the 169.254.x.x link-local range, so such self-assigned addresses are never
        ' offered as the LAN host.
        Return bytes.Length = 4 AndAlso bytes(0) = 169 AndAlso bytes(1) = 254
    End Function

    Public Async Function ResolveAsync(port As Integer) As Task(Of LocalAccessEndpoints)
        Dim lanHost = TryGetLanIPv4Address()
        ' The LAN lookup runs synchronously and only the public lookup is awaited;
        ' ConfigureAwait(False) keeps the continuation off the caller's context.
        Dim publicHost = Await TryGetPublicIPv4AddressAsync().ConfigureAwait(False)
        Return LocalAccessEndpoints.Create(port, lanHost, publicHost)
    End Function

    Private Async Function TryGetPublicIPv4AddressAsync() As Task(Of String)
        Try
            Dim address = (Await _httpClient.GetStringAsync(PublicIpServiceUri).ConfigureAwait(False)).Trim()
            Dim parsedAddress As IPAddress = Nothing

            ' An IPv6 reply, text that is not an address, and any HTTP or network failure all end
            ' in Nothing instead of an exception.
            If IPAddress.TryParse(address, parsedAddress) AndAlso parsedAddress.AddressFamily = AddressFamily.InterNetwork Then
                Return address
            End If
        Catch
        End Try

        Return Nothing
    End Function
End Class
