Public Class LoadingForm
    Public PictureBox1 As PictureBox
    Private lblMessage As Label
    Private circleProgressBar As Guna.UI2.WinForms.Guna2CircleProgressBar
    Public Sub New()
        ' Formun əsas xüsusiyyətləri
        ShowInTaskbar = False
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(350, 350)
        ' Görünüş
        BackColor = Color.FromArgb(45, 45, 48)
        TopMost = True

        ' Guna2CircleProgressBar əlavə et
        circleProgressBar = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        circleProgressBar.Size = New Size(150, 150)
        ' Centres horizontally from the form width: (350 - 150) \ 2 = 100. Integer division keeps
        ' the coordinate whole, and it relies on both sizes already being set above.
        circleProgressBar.Location = New Point((Me.Width - circleProgressBar.Width) \ 2, 30) ' Ortalamaq üçün

        circleProgressBar.ProgressColor = Color.FromArgb(0, 122, 204)
        circleProgressBar.ProgressColor2 = Color.FromArgb(0, 153, 255)
        circleProgressBar.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        circleProgressBar.ShadowDecoration.Parent = circleProgressBar
        circleProgressBar.Font = New Font("Segoe UI", 14, FontStyle.Bold)
        circleProgressBar.ForeColor = Color.White
        circleProgressBar.ShowPercentage = True
        circleProgressBar.ProgressBrushMode = Guna.UI2.WinForms.Enums.BrushMode.Gradient
        circleProgressBar.Value = 0
        circleProgressBar.Minimum = 0
        ' The range is 0 to 100 so that Value matches the "N%" text that UpdateProgressBar writes.
        circleProgressBar.Maximum = 100
        circleProgressBar.FillColor = Color.FromArgb(20, 20, 20)
        circleProgressBar.Animated = True
        ' Guna.UI2 Loader üçün ayarlar
        circleProgressBar.AnimationSpeed = 0.5F ' Sabit animasiya sürəti
        ' Uses the same "N%" format as UpdateProgressBar so the first frame looks like later
        ' updates.
        circleProgressBar.Text = "0%" ' Faizi göstərmək üçün
        circleProgressBar.UseTransparentBackground = True ' Arxa fon dəstəyi
        Me.Controls.Add(circleProgressBar)

        ' Mesaj üçün Label
        lblMessage = New Label()
        lblMessage.AutoSize = False
        ' The label spans the full form width, so MiddleCenter centres the message under the ring.
        lblMessage.Size = New Size(Me.Width, 50)
        ' Y = 30 + 150 + 10 = 190, which puts the label 10 pixels below the ring.
        lblMessage.Location = New Point(0, circleProgressBar.Bottom + 10) ' Loader-in altına yerləşdirmək üçün
        lblMessage.TextAlign = ContentAlignment.MiddleCenter
        lblMessage.ForeColor = Color.White
        lblMessage.Font = New Font("Segoe UI", 11, FontStyle.Regular)
        lblMessage.Text = "Əməliyyat başııyır..."
        lblMessage.BackColor = Color.Transparent
        Me.Controls.Add(lblMessage)
    End Sub
    Public Sub UpdateMessage(ByVal message As String)
        ' Calls from a thread other than the one that created the label go through Invoke, which
        ' runs the assignment on the UI thread and waits for it.
        If lblMessage.InvokeRequired Then
            lblMessage.Invoke(Sub() lblMessage.Text = message)
        Else
            lblMessage.Text = message
        End If
    End Sub
    ''' <summary>
    ''' Value and Text change together inside one marshalled delegate, so the ring and its
    ''' percentage text stay in step.
    ''' </summary>
    Public Sub UpdateProgressBar(ByVal value As Integer)
        If circleProgressBar.InvokeRequired Then
            circleProgressBar.Invoke(Sub()
                                         circleProgressBar.Value = value
                                         circleProgressBar.Text = $"{value}%" ' Faizi təmin et
                                     End Sub)
        Else
            circleProgressBar.Value = value
            circleProgressBar.Text = $"{value}%" ' Faizi yenilə
        End If
    End Sub
End Class
