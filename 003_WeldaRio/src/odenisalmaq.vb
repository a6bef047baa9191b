''' <summary>
''' Completes the payment-receipt form whose controls, layout and disposal the designer partial
''' builds.
''' </summary>
Public Class odenisalmaq
End Class
