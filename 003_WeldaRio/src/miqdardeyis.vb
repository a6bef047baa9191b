''' <summary>Changes the quantity of the sale screen's focused line (Left key, with the pmiqdardeyis right).</summary>
Public Class miqdardeyis
    Inherits SaleLineValueForm

    Public Sub New()
        MyBase.New("Miqdar dəyiş", "miqdar")
    End Sub

    Protected Overrides Sub ApplyValue(value As Decimal)
        perakendesatis.SetFocusedSaleQuantity(value)
    End Sub
End Class
