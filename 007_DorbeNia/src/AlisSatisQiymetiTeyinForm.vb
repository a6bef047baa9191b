Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

''' <summary>
''' Shows a fixed-size modal dialog where the user picks a base price, a calculation type with its
''' value and a rounding mode, and returns these choices as one settings object. The constructor
''' creates the controls, lets BuildUi configure them, wires events and runs both selection handlers
''' once so enabled states match the defaults. The selection handlers only switch controls on or off
''' and relabel the value field; no price is computed here. The apply button validates the inputs,
''' stores a new settings object in Ayar and closes with OK, so a caller should read Ayar only after
''' ShowDialog returns OK.
''' </summary>
Public Class AlisSatisQiymetiTeyinForm
    Inherits XtraForm

    ''' <summary>
    ''' The three radio groups use integer item values that are cast by number to enums on apply, so
    ''' the item values must line up with those enums' member values.
    ''' </summary>
    Private ReadOnly bazaRadio As RadioGroup
    Private ReadOnly hesabRadio As RadioGroup
    Private ReadOnly yuvarlaqRadio As RadioGroup
    Private ReadOnly deyerSpin As SpinEdit
    Private ReadOnly deyerLabel As LabelControl
    Private ReadOnly sonluqSpin As SpinEdit
    Private ReadOnly sonluqLabel As LabelControl
    Private ReadOnly tetbiqButton As SimpleButton
    Private ReadOnly baglaButton As SimpleButton

    ''' <summary>
    ''' Assigned only in the apply handler, so closing the dialog any other way leaves it as it was,
    ''' which is Nothing for a fresh form.
    ''' </summary>
    Public Property Ayar As AlisSatisQiymetiTeyinAyar

    Public Sub New()
        Me.Text = "Satis qiymetini teyin et"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New System.Drawing.Size(430, 405)

        bazaRadio = New RadioGroup()
        hesabRadio = New RadioGroup()
        yuvarlaqRadio = New RadioGroup()
        deyerSpin = New SpinEdit()
        deyerLabel = New LabelControl()
        sonluqSpin = New SpinEdit()
        sonluqLabel = New LabelControl()
        tetbiqButton = New SimpleButton()
        baglaButton = New SimpleButton()

        ' The controls must exist before BuildUi configures them. Handlers are attached
        ' afterwards, so the default EditValues set in BuildUi fire none of them.
        BuildUi()
        AddHandler hesabRadio.SelectedIndexChanged, AddressOf HesabRadio_SelectedIndexChanged
        AddHandler yuvarlaqRadio.SelectedIndexChanged, AddressOf YuvarlaqRadio_SelectedIndexChanged
        AddHandler tetbiqButton.Click, AddressOf TetbiqButton_Click
        ' Called directly because the defaults raised no events; this sets the value label and the
        ' enabled states for the default choices.
        HesabRadio_SelectedIndexChanged(Me, EventArgs.Empty)
        YuvarlaqRadio_SelectedIndexChanged(Me, EventArgs.Empty)
    End Sub

    Private Sub BuildUi()
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(14),
            .ColumnCount = 1,
            .RowCount = 8
        }
        ' Eight fixed-height rows hold the label, choice group, value row, rounding block and
        ' button bar, in the order the controls are added below.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 22))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 64))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 22))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 88))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 46))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 22))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 92))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 42))
        Me.Controls.Add(root)

        root.Controls.Add(New LabelControl() With {.Text = "Baza qiymet"}, 0, 0)
        bazaRadio.Dock = DockStyle.Fill
        bazaRadio.Properties.Columns = 1
        bazaRadio.Properties.Items.Add(New RadioGroupItem(0, "Alis qiymeti"))
        bazaRadio.Properties.Items.Add(New RadioGroupItem(1, "E/Qiymet - endirimden sonraki alis"))
        ' Defaults to item 1, the purchase price after discount.
        bazaRadio.EditValue = 1
        root.Controls.Add(bazaRadio, 0, 1)

        root.Controls.Add(New LabelControl() With {.Text = "Hesablama"}, 0, 2)
        hesabRadio.Dock = DockStyle.Fill
        hesabRadio.Properties.Columns = 1
        hesabRadio.Properties.Items.Add(New RadioGroupItem(0, "Faiz elave et"))
        hesabRadio.Properties.Items.Add(New RadioGroupItem(1, "Mebleg elave et"))
        hesabRadio.Properties.Items.Add(New RadioGroupItem(2, "Sabit satis qiymeti yaz"))
        hesabRadio.EditValue = 0
        root.Controls.Add(hesabRadio, 0, 3)

        Dim deyerPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1
        }
        deyerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 95))
        deyerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        deyerLabel.Text = "Deyer"
        deyerLabel.Dock = DockStyle.Fill
        deyerLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        deyerPanel.Controls.Add(deyerLabel, 0, 0)

        deyerSpin.Dock = DockStyle.Fill
        ' Default 10 with three decimals; with the default calculation item 0, the label reads
        ' Faiz.
        deyerSpin.EditValue = 10D
        deyerSpin.Properties.MinValue = 0D
        deyerSpin.Properties.MaxValue = 999999D
        deyerSpin.Properties.DisplayFormat.FormatString = "n3"
        deyerSpin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        deyerSpin.Properties.EditFormat.FormatString = "n3"
        deyerSpin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        deyerSpin.Properties.Mask.EditMask = "n3"
        deyerPanel.Controls.Add(deyerSpin, 1, 0)
        root.Controls.Add(deyerPanel, 0, 4)

        root.Controls.Add(New LabelControl() With {.Text = "Yuvarlaqlasdirma"}, 0, 5)
        Dim yuvarlaqPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2
        }
        yuvarlaqPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 58))
        yuvarlaqPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        yuvarlaqRadio.Dock = DockStyle.Fill
        yuvarlaqRadio.Properties.Columns = 1
        yuvarlaqRadio.Properties.Items.Add(New RadioGroupItem(0, "Etme"))
        yuvarlaqRadio.Properties.Items.Add(New RadioGroupItem(1, "Tam reqeme yuvarlaqla (3.98 -> 4)"))
        yuvarlaqRadio.Properties.Items.Add(New RadioGroupItem(2, "Sonluq yaz (3.98 -> 3.95)"))
        yuvarlaqRadio.EditValue = 0
        yuvarlaqPanel.Controls.Add(yuvarlaqRadio, 0, 0)

        Dim sonluqPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1
        }
        sonluqPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 95))
        sonluqPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        sonluqLabel.Text = "Sonluq"
        sonluqLabel.Dock = DockStyle.Fill
        sonluqLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        sonluqPanel.Controls.Add(sonluqLabel, 0, 0)

        sonluqSpin.Dock = DockStyle.Fill
        ' The range 0 to 0.99 matches the apply check, which rejects anything from 1.00 up; 0.95
        ' is the default ending.
        sonluqSpin.EditValue = 0.95D
        sonluqSpin.Properties.MinValue = 0D
        sonluqSpin.Properties.MaxValue = 0.99D
        sonluqSpin.Properties.DisplayFormat.FormatString = "n2"
        sonluqSpin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        sonluqSpin.Properties.EditFormat.FormatString = "n2"
        sonluqSpin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        sonluqSpin.Properties.Mask.EditMask = "n2"
        sonluqPanel.Controls.Add(sonluqSpin, 1, 0)
        yuvarlaqPanel.Controls.Add(sonluqPanel, 0, 1)
        root.Controls.Add(yuvarlaqPanel, 0, 6)

        ' Right-to-left flow puts the first-added apply button at the right edge and the close
        ' button to its left.
        Dim buttonsPanel As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False
        }
        tetbiqButton.Text = "Tetbiq et"
        tetbiqButton.Width = 100
        baglaButton.Text = "Bagla"
        baglaButton.Width = 90
        ' As CancelButton with DialogResult Cancel, this button and Escape both close the dialog
        ' without running the apply code, so Ayar is not set.
        baglaButton.DialogResult = DialogResult.Cancel
        buttonsPanel.Controls.Add(tetbiqButton)
        buttonsPanel.Controls.Add(baglaButton)
        root.Controls.Add(buttonsPanel, 0, 7)

        ' Enter runs the apply handler through AcceptButton.
        Me.AcceptButton = tetbiqButton
        Me.CancelButton = baglaButton
    End Sub

    Private Sub HesabRadio_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' EditValue holds the chosen item's integer value, and the cast maps it to the enum by
        ' number.
        Dim hesabNovu = CType(CInt(hesabRadio.EditValue), AlisSatisQiymetiHesabNovu)
        ' A fixed sale price does not use the purchase price, so the base choice is disabled.
        bazaRadio.Enabled = hesabNovu <> AlisSatisQiymetiHesabNovu.SabitQiymetYaz
        ' Only value 0 shows Faiz; both the amount choice and the fixed-price choice show Mebleg.
        deyerLabel.Text = If(CInt(hesabNovu) = 0, "Faiz", "Mebleg")
    End Sub

    Private Sub YuvarlaqRadio_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim yuvarlaq = CType(CInt(yuvarlaqRadio.EditValue), AlisSatisQiymetiYuvarlaqlasdirma)
        ' The ending spin is usable only with chosen-ending rounding; with price 3.98 and ending
        ' 0.95, the option label shows 3.95.
        Dim isSonluq = yuvarlaq = AlisSatisQiymetiYuvarlaqlasdirma.SecilmisSonluq
        sonluqLabel.Enabled = isSonluq
        sonluqSpin.Enabled = isSonluq
    End Sub

    Private Sub TetbiqButton_Click(sender As Object, e As EventArgs)
        ' An empty spin counts as 0, so the conversion is never given Nothing.
        Dim deyer = 0D
        If deyerSpin.EditValue IsNot Nothing Then
            deyer = Convert.ToDecimal(deyerSpin.EditValue)
        End If

        Dim sonluq = 0D
        If sonluqSpin.EditValue IsNot Nothing Then
            sonluq = Convert.ToDecimal(sonluqSpin.EditValue)
        End If

        ' Each check warns and returns early, leaving the dialog open and Ayar unchanged.
        If deyer < 0D Then
            XtraMessageBox.Show("Deyer menfi ola bilmez.", "Xeberdarliq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The ending is checked and stored even when the rounding mode does not use it, so an
        ' invalid value blocks apply in every mode.
        If sonluq < 0D OrElse sonluq >= 1D Then
            XtraMessageBox.Show("Sonluq 0.00 ile 0.99 arasinda olmalidir.", "Xeberdarliq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' A new object is built on every apply, so a previously returned Ayar is replaced rather
        ' than modified.
        Dim ayar As New AlisSatisQiymetiTeyinAyar()
        ayar.BazaSecimi = CType(CInt(bazaRadio.EditValue), AlisSatisQiymetiBazaSecimi)
        ayar.HesabNovu = CType(CInt(hesabRadio.EditValue), AlisSatisQiymetiHesabNovu)
        ayar.Deyer = deyer
        ayar.Yuvarlaqlasdirma = CType(CInt(yuvarlaqRadio.EditValue), AlisSatisQiymetiYuvarlaqlasdirma)
        ayar.Sonluq = sonluq
        Me.Ayar = ayar

        ' Setting DialogResult makes ShowDialog return OK to the caller, and Close then shuts the
        ' form.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
