Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class MobileDiagnosticsMenuForm
    Inherits XtraForm

    ''' <summary>
    ''' The same coordinator is handed to the workflow, so the form's snapshot reads and the repair
    ''' share one instance.
    ''' </summary>
    Private ReadOnly _coordinator As HostingSetupCoordinator
    Private ReadOnly _workflow As HostingSupportWorkflow

    ''' <summary>
    ''' Set only through SetBusy around a repair; both click paths check it, so a second click while
    ''' a repair is awaited does nothing.
    ''' </summary>
    Private _isBusy As Boolean
    ''' <summary>
    ''' Starts False, so both buttons stay disabled from construction until the Shown handler has
    ''' read the snapshot.
    ''' </summary>
    Private _hostingConfigured As Boolean

    Public Sub New()
        _coordinator = New HostingSetupCoordinator()
        _workflow = New HostingSupportWorkflow(_coordinator)

        Text = "Mobil diaqnostika"
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(560, 245)
        ' Setting the minimum and maximum size to the size produced by ClientSize fixes the
        ' dialog's dimensions.
        MinimumSize = Size
        MaximumSize = Size
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = False
        IconOptions.ShowIcon = False
        AutoScaleMode = AutoScaleMode.Dpi
        Font = New Font("Segoe UI", 10.0!)
        BackColor = Color.FromArgb(244, 247, 251)

        BuildInterface()
        ' Runs while _hostingConfigured is still False, so the dialog first appears with both
        ' buttons disabled.
        UpdateButtonState()
        ' The snapshot is read on Shown rather than here, so the dialog is already visible with
        ' the "checking" text before the read runs on the UI thread.
        AddHandler Shown, AddressOf MobileDiagnosticsMenuForm_Shown
    End Sub

    Private Sub BuildInterface()
        Dim shell As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(24)
        }
        ' The rows are a 64-pixel title, 86 pixels for the buttons, and the remaining height for
        ' the status label.
        shell.RowStyles.Add(New RowStyle(SizeType.Absolute, 64))
        shell.RowStyles.Add(New RowStyle(SizeType.Absolute, 86))
        shell.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Dim title As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Mobil bağlantını yoxlayın və ya bərpa edin",
            .Font = New Font("Segoe UI", 15.0!, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        shell.Controls.Add(title, 0, 0)

        Dim actionRow As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1
        }
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))

        StyleButton(_diagnosticsButton, "Diaqnostika", Color.FromArgb(37, 99, 235), Color.White)
        StyleButton(_repairButton, "Hostingi bərpa et", Color.FromArgb(220, 38, 38), Color.White)
        _diagnosticsButton.Margin = New Padding(0, 6, 8, 6)
        _repairButton.Margin = New Padding(8, 6, 0, 6)
        AddHandler _diagnosticsButton.Click, AddressOf DiagnosticsButton_Click
        AddHandler _repairButton.Click, AddressOf RepairButton_Click
        actionRow.Controls.Add(_diagnosticsButton, 0, 0)
        actionRow.Controls.Add(_repairButton, 1, 0)
        shell.Controls.Add(actionRow, 0, 1)

        _statusLabel.Dock = DockStyle.Fill
        _statusLabel.Text = "Mobil xidmət vəziyyəti yoxlanılır..."
        _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
        _statusLabel.TextAlign = ContentAlignment.MiddleLeft
        shell.Controls.Add(_statusLabel, 0, 2)

        Controls.Add(shell)
    End Sub

    Private Sub MobileDiagnosticsMenuForm_Shown(sender As Object, e As EventArgs)
        RefreshHostingAvailability()
    End Sub

    ''' <summary>
    ''' Any exception from GetSnapshot is treated as "not configured" and its innermost message is
    ''' shown in red, so the buttons stay disabled instead of the dialog failing.
    ''' </summary>
    Private Sub RefreshHostingAvailability()
        Try
            Dim snapshot = _coordinator.GetSnapshot()
            _hostingConfigured = snapshot.IsConfigured

            If _hostingConfigured Then
                _statusLabel.Text = "✓ Mobil hosting bu kompüterdə quraşdırılıb. Diaqnostika edə və ya sistemi bərpa edə bilərsiniz."
                _statusLabel.ForeColor = Color.FromArgb(21, 128, 61)
            Else
                _statusLabel.Text = "Bu kompüter mobil xidmətə qoşulmayıb. Quraşdırma üçün admin istifadəçi 'Mobil tətbiq' bölməsini açmalıdır."
                _statusLabel.ForeColor = Color.FromArgb(180, 83, 9)
            End If
        Catch ex As Exception
            _hostingConfigured = False
            _statusLabel.Text = "Mobil xidmətin vəziyyəti oxunmadı: " & ex.GetBaseException().Message
            _statusLabel.ForeColor = Color.FromArgb(185, 28, 28)
        End Try

        ' This runs after every branch, including the catch, so the buttons always match the flag
        ' that was just set.
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Guards both click paths; the buttons are normally disabled when this is False, but it still
    ''' explains why nothing happens if a handler is reached anyway.
    ''' </summary>
    Private Function EnsureHostingConfigured() As Boolean
        If _hostingConfigured Then
            Return True
        End If

        XtraMessageBox.Show(Me,
                            "Bu kompüter mobil xidmətə qoşulmayıb." & Environment.NewLine &
                            "Quraşdırmanı yalnız admin istifadəçi 'Mobil tətbiq' bölməsindən başlada bilər.",
                            Text,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        Return False
    End Function

    ''' <summary>
    ''' Toggling _isBusy and refreshing the buttons together keeps their enabled state in step with
    ''' the busy flag.
    ''' </summary>
    Private Sub SetBusy(value As Boolean)
        _isBusy = value
        UpdateButtonState()
        UseWaitCursor = value
    End Sub

    Private Sub UpdateButtonState()
        _diagnosticsButton.Enabled = Not _isBusy AndAlso _hostingConfigured
        _repairButton.Enabled = Not _isBusy AndAlso _hostingConfigured
    End Sub

    Private Shared Sub StyleButton(button As SimpleButton, text As String, backColor As Color, foreColor As Color)
        button.Dock = DockStyle.Fill
        button.Text = text
        button.Cursor = Cursors.Hand
        button.Appearance.Font = New Font("Segoe UI", 11.0!, FontStyle.Bold)
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        ' The border color matches the background, so each flat button shows a single solid color.
        button.Appearance.BorderColor = backColor
        ' The default look and feel is turned off so the Flat style and the custom colors take
        ' effect instead of the application skin.
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = LookAndFeelStyle.Flat
    End Sub

    ''' <summary>
    ''' As an Async Sub event handler, nothing awaits this method, so any exception from the
    ''' workflow must be caught here.
    ''' </summary>
    Private Async Sub DiagnosticsButton_Click(sender As Object, e As EventArgs)
        If _isBusy OrElse Not EnsureHostingConfigured() Then
            Return
        End If

        Try
            ' RunRepairAsync is passed as the repair action, so Retry in diagnostics goes through
            ' the same guarded, busy-tracked repair as the repair button.
            Await _workflow.ShowDiagnosticsAsync(Me, AddressOf RunRepairAsync)
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Hosting diaqnostikası açıla bilmədi: " & ex.GetBaseException().Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Async Sub RepairButton_Click(sender As Object, e As EventArgs)
        Try
            Await RunRepairAsync()
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Hosting bərpa edilə bilmədi: " & ex.GetBaseException().Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the workflow's result so ShowDiagnosticsAsync can decide whether to reopen
    ''' diagnostics.
    ''' </summary>
    Private Async Function RunRepairAsync() As Task(Of Boolean)
        If _isBusy OrElse Not EnsureHostingConfigured() Then
            Return False
        End If

        SetBusy(True)
        Try
            ' The Progress object is created on the UI thread and captures its synchronization
            ' context, so coordinator reports update the label on that thread.
            Dim progress = New Progress(Of String)(Sub(message) _statusLabel.Text = message)
            Dim repaired = Await _workflow.RepairAsync(Me, progress)
            ' False covers a declined confirmation, an unconfigured host and a failed repair
            ' alike.
            _statusLabel.Text = If(repaired,
                                   "✓ Hosting bərpa edildi. Mobil bağlantını yenidən yoxlaya bilərsiniz.",
                                   "Əməliyyat tamamlanmadı və ya istifadəçi tərəfindən dayandırıldı.")
            If repaired Then
                ' The refresh rereads the snapshot and replaces the success text just set with the
                ' current hosting status.
                RefreshHostingAvailability()
            End If
            Return repaired
        Finally
            ' Finally clears the busy state even if RepairAsync throws, so the buttons become
            ' usable again.
            SetBusy(False)
        End Try
    End Function

End Class
