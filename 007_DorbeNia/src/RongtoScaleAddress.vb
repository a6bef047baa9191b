Imports System.Net
Imports System.Net.Sockets
Friend NotInheritable Class RongtoScaleAddress
Inherits Object

Private Sub New()
End Sub

''' <summary>
''' Accepts only IPv4 addresses, with null treated as empty and rejected. It returns
''' IPAddress.ToString(), so the probe and gateway always get the standard text form.
''' </summary>
Public Shared Function Normalize(value As String) As String
Dim trimmed As String = If(value, String.Empty).Trim()
Dim address As IPAddress = Nothing
If Not IPAddress.TryParse(trimmed, address) OrElse address.AddressFamily <> AddressFamily.InterNetwork Then Throw New RongtoScaleTransferException("Düzgün IPv4 ünvanı daxil edin. Məsələn: 192.168.1.25")
Return address.ToString()
End Function
End Class
