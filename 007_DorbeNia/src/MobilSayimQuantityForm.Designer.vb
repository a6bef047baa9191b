Imports DevExpress.XtraEditors

Partial Class MobilSayimQuantityForm
    Private ReadOnly _quantity As New SpinEdit()
    Private ReadOnly _price As New SpinEdit()
End Class
