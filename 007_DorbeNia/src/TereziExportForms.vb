''' <summary>
''' The Bizebra scale: the same PLU text export as the Aclas one, into its own file, with its own
''' loader program remembered in ayarlar\bizebra.txt.
''' </summary>
Public Class Bizebraterezi
    Inherits tereziaclas
    Public Sub New()
        aclasstxt = "Terezi\mallarbizebra.plu"
        tereziProgramFile = "ayarlar\bizebra.txt"
        Text = "Bizebra tərəzisi"
    End Sub
End Class

''' <summary>
''' The Cas scale: the same PLU text export, into Terezi\mallarcas.plu, loader path in ayarlar\cas.txt.
''' </summary>
Public Class casterezi
    Inherits tereziaclas
    Public Sub New()
        aclasstxt = "Terezi\mallarcas.plu"
        tereziProgramFile = "ayarlar\cas.txt"
        Text = "Cas tərəzisi"
    End Sub
End Class
