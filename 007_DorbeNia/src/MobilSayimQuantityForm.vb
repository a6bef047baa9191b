Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

''' <summary>
''' Dialog for one product: shows its system stock and lets the user edit the counted quantity
''' and cost price, which the caller reads from CountedQuantity and Price after OK.
''' </summary>
Friend Class MobilSayimQuantityForm
    Inherits XtraForm

    Public ReadOnly Property CountedQuantity As Decimal
        Get
            ' Reads the spin editor's current value; a Nothing value gives 0.
            Return Convert.ToDecimal(_quantity.EditValue)
        End Get
    End Property
    Public ReadOnly Property Price As Decimal
        Get
            Return Convert.ToDecimal(_price.EditValue)
        End Get
    End Property

    ''' <summary>
    ''' The counted and price arguments are the starting values, so an earlier entry can be
    ''' edited again.
    ''' </summary>
    Public Sub New(product As MobilSayimProduct, counted As Decimal, price As Decimal)
        Text = product.Name
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = False
        ClientSize = New Drawing.Size(430, 205)

        Dim systemQuantity = New LabelControl With {.Text = "Sistem qalığı: " & product.Quantity.ToString("n3"), .Location = New Drawing.Point(20, 18), .AutoSizeMode = LabelAutoSizeMode.Horizontal, .Size = New Drawing.Size(390, 24)}
        Dim q1 = New LabelControl With {.Text = "Sayılan miqdar", .Location = New Drawing.Point(20, 55)}
        _quantity.Location = New Drawing.Point(160, 50)
        _quantity.Size = New Drawing.Size(245, 28)
        ' The range 0 to Decimal.MaxValue rejects negative counts.
        _quantity.Properties.MinValue = 0D
        _quantity.Properties.MaxValue = Decimal.MaxValue
        ' The n3 mask allows up to three decimals, for example 12.345.
        _quantity.Properties.Mask.EditMask = "n3"
        _quantity.EditValue = counted
        Dim q2 = New LabelControl With {.Text = "Maya qiyməti", .Location = New Drawing.Point(20, 95)}
        _price.Location = New Drawing.Point(160, 90)
        _price.Size = New Drawing.Size(245, 28)
        _price.Properties.MinValue = 0D
        _price.Properties.MaxValue = Decimal.MaxValue
        ' Cost price allows four decimals, for example 1.2500.
        _price.Properties.Mask.EditMask = "n4"
        _price.EditValue = price

        ' Each button's DialogResult closes the modal dialog with that result, and
        ' AcceptButton makes Enter save.
        Dim cancel = New SimpleButton With {.Text = "İmtina", .DialogResult = DialogResult.Cancel, .Location = New Drawing.Point(215, 145), .Size = New Drawing.Size(90, 34)}
        Dim ok = New SimpleButton With {.Text = "Yadda saxla", .DialogResult = DialogResult.OK, .Location = New Drawing.Point(315, 145), .Size = New Drawing.Size(90, 34)}
        Controls.AddRange(New Control() {systemQuantity, q1, _quantity, q2, _price, cancel, ok})
        AcceptButton = ok
    End Sub
End Class
