Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Modal dialog for the reorder options. SelectedRange and SelectedFilter are set only when the
''' apply button is pressed, so they remain Nothing if the dialog is closed any other way.
''' </summary>
Public Class SifarisHazirlamaSecimForm

    Public Property SelectedRange As ReportDateRange
    Public Property SelectedFilter As SifarisHazirlamaService.SifarisHazirlamaFilter

    ''' <summary>
    ''' BuildLayout must run before LoadCurrentValues, because setting the combo's SelectedIndex
    ''' needs its items in place and clamping needs the spin ranges.
    ''' </summary>
    Public Sub New(currentRange As ReportDateRange, currentFilter As SifarisHazirlamaService.SifarisHazirlamaFilter)
        Text = "Sifaris secimleri"
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        ClientSize = New Size(520, 326)
        BackColor = Color.FromArgb(244, 247, 251)
        Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        IconOptions.ShowIcon = False

        BuildLayout()
        LoadCurrentValues(currentFilter)
    End Sub

    Private Sub BuildLayout()
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .Padding = New Padding(18),
            .BackColor = Color.FromArgb(244, 247, 251)
        }
        ' A fixed 44 px title row, an editor card that takes the remaining height, and a fixed 54
        ' px button bar.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 44))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 54))
        Controls.Add(root)

        Dim titleLabel As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Sifaris secimleri",
            .ForeColor = Color.FromArgb(31, 41, 55),
            .Font = New Font("Segoe UI", 15.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        root.Controls.Add(titleLabel, 0, 0)

        Dim form As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 3,
            .BackColor = Color.White,
            .Padding = New Padding(18)
        }
        ' Captions get a fixed 180 px column, and the editors take the rest of the width.
        form.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 180))
        form.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        ' Adds one fixed 34 px row for each editor row placed below, at indexes 0 to 3.
        For index = 0 To 3
            form.RowStyles.Add(New RowStyle(SizeType.Absolute, 34))
        Next
        root.Controls.Add(form, 0, 1)

        ' The stock limit runs from 0 to 100000 and starts at 3, and the order quantity runs from
        ' 1 to 100000 and starts at 10. These match the fallbacks used in LoadCurrentValues.
        ConfigureNumber(stockLimitSpin, 0D, 100000D, 3D)
        ConfigureNumber(orderQuantitySpin, 1D, 100000D, 10D)
        ' Index 0 means all products and index 1 means only strong sellers. LoadCurrentValues and
        ' ApplyButton_Click both depend on this order.
        ConfigureCombo(salesModeCombo, New String() {"Hamisi", "Yalniz guclu gedenler"})
        ConfigureCheck(includeWithoutSupplierCheck, "Tedarukcusu bilinmeyenleri de goster", True)

        AddRow(form, 0, "Az qaliq limiti", stockLimitSpin)
        AddRow(form, 1, "Sifaris edilecek say", orderQuantitySpin)
        AddRow(form, 2, "Mehsul secimi", salesModeCombo)
        ' The caption is empty because the checkbox carries its own text.
        AddRow(form, 3, "", includeWithoutSupplierCheck)

        Dim buttons As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .BackColor = Color.Transparent
        }
        root.Controls.Add(buttons, 0, 2)

        ' Because of the right-to-left flow, the apply button, added first, sits at the right
        ' edge, with close to its left.
        ConfigureButton(applyButton, "Tetbiq et ve hazirla", Color.FromArgb(255, 193, 7), 170)
        ConfigureButton(closeButton, "Bagla", Color.White, 90)
        AddHandler applyButton.Click, AddressOf ApplyButton_Click
        AddHandler closeButton.Click, Sub()
                                          DialogResult = DialogResult.Cancel
                                          Close()
                                      End Sub
        buttons.Controls.Add(applyButton)
        buttons.Controls.Add(closeButton)
        ' Enter triggers apply, and Esc triggers close, which returns Cancel.
        AcceptButton = applyButton
        CancelButton = closeButton
    End Sub

    ''' <summary>
    ''' The combo is set to its first item before the null check, so it always has a selection.
    ''' Missing nullable values fall back to the same defaults as the spins. Values are clamped
    ''' because NumericUpDown.Value throws when given a value outside Minimum..Maximum. Example: a
    ''' stored limit of -2 becomes 0, a quantity of 0 becomes 1, and 250000 becomes 100000.
    ''' </summary>
    Private Sub LoadCurrentValues(currentFilter As SifarisHazirlamaService.SifarisHazirlamaFilter)
        salesModeCombo.SelectedIndex = 0
        If currentFilter Is Nothing Then Return

        stockLimitSpin.Value = Math.Max(stockLimitSpin.Minimum, Math.Min(stockLimitSpin.Maximum, currentFilter.MaksimumQaliq.GetValueOrDefault(3D)))
        orderQuantitySpin.Value = Math.Max(orderQuantitySpin.Minimum, Math.Min(orderQuantitySpin.Maximum, currentFilter.SifarisMiqdari.GetValueOrDefault(10D)))
        includeWithoutSupplierCheck.Checked = currentFilter.TedarukcusuzDaxil.GetValueOrDefault(True)
        salesModeCombo.SelectedIndex = If(currentFilter.YalnizCoxSatilan.GetValueOrDefault(False), 1, 0)
    End Sub

    Private Sub AddRow(layout As TableLayoutPanel, rowIndex As Integer, caption As String, editor As Control)
        Dim label As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = caption,
            .ForeColor = Color.FromArgb(55, 65, 81),
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        layout.Controls.Add(label, 0, rowIndex)
        editor.Dock = DockStyle.Fill
        editor.Margin = New Padding(0, 2, 0, 2)
        layout.Controls.Add(editor, 1, rowIndex)
    End Sub

    Private Sub ConfigureCombo(combo As ComboBox, values As String())
        combo.DropDownStyle = ComboBoxStyle.DropDownList
        combo.Items.AddRange(values)
        combo.Height = 24
    End Sub

    ''' <summary>
    ''' Minimum and Maximum are set before Value so that the starting value falls inside the range.
    ''' </summary>
    Private Sub ConfigureNumber(editor As NumericUpDown, minValue As Decimal, maxValue As Decimal, value As Decimal)
        editor.Minimum = minValue
        editor.Maximum = maxValue
        editor.DecimalPlaces = 0
        editor.ThousandsSeparator = True
        editor.Value = value
        editor.TextAlign = HorizontalAlignment.Right
    End Sub

    Private Sub ConfigureCheck(check As CheckBox, caption As String, checked As Boolean)
        check.Text = caption
        check.Checked = checked
        check.ForeColor = Color.FromArgb(31, 41, 55)
        check.BackColor = Color.White
        check.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
    End Sub

    Private Sub ConfigureButton(button As Button, text As String, backColor As Color, width As Integer)
        button.Text = text
        button.Width = width
        button.Height = 32
        button.Margin = New Padding(8, 8, 0, 0)
        button.BackColor = backColor
        button.ForeColor = Color.FromArgb(31, 41, 55)
        button.FlatStyle = FlatStyle.Flat
        button.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' The range is always the result of ReportPeriodHelper.AllPeriods, whatever range the form was
    ''' opened with, and HedefGun is cleared. Strong-sales mode sets MinimumSatisMiqdari to 1 and
    ''' YalnizCoxSatilan to True; otherwise they are 0 and False. Setting DialogResult to OK before
    ''' Close is what tells the ShowDialog caller to read the new values.
    ''' </summary>
    Private Sub ApplyButton_Click(sender As Object, e As EventArgs)
        Dim onlyStrongSales = salesModeCombo.SelectedIndex = 1

        SelectedRange = ReportPeriodHelper.AllPeriods()
        SelectedFilter = New SifarisHazirlamaService.SifarisHazirlamaFilter() With {
            .HedefGun = Nothing,
            .MinimumSatisMiqdari = If(onlyStrongSales, Decimal.One, Decimal.Zero),
            .MaksimumQaliq = stockLimitSpin.Value,
            .SifarisMiqdari = orderQuantitySpin.Value,
            .TedarukcusuzDaxil = includeWithoutSupplierCheck.Checked,
            .YalnizCoxSatilan = onlyStrongSales
        }

        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
