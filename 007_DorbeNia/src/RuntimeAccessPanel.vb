Imports Foundation.Runtime

Friend Class RuntimeAccessPanel
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Text = "Lisenziya uzatma"
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
        ClientSize = New System.Drawing.Size(360, 240)
        BackColor = System.Drawing.Color.White

        Dim title As New System.Windows.Forms.Label() With {
            .Text = "Lokal lisenziya uzatma",
            .Font = New System.Drawing.Font("Segoe UI", 13.0F, System.Drawing.FontStyle.Bold),
            .ForeColor = System.Drawing.Color.FromArgb(30, 64, 100),
            .AutoSize = False,
            .TextAlign = System.Drawing.ContentAlignment.MiddleCenter,
            .Location = New System.Drawing.Point(16, 16),
            .Size = New System.Drawing.Size(328, 28)
        }

        Dim subtitle As New System.Windows.Forms.Label() With {
            .Text = "API/hosting problemi olduqda muddet secin.",
            .Font = New System.Drawing.Font("Segoe UI", 9.5F),
            .ForeColor = System.Drawing.Color.FromArgb(70, 70, 70),
            .AutoSize = False,
            .TextAlign = System.Drawing.ContentAlignment.MiddleCenter,
            .Location = New System.Drawing.Point(16, 50),
            .Size = New System.Drawing.Size(328, 24)
        }

        Controls.Add(title)
        Controls.Add(subtitle)

        AddDayButton("1 gün", 1, 16, 88)
        AddDayButton("5 gün", 5, 96, 88)
        AddDayButton("15 gün", 15, 176, 88)
        AddDayButton("30 gün", 30, 256, 88)
        AddMonthButton("6 ay", 6, 96, 136)
        AddMonthButton("12 ay", 12, 176, 136)

        Dim closeButton As New System.Windows.Forms.Button() With {
            .Text = "Bagla",
            .Font = New System.Drawing.Font("Segoe UI", 9.0F, System.Drawing.FontStyle.Bold),
            .Location = New System.Drawing.Point(240, 192),
            .Size = New System.Drawing.Size(104, 32)
        }
        AddHandler closeButton.Click, Sub()
                                          Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                                          Me.Close()
                                      End Sub

        Controls.Add(closeButton)
    End Sub

    Public Shared Function ShowIfRequested(owner As System.Windows.Forms.IWin32Window, passwordText As String) As RuntimeAccessResult
        If Not NodeVault.MatchesMaintenanceWindow(passwordText) Then
            Return RuntimeAccessResult.NotRequested
        End If

        Using panel As New RuntimeAccessPanel()
            Select Case panel.ShowDialog(owner)
                Case System.Windows.Forms.DialogResult.OK
                    Return RuntimeAccessResult.Completed
                Case Else
                    Return RuntimeAccessResult.Cancelled
            End Select
        End Using
    End Function

    Private Sub AddDayButton(caption As String, days As Integer, left As Integer, top As Integer)
        Dim button As New System.Windows.Forms.Button() With {
            .Text = caption,
            .Font = New System.Drawing.Font("Segoe UI", 9.0F, System.Drawing.FontStyle.Bold),
            .BackColor = System.Drawing.Color.FromArgb(30, 136, 229),
            .ForeColor = System.Drawing.Color.White,
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat,
            .Location = New System.Drawing.Point(left, top),
            .Size = New System.Drawing.Size(72, 36)
        }
        button.FlatAppearance.BorderSize = 0
        AddHandler button.Click, Sub() ExtendLicense(Function() NodeVault.ExtendByDays(days), days.ToString() & " günlük lokal icazə verildi.")
        Controls.Add(button)
    End Sub

    Private Sub AddMonthButton(caption As String, months As Integer, left As Integer, top As Integer)
        Dim button As New System.Windows.Forms.Button() With {
            .Text = caption,
            .Font = New System.Drawing.Font("Segoe UI", 9.0F, System.Drawing.FontStyle.Bold),
            .BackColor = System.Drawing.Color.FromArgb(46, 125, 50),
            .ForeColor = System.Drawing.Color.White,
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat,
            .Location = New System.Drawing.Point(left, top),
            .Size = New System.Drawing.Size(72, 36)
        }
        button.FlatAppearance.BorderSize = 0
        AddHandler button.Click, Sub() ExtendLicense(Function() NodeVault.ExtendByMonths(months), months.ToString() & " aylıq lokal icazə verildi.")
        Controls.Add(button)
    End Sub

    Private Sub ExtendLicense(extendAction As Func(Of Date), successMessage As String)
        Try
            Dim yeniTarix As Date = extendAction.Invoke()

            Try
                Esasform.lisenziyakontrolayliq(True)
            Catch
            End Try

            MessageBox.Show(successMessage & Environment.NewLine & "Yeni bitmə tarixi: " & yeniTarix.ToString("yyyy-MM-dd"), "Lisenziya yeniləndi", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Lisenziya uzadıla bilmədi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Class
