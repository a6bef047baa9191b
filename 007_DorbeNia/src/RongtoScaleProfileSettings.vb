Friend NotInheritable Class RongtoScaleProfileSettings
    Public Property Profiles As New List(Of RongtoScaleProfile)()
    Public Property LastUsedIp As String

    ''' <summary>
    ''' profileName must not be Nothing, because Trim is called on it; an entry whose name or
    ''' address matches, ignoring case, is updated in place, otherwise a new one is added, and the
    ''' returned entry also sets LastUsedIp.
    ''' </summary>
    Public Function Upsert(profileName As String, ipAddress As String) As RongtoScaleProfile
        If Profiles Is Nothing Then Profiles = New List(Of RongtoScaleProfile)()

        Dim normalizedName = profileName.Trim()
        Dim normalizedIp = RongtoScaleAddress.Normalize(ipAddress)
        Dim existing = Profiles.FirstOrDefault(
            Function(profile) String.Equals(profile.Name, normalizedName, StringComparison.OrdinalIgnoreCase) OrElse
                String.Equals(profile.IpAddress, normalizedIp, StringComparison.OrdinalIgnoreCase))

        If existing Is Nothing Then
            existing = New RongtoScaleProfile()
            Profiles.Add(existing)
        End If

        existing.Name = normalizedName
        existing.IpAddress = normalizedIp
        LastUsedIp = normalizedIp

        ' The list is rebuilt each time: blank entries are dropped, one entry per address is kept
        ' (the first in list order), and entries are sorted by name, so a blank name is returned
        ' but not kept.
        Profiles = Profiles.
            Where(Function(profile) profile IsNot Nothing AndAlso
                                     Not String.IsNullOrWhiteSpace(profile.Name) AndAlso
                                     Not String.IsNullOrWhiteSpace(profile.IpAddress)).
            GroupBy(Function(profile) profile.IpAddress, StringComparer.OrdinalIgnoreCase).
            Select(Function(group) group.First()).
            OrderBy(Function(profile) profile.Name, StringComparer.CurrentCultureIgnoreCase).
            ToList()

        Return existing
    End Function
End Class
