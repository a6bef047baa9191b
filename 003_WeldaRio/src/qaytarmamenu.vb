''' <summary>
''' The return menu of the sale screen (F8 / qaytarbutton, or after iadeparol): a return by
''' receipt opens qaimeqaytarma; a free return switches the empty sale to a return (type 6).
''' </summary>
Public Class qaytarmamenu
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        ' The two buttons are built in code. KeyPreview, set below, lets the form's KeyDown see
        ' Escape even while a button has focus.
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Qəbzlə qaytarma", .Location = New Point(16, 16), .Size = New Size(220, 48)}
        SimpleButton2 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Sərbəst qaytarma", .Location = New Point(16, 72), .Size = New Size(220, 48)}
        Controls.AddRange(New Control() {SimpleButton1, SimpleButton2})
        Text = "Qaytarma"
        ClientSize = New Size(252, 136)
        StartPosition = FormStartPosition.CenterScreen
        KeyPreview = True
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The menu hides before qaimeqaytarma opens modally, and it closes only after that
            ' dialog returns and has been disposed.
            Hide()
            qaimeqaytarma.ShowDialog()
            qaimeqaytarma.Dispose()
            Close()
        Catch ex As Exception
            ' Errors are only logged. If something throws before Close, the menu stays where it
            ' was.
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Setting both the type editor and the column default to 6 makes the current sale and
            ' every line row added afterwards carry the return type.
            perakendesatis.IdtipSpinEdit.EditValue = 6
            perakendesatis.Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 6
            Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub qaytarmamenu_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub
End Class
