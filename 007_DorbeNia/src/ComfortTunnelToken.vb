Public NotInheritable Class ComfortTunnelToken
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Null or blank input gives "". Otherwise it trims, drops a leading "token:" in any case, then
    ''' strips quotes at both ends, so " Token: 'abc' " gives abc.
    ''' </summary>
    Public Shared Function Extract(rawToken As String) As String
        Dim value = If(rawToken, "").Trim()
        If String.IsNullOrWhiteSpace(value) Then Return ""

        Dim prefix = "token:"
        If value.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then
            value = value.Substring(prefix.Length).Trim()
        End If

        Return value.Trim(""""c, "'"c)
    End Function

    ''' <summary>
    ''' Runs Extract first, so pasted prefixes and quotes are accepted. The token must be over 20
    ''' characters and start with "eyJ", checked case-sensitively.
    ''' </summary>
    Public Shared Function LooksValid(token As String) As Boolean
        Dim value = Extract(token)
        Return value.Length > 20 AndAlso value.StartsWith("eyJ", StringComparison.Ordinal)
    End Function
End Class
