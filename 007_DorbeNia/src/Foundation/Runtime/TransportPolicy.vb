Imports DorbeNia
Imports System.Net

Namespace Global.Foundation.Runtime
    ''' <summary>
    ''' Şəbəkə protokolunu DLL asılılığı olmadan, yumşaq tətbiq edir.
    ''' TLS 1.3 olmayan mühitlərdə yalnız Tls12 qalır.
    ''' </summary>
    Public NotInheritable Class TransportPolicy
        Private Sub New()
        End Sub

        Private Const Tls13Value As Integer = 12288

        Public Shared Sub Apply()
            Try
                Dim mask As SecurityProtocolType = SecurityProtocolType.Tls12
                ' The flag is added only when this framework's SecurityProtocolType defines
                ' Tls13Value; otherwise the mask stays Tls12 alone.
                If [Enum].IsDefined(GetType(SecurityProtocolType), Tls13Value) Then
                    mask = mask Or CType(Tls13Value, SecurityProtocolType)
                End If
                ' Unlike RemoteChannel's constructor, this replaces the whole process-wide mask.
                ServicePointManager.SecurityProtocol = mask
            Catch
                ' If the first assignment throws, Tls12 alone is tried; a failure there is
                ' swallowed, so Apply never throws.
                Try
                    ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                Catch
                End Try
            End Try
        End Sub
    End Class
End Namespace
