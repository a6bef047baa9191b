''' <summary>
''' Joins the designer-built payment form's partial class and adds no members itself.
''' </summary>
Public Class SalesPayment

End Class
