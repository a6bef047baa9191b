''' <summary>
''' Opens the single-product label window (etiket) for one product from the product card, the
''' product list and the invoices, owned by the calling window.
''' </summary>
Public NotInheritable Class SingleProductLabelPrint
    Private Sub New()
    End Sub

    Public Shared Sub ShowSingleProductLabel(owner As IWin32Window, productId As Object, productName As String, showPrintDialog As Boolean)
        Using labelForm As New etiket()
            labelForm.LoadSingleProduct(productId, productName, showPrintDialog)
            labelForm.ShowDialog(owner)
        End Using
    End Sub
End Class
