Friend NotInheritable Class RongtoScaleProfile
    Public Property Name As String
    Public Property IpAddress As String

    Public Overrides Function ToString() As String
        ' The name and address are joined with " - "; a Nothing part shows as empty.
        Return Name & " - " & IpAddress
    End Function
End Class
