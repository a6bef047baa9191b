''' <summary>
''' The small dialog that changes one value of the sale screen's focused line: it opens with the
''' line's current value and writes the new one through the sale screen on Enter or OK.
''' </summary>
Public MustInherit Class SaleLineValueForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _fieldName As String

    Protected Sub New(title As String, fieldName As String)
        _fieldName = fieldName
        SpinEdit1 = New DevExpress.XtraEditors.SpinEdit() With {.Location = New Point(16, 16), .Size = New Size(220, 28)}
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Təsdiq", .Location = New Point(146, 56), .Size = New Size(90, 32)}
        Controls.AddRange(New Control() {SpinEdit1, SimpleButton1})
        Text = title
        ClientSize = New Size(252, 100)
        StartPosition = FormStartPosition.CenterScreen
        KeyPreview = True
    End Sub

    ''' <summary>Writes the value into the focused line (perakendesatis.SetFocusedSale...).</summary>
    Protected MustOverride Sub ApplyValue(value As Decimal)

    Private Sub SaleLineValueForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpinEdit1.EditValue = perakendesatis.GridView1.GetFocusedRowCellValue(_fieldName)
        SpinEdit1.Focus()
    End Sub

    Public Sub gonder()
        Try
            If Convert.ToDecimal(SpinEdit1.EditValue) > 0 Then
                ApplyValue(Convert.ToDecimal(SpinEdit1.EditValue))
                Close()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        gonder()
    End Sub

    Private Sub SaleLineValueForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            gonder()
        ElseIf e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub
End Class
