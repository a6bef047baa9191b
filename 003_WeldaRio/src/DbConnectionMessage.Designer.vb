Partial Class DbConnectionMessage
    Inherits System.Windows.Forms.Form

    Private ReadOnly _iconBox As PictureBox
    Private ReadOnly _lblTitle As Label
    Private ReadOnly _lblBody As Label
    Private ReadOnly _btnOk As Button
    Private ReadOnly _contentPanel As Panel

End Class
