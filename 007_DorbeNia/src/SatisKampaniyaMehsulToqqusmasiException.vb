''' <summary>
''' Sealed subclass that passes only a message to SatisKampaniyaException.
''' </summary>
Public NotInheritable Class SatisKampaniyaMehsulToqqusmasiException

    Inherits SatisKampaniyaException

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

End Class
