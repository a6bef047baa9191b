''' <summary>
''' Has no members, so by default Newtonsoft drops every field in data.
''' </summary>
Friend Class NbaEmptyResponse

End Class
