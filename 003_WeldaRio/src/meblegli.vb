''' <summary>
''' Sells the focused line by amount (Insert key): the sale screen fills the product name
''' (LabelControl1), quantity (SpinEdit2) and unit price (SpinEdit1); the amount typed into
''' SpinEdit3 becomes the quantity amount / price, written back to the line.
''' </summary>
Public Class meblegli
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The price and quantity editors are disabled, so only the amount in SpinEdit3 can be edited.
    ''' KeyPreview lets the form's KeyDown receive Enter and Escape before the focused editor does.
    ''' </summary>
    Public Sub New()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl() With {.Location = New Point(16, 12), .AutoSize = True}
        SpinEdit1 = New DevExpress.XtraEditors.SpinEdit() With {.Location = New Point(16, 40), .Size = New Size(110, 28), .Enabled = False}
        SpinEdit2 = New DevExpress.XtraEditors.SpinEdit() With {.Location = New Point(136, 40), .Size = New Size(110, 28), .Enabled = False}
        SpinEdit3 = New DevExpress.XtraEditors.SpinEdit() With {.Location = New Point(16, 76), .Size = New Size(230, 28)}
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Təsdiq", .Location = New Point(156, 114), .Size = New Size(90, 32)}
        Controls.AddRange(New Control() {LabelControl1, SpinEdit1, SpinEdit2, SpinEdit3, SimpleButton1})
        Text = "Məbləğlə satış"
        ClientSize = New Size(262, 158)
        StartPosition = FormStartPosition.CenterScreen
        KeyPreview = True
    End Sub

    Private Sub meblegli_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SpinEdit3.Focus()
    End Sub

    Public Sub gonder()
        Try
            ' Both price and amount must be above zero; otherwise nothing happens and the form
            ' stays open. For example, an amount of 5 at a price of 2.40 gives 2.08333, which is
            ' rounded to three decimals as 2.083.
            Dim qiymet As Decimal = Convert.ToDecimal(SpinEdit1.EditValue)
            Dim mebleg As Decimal = Convert.ToDecimal(SpinEdit3.EditValue)
            If qiymet > 0 AndAlso mebleg > 0 Then
                perakendesatis.SetFocusedSaleQuantity(Math.Round(mebleg / qiymet, 3, MidpointRounding.AwayFromZero))
                Close()
            End If
        Catch ex As Exception
            ' A conversion or update failure is only logged, and the form stays open for another
            ' try.
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        gonder()
    End Sub

    Private Sub meblegli_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            gonder()
        ElseIf e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub
End Class
