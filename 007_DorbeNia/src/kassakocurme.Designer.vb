<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kassakocurme
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FromCashboxLabel = New System.Windows.Forms.Label()
        Me.FromCashboxComboBox = New System.Windows.Forms.ComboBox()
        Me.FromBalanceValueLabel = New System.Windows.Forms.Label()
        Me.ToCashboxLabel = New System.Windows.Forms.Label()
        Me.ToCashboxComboBox = New System.Windows.Forms.ComboBox()
        Me.ToBalanceValueLabel = New System.Windows.Forms.Label()
        Me.TransferDateLabel = New System.Windows.Forms.Label()
        Me.TransferDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TransferPreviewLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.TransferButtonControl = New System.Windows.Forms.Button()
        Me.CloseButtonControl = New System.Windows.Forms.Button()
        Me.MainLayout.SuspendLayout()
        CType(Me.AmountNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.ColumnCount = 2
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Controls.Add(Me.FromCashboxLabel, 0, 0)
        Me.MainLayout.Controls.Add(Me.FromCashboxComboBox, 1, 0)
        Me.MainLayout.Controls.Add(Me.FromBalanceValueLabel, 1, 1)
        Me.MainLayout.Controls.Add(Me.ToCashboxLabel, 0, 2)
        Me.MainLayout.Controls.Add(Me.ToCashboxComboBox, 1, 2)
        Me.MainLayout.Controls.Add(Me.ToBalanceValueLabel, 1, 3)
        Me.MainLayout.Controls.Add(Me.TransferDateLabel, 0, 4)
        Me.MainLayout.Controls.Add(Me.TransferDatePicker, 1, 4)
        Me.MainLayout.Controls.Add(Me.AmountLabel, 0, 5)
        Me.MainLayout.Controls.Add(Me.AmountNumericUpDown, 1, 5)
        Me.MainLayout.Controls.Add(Me.TransferPreviewLabel, 0, 6)
        Me.MainLayout.Controls.Add(Me.NoteLabel, 0, 7)
        Me.MainLayout.Controls.Add(Me.NoteTextBox, 1, 7)
        Me.MainLayout.Controls.Add(Me.ButtonPanel, 1, 8)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(12, 12)
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.RowCount = 9
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.SetColumnSpan(Me.TransferPreviewLabel, 2)
        Me.MainLayout.Size = New System.Drawing.Size(596, 396)
        Me.MainLayout.TabIndex = 0
        '
        'FromCashboxLabel
        '
        Me.FromCashboxLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FromCashboxLabel.Location = New System.Drawing.Point(3, 0)
        Me.FromCashboxLabel.Name = "FromCashboxLabel"
        Me.FromCashboxLabel.Size = New System.Drawing.Size(144, 40)
        Me.FromCashboxLabel.TabIndex = 0
        Me.FromCashboxLabel.Text = "Göndərən kassa"
        Me.FromCashboxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FromCashboxComboBox
        '
        Me.FromCashboxComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FromCashboxComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromCashboxComboBox.FormattingEnabled = True
        Me.FromCashboxComboBox.Location = New System.Drawing.Point(153, 7)
        Me.FromCashboxComboBox.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.FromCashboxComboBox.Name = "FromCashboxComboBox"
        Me.FromCashboxComboBox.Size = New System.Drawing.Size(304, 25)
        Me.FromCashboxComboBox.TabIndex = 1
        '
        'FromBalanceValueLabel
        '
        Me.FromBalanceValueLabel.AutoEllipsis = True
        Me.FromBalanceValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FromBalanceValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FromBalanceValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.FromBalanceValueLabel.Location = New System.Drawing.Point(153, 40)
        Me.FromBalanceValueLabel.Name = "FromBalanceValueLabel"
        Me.FromBalanceValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.FromBalanceValueLabel.Size = New System.Drawing.Size(440, 26)
        Me.FromBalanceValueLabel.TabIndex = 2
        Me.FromBalanceValueLabel.Text = "Mövcud: -"
        Me.FromBalanceValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToCashboxLabel
        '
        Me.ToCashboxLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToCashboxLabel.Location = New System.Drawing.Point(3, 40)
        Me.ToCashboxLabel.Name = "ToCashboxLabel"
        Me.ToCashboxLabel.Size = New System.Drawing.Size(144, 40)
        Me.ToCashboxLabel.TabIndex = 2
        Me.ToCashboxLabel.Text = "Qəbul edən kassa"
        Me.ToCashboxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToCashboxComboBox
        '
        Me.ToCashboxComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToCashboxComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToCashboxComboBox.FormattingEnabled = True
        Me.ToCashboxComboBox.Location = New System.Drawing.Point(153, 47)
        Me.ToCashboxComboBox.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.ToCashboxComboBox.Name = "ToCashboxComboBox"
        Me.ToCashboxComboBox.Size = New System.Drawing.Size(304, 25)
        Me.ToCashboxComboBox.TabIndex = 3
        '
        'ToBalanceValueLabel
        '
        Me.ToBalanceValueLabel.AutoEllipsis = True
        Me.ToBalanceValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToBalanceValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToBalanceValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.ToBalanceValueLabel.Location = New System.Drawing.Point(153, 106)
        Me.ToBalanceValueLabel.Name = "ToBalanceValueLabel"
        Me.ToBalanceValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.ToBalanceValueLabel.Size = New System.Drawing.Size(440, 26)
        Me.ToBalanceValueLabel.TabIndex = 4
        Me.ToBalanceValueLabel.Text = "Mövcud: -"
        Me.ToBalanceValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransferDateLabel
        '
        Me.TransferDateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferDateLabel.Location = New System.Drawing.Point(3, 80)
        Me.TransferDateLabel.Name = "TransferDateLabel"
        Me.TransferDateLabel.Size = New System.Drawing.Size(144, 40)
        Me.TransferDateLabel.TabIndex = 4
        Me.TransferDateLabel.Text = "Transfer tarixi"
        Me.TransferDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransferDatePicker
        '
        Me.TransferDatePicker.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.TransferDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TransferDatePicker.Location = New System.Drawing.Point(153, 87)
        Me.TransferDatePicker.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.TransferDatePicker.Name = "TransferDatePicker"
        Me.TransferDatePicker.Size = New System.Drawing.Size(304, 25)
        Me.TransferDatePicker.TabIndex = 5
        '
        'AmountLabel
        '
        Me.AmountLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmountLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(3, 120)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(144, 40)
        Me.AmountLabel.TabIndex = 6
        Me.AmountLabel.Text = "Transfer məbləği"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountNumericUpDown
        '
        Me.AmountNumericUpDown.DecimalPlaces = 3
        Me.AmountNumericUpDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmountNumericUpDown.Location = New System.Drawing.Point(153, 127)
        Me.AmountNumericUpDown.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.AmountNumericUpDown.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.AmountNumericUpDown.Name = "AmountNumericUpDown"
        Me.AmountNumericUpDown.Size = New System.Drawing.Size(304, 25)
        Me.AmountNumericUpDown.TabIndex = 7
        Me.AmountNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AmountNumericUpDown.ThousandsSeparator = True
        '
        'TransferPreviewLabel
        '
        Me.TransferPreviewLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TransferPreviewLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferPreviewLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferPreviewLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.TransferPreviewLabel.Location = New System.Drawing.Point(3, 212)
        Me.TransferPreviewLabel.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TransferPreviewLabel.Name = "TransferPreviewLabel"
        Me.TransferPreviewLabel.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TransferPreviewLabel.Size = New System.Drawing.Size(590, 36)
        Me.TransferPreviewLabel.TabIndex = 8
        Me.TransferPreviewLabel.Text = "Məbləği yazdıqda transferdən sonrakı vəziyyət burada görünəcək."
        Me.TransferPreviewLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NoteLabel
        '
        Me.NoteLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoteLabel.Location = New System.Drawing.Point(3, 160)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(144, 74)
        Me.NoteLabel.TabIndex = 8
        Me.NoteLabel.Text = "Qeyd"
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoteTextBox.Location = New System.Drawing.Point(153, 167)
        Me.NoteTextBox.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.NoteTextBox.MaxLength = 120
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(304, 64)
        Me.NoteTextBox.TabIndex = 9
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.TransferButtonControl)
        Me.ButtonPanel.Controls.Add(Me.CloseButtonControl)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.ButtonPanel.Location = New System.Drawing.Point(150, 234)
        Me.ButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(310, 40)
        Me.ButtonPanel.TabIndex = 10
        '
        'TransferButtonControl
        '
        Me.TransferButtonControl.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TransferButtonControl.Location = New System.Drawing.Point(177, 3)
        Me.TransferButtonControl.Name = "TransferButtonControl"
        Me.TransferButtonControl.Size = New System.Drawing.Size(130, 32)
        Me.TransferButtonControl.TabIndex = 0
        Me.TransferButtonControl.Text = "Transfer et"
        Me.TransferButtonControl.UseVisualStyleBackColor = True
        '
        'CloseButtonControl
        '
        Me.CloseButtonControl.Location = New System.Drawing.Point(71, 3)
        Me.CloseButtonControl.Name = "CloseButtonControl"
        Me.CloseButtonControl.Size = New System.Drawing.Size(100, 32)
        Me.CloseButtonControl.TabIndex = 1
        Me.CloseButtonControl.Text = "Bağla"
        Me.CloseButtonControl.UseVisualStyleBackColor = True
        '
        'kassakocurme
        '
        Me.AcceptButton = Me.TransferButtonControl
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButtonControl
        Me.ClientSize = New System.Drawing.Size(620, 420)
        Me.Controls.Add(Me.MainLayout)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kassakocurme"
        Me.Padding = New System.Windows.Forms.Padding(12)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kassalar arası transfer"
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        CType(Me.AmountNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents FromCashboxLabel As Label
    Friend WithEvents FromCashboxComboBox As ComboBox
    Friend WithEvents FromBalanceValueLabel As Label
    Friend WithEvents ToCashboxLabel As Label
    Friend WithEvents ToCashboxComboBox As ComboBox
    Friend WithEvents ToBalanceValueLabel As Label
    Friend WithEvents TransferDateLabel As Label
    Friend WithEvents TransferDatePicker As DateTimePicker
    Friend WithEvents AmountLabel As Label
    Friend WithEvents AmountNumericUpDown As NumericUpDown
    Friend WithEvents TransferPreviewLabel As Label
    Friend WithEvents NoteLabel As Label
    Friend WithEvents NoteTextBox As TextBox
    Friend WithEvents ButtonPanel As FlowLayoutPanel
    Friend WithEvents TransferButtonControl As Button
    Friend WithEvents CloseButtonControl As Button
End Class
