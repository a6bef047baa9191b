''' <summary>Changes the price of the sale screen's focused line (Right key, with the pqiymetdeyis right).</summary>
Public Class qiymetdeyis
    Inherits SaleLineValueForm

    Public Sub New()
        MyBase.New("Qiymət dəyiş", "qiymet")
    End Sub

    Protected Overrides Sub ApplyValue(value As Decimal)
        perakendesatis.SetFocusedSalePrice(value)
    End Sub
End Class
