Partial Class perakendesatis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendesatis))
        Me.PanelControl4.Controls.Add(Me.EndirimfaizSpinEdit)
        Me.PanelControl4.Location = New System.Drawing.Point(447, 84)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(123, 89)
        Me.PanelControl4.TabIndex = 5
        '
        'numberTextBox
        '
        Me.numberTextBox.Location = New System.Drawing.Point(315, 198)
        Me.numberTextBox.Name = "numberTextBox"
        Me.numberTextBox.Size = New System.Drawing.Size(72, 22)
        Me.numberTextBox.TabIndex = 64
        '
        'short_document_idTextBox
        '
        Me.short_document_idTextBox.Location = New System.Drawing.Point(237, 198)
        Me.short_document_idTextBox.Name = "short_document_idTextBox"
        Me.short_document_idTextBox.Size = New System.Drawing.Size(72, 22)
        Me.short_document_idTextBox.TabIndex = 64
        '
        'shift_document_numberTextBox
        '
        Me.shift_document_numberTextBox.Location = New System.Drawing.Point(154, 198)
        Me.shift_document_numberTextBox.Name = "shift_document_numberTextBox"
        Me.shift_document_numberTextBox.Size = New System.Drawing.Size(72, 22)
        Me.shift_document_numberTextBox.TabIndex = 64
        '
        'document_numberTextBox
        '
        Me.document_numberTextBox.Location = New System.Drawing.Point(78, 198)
        Me.document_numberTextBox.Name = "document_numberTextBox"
        Me.document_numberTextBox.Size = New System.Drawing.Size(72, 22)
        Me.document_numberTextBox.TabIndex = 64
        '
        'document_idTextBox
        '
        Me.document_idTextBox.Location = New System.Drawing.Point(5, 198)
        Me.document_idTextBox.Name = "document_idTextBox"
        Me.document_idTextBox.Size = New System.Drawing.Size(72, 22)
        Me.document_idTextBox.TabIndex = 64
        '
        'kreditSpinEdit
        '
        Me.kreditSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "kredit", True))
        Me.kreditSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.kreditSpinEdit.Location = New System.Drawing.Point(164, 101)
        Me.kreditSpinEdit.Name = "kreditSpinEdit"
        Me.kreditSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.kreditSpinEdit.Properties.DisplayFormat.FormatString = "n3"
        Me.kreditSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.kreditSpinEdit.Properties.EditFormat.FormatString = "n3"
        Me.kreditSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.kreditSpinEdit.Size = New System.Drawing.Size(146, 20)
        Me.kreditSpinEdit.TabIndex = 62
        '
        'QaimelerBindingSource
        '
        Me.QaimelerBindingSource.DataMember = "Qaimeler"
        Me.QaimelerBindingSource.DataSource = Me.Setsatisqaime
        '
        'Setsatisqaime
        '
        Me.Setsatisqaime.DataSetName = "setsatisqaime"
        Me.Setsatisqaime.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qeydtextedit
        '
        Me.qeydtextedit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "qeydler", True))
        Me.qeydtextedit.Location = New System.Drawing.Point(524, 145)
        Me.qeydtextedit.Name = "qeydtextedit"
        Me.qeydtextedit.Size = New System.Drawing.Size(100, 20)
        Me.qeydtextedit.TabIndex = 61
        '
        'bonusfaiztxt
        '
        Me.bonusfaiztxt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "bonusfaiz", True))
        Me.bonusfaiztxt.Location = New System.Drawing.Point(524, 98)
        Me.bonusfaiztxt.Name = "bonusfaiztxt"
        Me.bonusfaiztxt.Size = New System.Drawing.Size(100, 20)
        Me.bonusfaiztxt.TabIndex = 60
        '
        'bonusbarkodtxt
        '
        Me.bonusbarkodtxt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "bonusbarkod", True))
        Me.bonusbarkodtxt.Location = New System.Drawing.Point(524, 72)
        Me.bonusbarkodtxt.Name = "bonusbarkodtxt"
        Me.bonusbarkodtxt.Size = New System.Drawing.Size(100, 20)
        Me.bonusbarkodtxt.TabIndex = 59
        '
        'IdqaimeSpinEdit
        '
        Me.IdqaimeSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idqaime", True))
        Me.IdqaimeSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdqaimeSpinEdit.Location = New System.Drawing.Point(56, 72)
        Me.IdqaimeSpinEdit.Name = "IdqaimeSpinEdit"
        Me.IdqaimeSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdqaimeSpinEdit.Size = New System.Drawing.Size(100, 20)
        Me.IdqaimeSpinEdit.TabIndex = 58
        '
        'barkodTextEdit
        '
        Me.barkodTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "perakendebarkod", True))
        Me.barkodTextEdit.Location = New System.Drawing.Point(217, 40)
        Me.barkodTextEdit.Name = "barkodTextEdit"
        Me.barkodTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.barkodTextEdit.TabIndex = 56
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setayar
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qaytarSpinEdit
        '
        Me.qaytarSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "qaytarildi", True))
        Me.qaytarSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.qaytarSpinEdit.Location = New System.Drawing.Point(324, 145)
        Me.qaytarSpinEdit.Name = "qaytarSpinEdit"
        Me.qaytarSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.qaytarSpinEdit.Size = New System.Drawing.Size(67, 20)
        Me.qaytarSpinEdit.TabIndex = 55
        '
        'odenenSpinEdit
        '
        Me.odenenSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "odendi", True))
        Me.odenenSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.odenenSpinEdit.Location = New System.Drawing.Point(243, 145)
        Me.odenenSpinEdit.Name = "odenenSpinEdit"
        Me.odenenSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.odenenSpinEdit.Size = New System.Drawing.Size(67, 20)
        Me.odenenSpinEdit.TabIndex = 54
        '
        'bonusspinedit
        '
        Me.bonusspinedit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "bonusodeme", True))
        Me.bonusspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bonusspinedit.Location = New System.Drawing.Point(32, 129)
        Me.bonusspinedit.Name = "bonusspinedit"
        Me.bonusspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.bonusspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.bonusspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bonusspinedit.Properties.EditFormat.FormatString = "n2"
        Me.bonusspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bonusspinedit.Size = New System.Drawing.Size(118, 20)
        Me.bonusspinedit.TabIndex = 31
        '
        'bankSpinEdit
        '
        Me.bankSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "kreditodeme", True))
        Me.bankSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bankSpinEdit.Location = New System.Drawing.Point(32, 156)
        Me.bankSpinEdit.Name = "bankSpinEdit"
        Me.bankSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.bankSpinEdit.Properties.DisplayFormat.FormatString = "n"
        Me.bankSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bankSpinEdit.Properties.EditFormat.FormatString = "c2"
        Me.bankSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bankSpinEdit.Properties.MaskSettings.Set("mask", "c2")
        Me.bankSpinEdit.Size = New System.Drawing.Size(123, 20)
        Me.bankSpinEdit.TabIndex = 30
        '
        'nagdSpinEdit
        '
        Me.nagdSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "nagdodeme", True))
        Me.nagdSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nagdSpinEdit.Location = New System.Drawing.Point(32, 101)
        Me.nagdSpinEdit.Name = "nagdSpinEdit"
        Me.nagdSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nagdSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.nagdSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.nagdSpinEdit.Properties.EditFormat.FormatString = "n3"
        Me.nagdSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.nagdSpinEdit.Size = New System.Drawing.Size(118, 20)
        Me.nagdSpinEdit.TabIndex = 29
        '
        'idkatSpinEdit
        '
        Me.idkatSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idkart", True))
        Me.idkatSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.idkatSpinEdit.Location = New System.Drawing.Point(56, 46)
        Me.idkatSpinEdit.Name = "idkatSpinEdit"
        Me.idkatSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.idkatSpinEdit.Size = New System.Drawing.Size(86, 20)
        Me.idkatSpinEdit.TabIndex = 25
        '
        'QebznomreTextBox
        '
        Me.QebznomreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QebznomreBindingSource, "qebznomre", True))
        Me.QebznomreTextBox.Location = New System.Drawing.Point(400, 93)
        Me.QebznomreTextBox.Name = "QebznomreTextBox"
        Me.QebznomreTextBox.Size = New System.Drawing.Size(75, 22)
        Me.QebznomreTextBox.TabIndex = 20
        '
        'QebznomreBindingSource
        '
        Me.QebznomreBindingSource.DataMember = "Qebznomre"
        Me.QebznomreBindingSource.DataSource = Me.Setperakende
        '
        'IdmenecerTextEdit
        '
        Me.IdmenecerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idemekdas", True))
        Me.IdmenecerTextEdit.Location = New System.Drawing.Point(400, 67)
        Me.IdmenecerTextEdit.Name = "IdmenecerTextEdit"
        Me.IdmenecerTextEdit.Size = New System.Drawing.Size(75, 20)
        Me.IdmenecerTextEdit.TabIndex = 19
        '
        'IdcariSpinEdit
        '
        Me.IdcariSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idcari", True))
        Me.IdcariSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdcariSpinEdit.Location = New System.Drawing.Point(400, 41)
        Me.IdcariSpinEdit.Name = "IdcariSpinEdit"
        Me.IdcariSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdcariSpinEdit.Size = New System.Drawing.Size(75, 20)
        Me.IdcariSpinEdit.TabIndex = 15
        '
        'IdtipSpinEdit
        '
        Me.IdtipSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idqaimetip", True))
        Me.IdtipSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdtipSpinEdit.Location = New System.Drawing.Point(400, 15)
        Me.IdtipSpinEdit.Name = "IdtipSpinEdit"
        Me.IdtipSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdtipSpinEdit.Size = New System.Drawing.Size(75, 20)
        Me.IdtipSpinEdit.TabIndex = 13
        '
        'EndirimfaizSpinEdit
        '
        Me.EndirimfaizSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "endirimfaiz", True))
        Me.EndirimfaizSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EndirimfaizSpinEdit.Location = New System.Drawing.Point(92, 26)
        Me.EndirimfaizSpinEdit.Name = "EndirimfaizSpinEdit"
        Me.EndirimfaizSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndirimfaizSpinEdit.Properties.DisplayFormat.FormatString = "n"
        Me.EndirimfaizSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EndirimfaizSpinEdit.Properties.EditFormat.FormatString = "c2"
        Me.EndirimfaizSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EndirimfaizSpinEdit.Size = New System.Drawing.Size(82, 20)
        Me.EndirimfaizSpinEdit.TabIndex = 3
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(273, 11)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(114, 21)
        Me.LabelControl12.TabIndex = 13
        Me.LabelControl12.Text = "Satış Qiyməti 1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(288, 15)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(59, 35)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "K"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit2.Enabled = False
        Me.SpinEdit2.Location = New System.Drawing.Point(210, 15)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.DisplayFormat.FormatString = "n2"
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.MaskSettings.Set("mask", "n2")
        Me.SpinEdit2.Properties.NullValuePrompt = "0"
        Me.SpinEdit2.Size = New System.Drawing.Size(74, 30)
        Me.SpinEdit2.TabIndex = 11
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(891, 18)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(123, 23)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "LabelControl11"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(444, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(113, 23)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "LabelControl3"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(429, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(285, 21)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Məhsulların müştəridən geri alınması"
        '
        'BarStaticItem6
        '
        Me.BarStaticItem6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarStaticItem6.AutoSize = True
        Me.BarStaticItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarStaticItem6.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem6.ForeColor = System.Drawing.Color.Gray
        Me.BarStaticItem6.Location = New System.Drawing.Point(884, 17)
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.Size = New System.Drawing.Size(63, 23)
        Me.BarStaticItem6.TabIndex = 0
        Me.BarStaticItem6.Text = "Label1"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarStaticItem2.AutoSize = True
        Me.BarStaticItem2.BackColor = System.Drawing.Color.Transparent
        Me.BarStaticItem2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BarStaticItem2.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem2.ForeColor = System.Drawing.Color.Gray
        Me.BarStaticItem2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BarStaticItem2.LiveSetting = System.Windows.Forms.Automation.AutomationLiveSetting.Assertive
        Me.BarStaticItem2.Location = New System.Drawing.Point(799, 18)
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.Size = New System.Drawing.Size(63, 23)
        Me.BarStaticItem2.TabIndex = 0
        Me.BarStaticItem2.Text = "Label1"
        Me.BarStaticItem2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(15, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(163, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Pərakəndə Müştəri"
        '
        'imtinaButton
        '
        Me.imtinaButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imtinaButton.Animated = True
        Me.imtinaButton.BackColor = System.Drawing.Color.Transparent
        Me.imtinaButton.BorderRadius = 10
        Me.imtinaButton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.imtinaButton.CheckedState.Parent = Me.imtinaButton
        Me.imtinaButton.CustomImages.Parent = Me.imtinaButton
        Me.imtinaButton.FillColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.imtinaButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imtinaButton.ForeColor = System.Drawing.Color.White
        Me.imtinaButton.HoverState.Parent = Me.imtinaButton
        Me.imtinaButton.Location = New System.Drawing.Point(979, 174)
        Me.imtinaButton.Name = "imtinaButton"
        Me.imtinaButton.ShadowDecoration.BorderRadius = 3
        Me.imtinaButton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.imtinaButton.ShadowDecoration.Depth = 20
        Me.imtinaButton.ShadowDecoration.Enabled = True
        Me.imtinaButton.ShadowDecoration.Parent = Me.imtinaButton
        Me.imtinaButton.Size = New System.Drawing.Size(101, 50)
        Me.imtinaButton.TabIndex = 65
        Me.imtinaButton.Text = "İmtina"
        '
        'ferqliButton
        '
        Me.ferqliButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ferqliButton.Animated = True
        Me.ferqliButton.BackColor = System.Drawing.Color.Transparent
        Me.ferqliButton.BorderRadius = 10
        Me.ferqliButton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.ferqliButton.CheckedState.Parent = Me.ferqliButton
        Me.ferqliButton.CustomImages.Parent = Me.ferqliButton
        Me.ferqliButton.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.ferqliButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ferqliButton.ForeColor = System.Drawing.Color.White
        Me.ferqliButton.HoverState.Parent = Me.ferqliButton
        Me.ferqliButton.Location = New System.Drawing.Point(979, 119)
        Me.ferqliButton.Name = "ferqliButton"
        Me.ferqliButton.ShadowDecoration.BorderRadius = 3
        Me.ferqliButton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.ferqliButton.ShadowDecoration.Depth = 20
        Me.ferqliButton.ShadowDecoration.Enabled = True
        Me.ferqliButton.ShadowDecoration.Parent = Me.ferqliButton
        Me.ferqliButton.Size = New System.Drawing.Size(101, 50)
        Me.ferqliButton.TabIndex = 64
        Me.ferqliButton.Text = "Fərqli"
        '
        'bankbutoon
        '
        Me.bankbutoon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bankbutoon.Animated = True
        Me.bankbutoon.BackColor = System.Drawing.Color.Transparent
        Me.bankbutoon.BorderRadius = 10
        Me.bankbutoon.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.bankbutoon.CheckedState.Parent = Me.bankbutoon
        Me.bankbutoon.CustomImages.Parent = Me.bankbutoon
        Me.bankbutoon.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bankbutoon.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bankbutoon.ForeColor = System.Drawing.Color.White
        Me.bankbutoon.HoverState.Parent = Me.bankbutoon
        Me.bankbutoon.Location = New System.Drawing.Point(978, 63)
        Me.bankbutoon.Name = "bankbutoon"
        Me.bankbutoon.ShadowDecoration.BorderRadius = 3
        Me.bankbutoon.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.bankbutoon.ShadowDecoration.Depth = 20
        Me.bankbutoon.ShadowDecoration.Enabled = True
        Me.bankbutoon.ShadowDecoration.Parent = Me.bankbutoon
        Me.bankbutoon.Size = New System.Drawing.Size(101, 50)
        Me.bankbutoon.TabIndex = 63
        Me.bankbutoon.Text = "Bank"
        '
        'nagdbutton
        '
        Me.nagdbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nagdbutton.Animated = True
        Me.nagdbutton.BackColor = System.Drawing.Color.Transparent
        Me.nagdbutton.BorderRadius = 10
        Me.nagdbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.nagdbutton.CheckedState.Parent = Me.nagdbutton
        Me.nagdbutton.CustomImages.Parent = Me.nagdbutton
        Me.nagdbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nagdbutton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nagdbutton.ForeColor = System.Drawing.Color.White
        Me.nagdbutton.HoverState.Parent = Me.nagdbutton
        Me.nagdbutton.Location = New System.Drawing.Point(978, 9)
        Me.nagdbutton.Name = "nagdbutton"
        Me.nagdbutton.ShadowDecoration.BorderRadius = 3
        Me.nagdbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.nagdbutton.ShadowDecoration.Depth = 20
        Me.nagdbutton.ShadowDecoration.Enabled = True
        Me.nagdbutton.ShadowDecoration.Parent = Me.nagdbutton
        Me.nagdbutton.Size = New System.Drawing.Size(101, 50)
        Me.nagdbutton.TabIndex = 14
        Me.nagdbutton.Text = "Nağd"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.bonusbuton, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.celdmenubutton, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.emekdasbutton, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.partnyorbutton, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.tarixcebutton, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.qiymetgorbutton, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.mendirimbutton, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.sendirimbutton, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.qaytarbutton, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.sebetbutton, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.gozlebutton, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.mehsulbutton, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(414, 214)
        Me.TableLayoutPanel4.TabIndex = 61
        '
        'bonusbuton
        '
        Me.bonusbuton.Animated = True
        Me.bonusbuton.BackColor = System.Drawing.Color.Transparent
        Me.bonusbuton.BorderRadius = 10
        Me.bonusbuton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.bonusbuton.CheckedState.Parent = Me.bonusbuton
        Me.bonusbuton.CustomImages.Parent = Me.bonusbuton
        Me.bonusbuton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bonusbuton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bonusbuton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bonusbuton.ForeColor = System.Drawing.Color.White
        Me.bonusbuton.HoverState.Parent = Me.bonusbuton
        Me.bonusbuton.Location = New System.Drawing.Point(209, 145)
        Me.bonusbuton.Name = "bonusbuton"
        Me.bonusbuton.ShadowDecoration.BorderRadius = 10
        Me.bonusbuton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.bonusbuton.ShadowDecoration.Depth = 20
        Me.bonusbuton.ShadowDecoration.Enabled = True
        Me.bonusbuton.ShadowDecoration.Parent = Me.bonusbuton
        Me.bonusbuton.Size = New System.Drawing.Size(97, 66)
        Me.bonusbuton.TabIndex = 15
        Me.bonusbuton.Text = "Bonus"
        '
        'celdmenubutton
        '
        Me.celdmenubutton.Animated = True
        Me.celdmenubutton.BackColor = System.Drawing.Color.Transparent
        Me.celdmenubutton.BorderRadius = 10
        Me.celdmenubutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.celdmenubutton.CheckedState.Parent = Me.celdmenubutton
        Me.celdmenubutton.CustomImages.Parent = Me.celdmenubutton
        Me.celdmenubutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.celdmenubutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.celdmenubutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celdmenubutton.ForeColor = System.Drawing.Color.White
        Me.celdmenubutton.HoverState.Parent = Me.celdmenubutton
        Me.celdmenubutton.Location = New System.Drawing.Point(312, 145)
        Me.celdmenubutton.Name = "celdmenubutton"
        Me.celdmenubutton.ShadowDecoration.BorderRadius = 10
        Me.celdmenubutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.celdmenubutton.ShadowDecoration.Depth = 20
        Me.celdmenubutton.ShadowDecoration.Enabled = True
        Me.celdmenubutton.ShadowDecoration.Parent = Me.celdmenubutton
        Me.celdmenubutton.Size = New System.Drawing.Size(99, 66)
        Me.celdmenubutton.TabIndex = 60
        Me.celdmenubutton.Text = "Cəld Menü"
        '
        'emekdasbutton
        '
        Me.emekdasbutton.Animated = True
        Me.emekdasbutton.BackColor = System.Drawing.Color.Transparent
        Me.emekdasbutton.BorderRadius = 10
        Me.emekdasbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.emekdasbutton.CheckedState.Parent = Me.emekdasbutton
        Me.emekdasbutton.CustomImages.Parent = Me.emekdasbutton
        Me.emekdasbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.emekdasbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.emekdasbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emekdasbutton.ForeColor = System.Drawing.Color.White
        Me.emekdasbutton.HoverState.Parent = Me.emekdasbutton
        Me.emekdasbutton.Location = New System.Drawing.Point(106, 145)
        Me.emekdasbutton.Name = "emekdasbutton"
        Me.emekdasbutton.ShadowDecoration.BorderRadius = 10
        Me.emekdasbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.emekdasbutton.ShadowDecoration.Depth = 20
        Me.emekdasbutton.ShadowDecoration.Enabled = True
        Me.emekdasbutton.ShadowDecoration.Parent = Me.emekdasbutton
        Me.emekdasbutton.Size = New System.Drawing.Size(97, 66)
        Me.emekdasbutton.TabIndex = 60
        Me.emekdasbutton.Text = "Satıcılar"
        '
        'partnyorbutton
        '
        Me.partnyorbutton.Animated = True
        Me.partnyorbutton.BackColor = System.Drawing.Color.Transparent
        Me.partnyorbutton.BorderRadius = 10
        Me.partnyorbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.partnyorbutton.CheckedState.Parent = Me.partnyorbutton
        Me.partnyorbutton.CustomImages.Parent = Me.partnyorbutton
        Me.partnyorbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.partnyorbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.partnyorbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partnyorbutton.ForeColor = System.Drawing.Color.White
        Me.partnyorbutton.HoverState.Parent = Me.partnyorbutton
        Me.partnyorbutton.Location = New System.Drawing.Point(3, 145)
        Me.partnyorbutton.Name = "partnyorbutton"
        Me.partnyorbutton.ShadowDecoration.BorderRadius = 10
        Me.partnyorbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.partnyorbutton.ShadowDecoration.Depth = 20
        Me.partnyorbutton.ShadowDecoration.Enabled = True
        Me.partnyorbutton.ShadowDecoration.Parent = Me.partnyorbutton
        Me.partnyorbutton.Size = New System.Drawing.Size(97, 66)
        Me.partnyorbutton.TabIndex = 60
        Me.partnyorbutton.Text = "Partnyor"
        '
        'tarixcebutton
        '
        Me.tarixcebutton.Animated = True
        Me.tarixcebutton.BackColor = System.Drawing.Color.Transparent
        Me.tarixcebutton.BorderRadius = 10
        Me.tarixcebutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.tarixcebutton.CheckedState.Parent = Me.tarixcebutton
        Me.tarixcebutton.CustomImages.Parent = Me.tarixcebutton
        Me.tarixcebutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tarixcebutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tarixcebutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tarixcebutton.ForeColor = System.Drawing.Color.White
        Me.tarixcebutton.HoverState.Parent = Me.tarixcebutton
        Me.tarixcebutton.Location = New System.Drawing.Point(312, 74)
        Me.tarixcebutton.Name = "tarixcebutton"
        Me.tarixcebutton.ShadowDecoration.BorderRadius = 10
        Me.tarixcebutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.tarixcebutton.ShadowDecoration.Depth = 20
        Me.tarixcebutton.ShadowDecoration.Enabled = True
        Me.tarixcebutton.ShadowDecoration.Parent = Me.tarixcebutton
        Me.tarixcebutton.Size = New System.Drawing.Size(99, 65)
        Me.tarixcebutton.TabIndex = 60
        Me.tarixcebutton.Text = "Tarixcə"
        '
        'qiymetgorbutton
        '
        Me.qiymetgorbutton.Animated = True
        Me.qiymetgorbutton.BackColor = System.Drawing.Color.Transparent
        Me.qiymetgorbutton.BorderRadius = 10
        Me.qiymetgorbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.qiymetgorbutton.CheckedState.Parent = Me.qiymetgorbutton
        Me.qiymetgorbutton.CustomImages.Parent = Me.qiymetgorbutton
        Me.qiymetgorbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.qiymetgorbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qiymetgorbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qiymetgorbutton.ForeColor = System.Drawing.Color.White
        Me.qiymetgorbutton.HoverState.Parent = Me.qiymetgorbutton
        Me.qiymetgorbutton.Location = New System.Drawing.Point(209, 74)
        Me.qiymetgorbutton.Name = "qiymetgorbutton"
        Me.qiymetgorbutton.ShadowDecoration.BorderRadius = 10
        Me.qiymetgorbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.qiymetgorbutton.ShadowDecoration.Depth = 20
        Me.qiymetgorbutton.ShadowDecoration.Enabled = True
        Me.qiymetgorbutton.ShadowDecoration.Parent = Me.qiymetgorbutton
        Me.qiymetgorbutton.Size = New System.Drawing.Size(97, 65)
        Me.qiymetgorbutton.TabIndex = 64
        Me.qiymetgorbutton.Text = "Qiymət"
        '
        'mendirimbutton
        '
        Me.mendirimbutton.Animated = True
        Me.mendirimbutton.BackColor = System.Drawing.Color.Transparent
        Me.mendirimbutton.BorderRadius = 10
        Me.mendirimbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.mendirimbutton.CheckedState.Parent = Me.mendirimbutton
        Me.mendirimbutton.CustomImages.Parent = Me.mendirimbutton
        Me.mendirimbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mendirimbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mendirimbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mendirimbutton.ForeColor = System.Drawing.Color.White
        Me.mendirimbutton.HoverState.Parent = Me.mendirimbutton
        Me.mendirimbutton.Location = New System.Drawing.Point(106, 74)
        Me.mendirimbutton.Name = "mendirimbutton"
        Me.mendirimbutton.ShadowDecoration.BorderRadius = 10
        Me.mendirimbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.mendirimbutton.ShadowDecoration.Depth = 20
        Me.mendirimbutton.ShadowDecoration.Enabled = True
        Me.mendirimbutton.ShadowDecoration.Parent = Me.mendirimbutton
        Me.mendirimbutton.Size = New System.Drawing.Size(97, 65)
        Me.mendirimbutton.TabIndex = 60
        Me.mendirimbutton.Text = "M/Endirim"
        '
        'sendirimbutton
        '
        Me.sendirimbutton.Animated = True
        Me.sendirimbutton.BackColor = System.Drawing.Color.Transparent
        Me.sendirimbutton.BorderRadius = 10
        Me.sendirimbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.sendirimbutton.CheckedState.Parent = Me.sendirimbutton
        Me.sendirimbutton.CustomImages.Parent = Me.sendirimbutton
        Me.sendirimbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sendirimbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sendirimbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sendirimbutton.ForeColor = System.Drawing.Color.White
        Me.sendirimbutton.HoverState.Parent = Me.sendirimbutton
        Me.sendirimbutton.Location = New System.Drawing.Point(3, 74)
        Me.sendirimbutton.Name = "sendirimbutton"
        Me.sendirimbutton.ShadowDecoration.BorderRadius = 10
        Me.sendirimbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.sendirimbutton.ShadowDecoration.Depth = 20
        Me.sendirimbutton.ShadowDecoration.Enabled = True
        Me.sendirimbutton.ShadowDecoration.Parent = Me.sendirimbutton
        Me.sendirimbutton.Size = New System.Drawing.Size(97, 65)
        Me.sendirimbutton.TabIndex = 60
        Me.sendirimbutton.Text = "S/Endirim"
        '
        'qaytarbutton
        '
        Me.qaytarbutton.Animated = True
        Me.qaytarbutton.BackColor = System.Drawing.Color.Transparent
        Me.qaytarbutton.BorderRadius = 10
        Me.qaytarbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.qaytarbutton.CheckedState.Parent = Me.qaytarbutton
        Me.qaytarbutton.CustomImages.Parent = Me.qaytarbutton
        Me.qaytarbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.qaytarbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qaytarbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qaytarbutton.ForeColor = System.Drawing.Color.White
        Me.qaytarbutton.HoverState.Parent = Me.qaytarbutton
        Me.qaytarbutton.Location = New System.Drawing.Point(312, 3)
        Me.qaytarbutton.Name = "qaytarbutton"
        Me.qaytarbutton.ShadowDecoration.BorderRadius = 10
        Me.qaytarbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.qaytarbutton.ShadowDecoration.Depth = 20
        Me.qaytarbutton.ShadowDecoration.Enabled = True
        Me.qaytarbutton.ShadowDecoration.Parent = Me.qaytarbutton
        Me.qaytarbutton.Size = New System.Drawing.Size(99, 65)
        Me.qaytarbutton.TabIndex = 60
        Me.qaytarbutton.Text = "Qaytar"
        '
        'sebetbutton
        '
        Me.sebetbutton.Animated = True
        Me.sebetbutton.BackColor = System.Drawing.Color.Transparent
        Me.sebetbutton.BorderRadius = 10
        Me.sebetbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.sebetbutton.CheckedState.Parent = Me.sebetbutton
        Me.sebetbutton.CustomImages.Parent = Me.sebetbutton
        Me.sebetbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sebetbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sebetbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sebetbutton.ForeColor = System.Drawing.Color.White
        Me.sebetbutton.HoverState.Parent = Me.sebetbutton
        Me.sebetbutton.Location = New System.Drawing.Point(209, 3)
        Me.sebetbutton.Name = "sebetbutton"
        Me.sebetbutton.ShadowDecoration.BorderRadius = 10
        Me.sebetbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.sebetbutton.ShadowDecoration.Depth = 20
        Me.sebetbutton.ShadowDecoration.Enabled = True
        Me.sebetbutton.ShadowDecoration.Parent = Me.sebetbutton
        Me.sebetbutton.Size = New System.Drawing.Size(97, 65)
        Me.sebetbutton.TabIndex = 60
        Me.sebetbutton.Text = "Səbət"
        '
        'gozlebutton
        '
        Me.gozlebutton.Animated = True
        Me.gozlebutton.BackColor = System.Drawing.Color.Transparent
        Me.gozlebutton.BorderRadius = 10
        Me.gozlebutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.gozlebutton.CheckedState.Parent = Me.gozlebutton
        Me.gozlebutton.CustomImages.Parent = Me.gozlebutton
        Me.gozlebutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gozlebutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gozlebutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gozlebutton.ForeColor = System.Drawing.Color.White
        Me.gozlebutton.HoverState.Parent = Me.gozlebutton
        Me.gozlebutton.Location = New System.Drawing.Point(106, 3)
        Me.gozlebutton.Name = "gozlebutton"
        Me.gozlebutton.ShadowDecoration.BorderRadius = 10
        Me.gozlebutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.gozlebutton.ShadowDecoration.Depth = 20
        Me.gozlebutton.ShadowDecoration.Enabled = True
        Me.gozlebutton.ShadowDecoration.Parent = Me.gozlebutton
        Me.gozlebutton.Size = New System.Drawing.Size(97, 65)
        Me.gozlebutton.TabIndex = 60
        Me.gozlebutton.Text = "Gözləmə"
    End Sub

End Class
