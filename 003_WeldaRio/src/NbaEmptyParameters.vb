''' <summary>
''' Has no members, so Newtonsoft serializes it as an empty object, {}.
''' </summary>
Friend Class NbaEmptyParameters

End Class
