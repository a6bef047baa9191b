Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Public Class HostingConnectionQrForm
    Inherits XtraForm

    ''' <summary>
    ''' Created with the form so that BuildInterface can place it in the layout before the
    ''' constructor gives it an image. OnFormClosed releases that image.
    ''' </summary>
    Private ReadOnly _qrPictureBox As New PictureBox()

    ''' <summary>
    ''' The payload is checked before any window state is set. A null, empty or whitespace-only
    ''' payload throws ArgumentException. A blank databaseName is allowed because the label falls
    ''' back to another value.
    ''' </summary>
    Public Sub New(payload As String, databaseName As String)
        If String.IsNullOrWhiteSpace(payload) Then
            Throw New ArgumentException("Bağlantı QR məlumatı boşdur.", NameOf(payload))
        End If

        Text = "Mobil tətbiqi mağazaya bağla"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(560, 660)
        ' Setting MinimumSize and MaximumSize to the same Size pins the dialog at 560 by 660. The
        ' fixed row heights in BuildInterface depend on that height.
        MinimumSize = Size
        MaximumSize = Size
        FormBorderStyle = FormBorderStyle.FixedDialog
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = False
        IconOptions.ShowIcon = False
        Font = New Font("Segoe UI", 10.0F)
        BackColor = Color.FromArgb(244, 247, 251)

        BuildInterface(databaseName)
        ' The image is set after BuildInterface has sized the picture box to 280 square with
        ' CenterImage. Whatever bitmap RenderText returns is shown centered and unscaled, and
        ' anything larger than 280 is clipped at its edges.
        _qrPictureBox.Image = QrCodeBitmapRenderer.RenderText(payload, 270, 4)
    End Sub

    ''' <summary>
    ''' The form created the bitmap, so it disposes it here. Clearing Image first keeps the picture
    ''' box from holding or painting a disposed image. The Nothing check makes a second close
    ''' harmless.
    ''' </summary>
    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        If _qrPictureBox.Image IsNot Nothing Then
            Dim image = _qrPictureBox.Image
            _qrPictureBox.Image = Nothing
            image.Dispose()
        End If

        ' The base call raises FormClosed, so its handlers run after the bitmap is gone and see
        ' Image as Nothing.
        MyBase.OnFormClosed(e)
    End Sub

    Private Sub BuildInterface(databaseName As String)
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 6,
            .Padding = New Padding(22),
            .BackColor = Color.White
        }

        ' Row order must match the row indices passed to Controls.Add: title, warning, steps, QR,
        ' database name, buttons. The fixed rows take 54+60+90+40+52 = 296 pixels plus 44 of
        ' padding. Only the percent row takes the height that is left, and the QR box sits there.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 54.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 60.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 90.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 40.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))

        root.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Mağaza bağlantısı",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 16.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42)
        }, 0, 0)

        root.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Bu QR tətbiqi yükləmək üçün deyil.",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(14, 0, 14, 0),
            .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(154, 52, 18),
            .BackColor = Color.FromArgb(255, 247, 237)
        }, 0, 1)

        root.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "1. SelviRo Mağaza tətbiqini telefona yükləyin." & Environment.NewLine &
                    "2. Tətbiqdə ""Mağaza əlavə et"" bölməsini açın." & Environment.NewLine &
                    "3. Sonra bu bağlantı QR-sini telefonla oxudun.",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }, 0, 2)

        _qrPictureBox.Size = New Size(280, 280)
        _qrPictureBox.SizeMode = PictureBoxSizeMode.CenterImage
        ' With Anchor None the fixed 280 box stays centered in its cell instead of stretching with
        ' it.
        _qrPictureBox.Anchor = AnchorStyles.None
        _qrPictureBox.BackColor = Color.White
        root.Controls.Add(_qrPictureBox, 0, 3)

        root.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Bağlanacaq məlumat bazası: " & If(String.IsNullOrWhiteSpace(databaseName), "MSSQL", databaseName),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(22, 101, 52)
        }, 0, 4)

        ' DialogResult Cancel closes the form when it is shown modally. The CancelButton
        ' assignment below also lets Esc press this button.
        Dim closeButton As New SimpleButton() With {
            .Text = "Bağla",
            .DialogResult = DialogResult.Cancel,
            .Size = New Size(118, 38),
            .Margin = New Padding(0)
        }
        closeButton.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        closeButton.Appearance.BackColor = Color.FromArgb(37, 99, 235)
        closeButton.Appearance.ForeColor = Color.White
        closeButton.LookAndFeel.UseDefaultLookAndFeel = False
        closeButton.LookAndFeel.Style = LookAndFeelStyle.Flat

        ' The right-to-left flow puts the button at the right edge. Top padding of 7 in the
        ' 52-pixel row with a 38-pixel button leaves 52-7-38 = 7 pixels below it.
        Dim buttonBar As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .Padding = New Padding(0, 7, 0, 0)
        }
        buttonBar.Controls.Add(closeButton)
        root.Controls.Add(buttonBar, 0, 5)

        CancelButton = closeButton
        Controls.Add(root)
    End Sub
End Class
