Partial Class perakendesatis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendesatis))
        Me.mehsulbutton.Animated = True
        Me.mehsulbutton.BackColor = System.Drawing.Color.Transparent
        Me.mehsulbutton.BorderRadius = 10
        Me.mehsulbutton.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.mehsulbutton.CheckedState.Parent = Me.mehsulbutton
        Me.mehsulbutton.CustomImages.Parent = Me.mehsulbutton
        Me.mehsulbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mehsulbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mehsulbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mehsulbutton.ForeColor = System.Drawing.Color.White
        Me.mehsulbutton.HoverState.Parent = Me.mehsulbutton
        Me.mehsulbutton.Location = New System.Drawing.Point(3, 3)
        Me.mehsulbutton.Name = "mehsulbutton"
        Me.mehsulbutton.ShadowDecoration.BorderRadius = 10
        Me.mehsulbutton.ShadowDecoration.Color = System.Drawing.Color.DarkGray
        Me.mehsulbutton.ShadowDecoration.Depth = 20
        Me.mehsulbutton.ShadowDecoration.Enabled = True
        Me.mehsulbutton.ShadowDecoration.Parent = Me.mehsulbutton
        Me.mehsulbutton.Size = New System.Drawing.Size(97, 65)
        Me.mehsulbutton.TabIndex = 60
        Me.mehsulbutton.Text = "Məhsul [F2]"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.89209!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.10791!))
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl7, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl4, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl8, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl6, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl5, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl10, 0, 3)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(693, 10)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.29545!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.15909!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.59091!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.95454!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(279, 214)
        Me.TableLayoutPanel3.TabIndex = 59
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(101, 100)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(174, 39)
        Me.LabelControl7.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl9.Location = New System.Drawing.Point(4, 100)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 39)
        Me.LabelControl9.TabIndex = 60
        Me.LabelControl9.Text = "Ədv"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(101, 53)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(174, 40)
        Me.LabelControl4.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(4, 53)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 40)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "Endirim"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(101, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(174, 42)
        Me.LabelControl2.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 42)
        Me.LabelControl6.TabIndex = 60
        Me.LabelControl6.Text = "Məbləğ"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(101, 146)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(174, 64)
        Me.LabelControl5.TabIndex = 57
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(4, 146)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(90, 64)
        Me.LabelControl10.TabIndex = 60
        Me.LabelControl10.Text = "Yekun"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(254, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Tel Nö"
        '
        'karttelno
        '
        Me.karttelno.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartbonusqaliqBindingSource, "tel1", True))
        Me.karttelno.Enabled = False
        Me.karttelno.Location = New System.Drawing.Point(308, 6)
        Me.karttelno.Name = "karttelno"
        Me.karttelno.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.karttelno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.karttelno.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.karttelno.Properties.Appearance.Options.UseBackColor = True
        Me.karttelno.Properties.Appearance.Options.UseFont = True
        Me.karttelno.Properties.Appearance.Options.UseForeColor = True
        Me.karttelno.Size = New System.Drawing.Size(149, 24)
        Me.karttelno.TabIndex = 5
        '
        'KartbonusqaliqBindingSource
        '
        Me.KartbonusqaliqBindingSource.DataMember = "Kartbonusqaliq"
        Me.KartbonusqaliqBindingSource.DataSource = Me.Setbonuskartlar
        '
        'Setbonuskartlar
        '
        Me.Setbonuskartlar.DataSetName = "setbonuskartlar"
        Me.Setbonuskartlar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(16, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Ad Soyad"
        '
        'kartadsoyadtext
        '
        Me.kartadsoyadtext.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartbonusqaliqBindingSource, "adsoyad", True))
        Me.kartadsoyadtext.Enabled = False
        Me.kartadsoyadtext.Location = New System.Drawing.Point(100, 6)
        Me.kartadsoyadtext.Name = "kartadsoyadtext"
        Me.kartadsoyadtext.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.kartadsoyadtext.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.kartadsoyadtext.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.kartadsoyadtext.Properties.Appearance.Options.UseBackColor = True
        Me.kartadsoyadtext.Properties.Appearance.Options.UseFont = True
        Me.kartadsoyadtext.Properties.Appearance.Options.UseForeColor = True
        Me.kartadsoyadtext.Size = New System.Drawing.Size(148, 24)
        Me.kartadsoyadtext.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(729, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Bonus Balans"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(473, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Kart Barkod"
        '
        'kartbarkodTextEdit
        '
        Me.kartbarkodTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartbonusqaliqBindingSource, "kartno", True))
        Me.kartbarkodTextEdit.Enabled = False
        Me.kartbarkodTextEdit.Location = New System.Drawing.Point(566, 6)
        Me.kartbarkodTextEdit.Name = "kartbarkodTextEdit"
        Me.kartbarkodTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.kartbarkodTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.kartbarkodTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.kartbarkodTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.kartbarkodTextEdit.Properties.Appearance.Options.UseFont = True
        Me.kartbarkodTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.kartbarkodTextEdit.Size = New System.Drawing.Size(148, 24)
        Me.kartbarkodTextEdit.TabIndex = 0
        '
        'kartbonusTextEdit
        '
        Me.kartbonusTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartbonusqaliqBindingSource, "qaliq", True))
        Me.kartbonusTextEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.kartbonusTextEdit.Enabled = False
        Me.kartbonusTextEdit.Location = New System.Drawing.Point(827, 6)
        Me.kartbonusTextEdit.Name = "kartbonusTextEdit"
        Me.kartbonusTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.kartbonusTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.kartbonusTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.kartbonusTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.kartbonusTextEdit.Properties.Appearance.Options.UseFont = True
        Me.kartbonusTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.kartbonusTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.kartbonusTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kartbonusTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.kartbonusTextEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.kartbonusTextEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.kartbonusTextEdit.Properties.EditFormat.FormatString = "n2"
        Me.kartbonusTextEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.kartbonusTextEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.kartbonusTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.kartbonusTextEdit.Size = New System.Drawing.Size(149, 24)
        Me.kartbonusTextEdit.TabIndex = 0
        '
        'AmbarlarBindingSource
        '
        Me.AmbarlarBindingSource.DataMember = "ambarlar"
        Me.AmbarlarBindingSource.DataSource = Me.Setperakende
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.EmekdasliqTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.PegozlemebasliqTableAdapter = Nothing
        Me.TableAdapterManager.PerakendegozleyenmallarTableAdapter = Nothing
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Nothing
        Me.TableAdapterManager.QebznomreTableAdapter = Nothing
        Me.TableAdapterManager.SaticilarTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PerakendemalhereketTableAdapter
        '
        Me.PerakendemalhereketTableAdapter.ClearBeforeFill = True
        '
        'MehsulaxtarBindingSource
        '
        Me.MehsulaxtarBindingSource.DataMember = "mehsulaxtar"
        Me.MehsulaxtarBindingSource.DataSource = Me.Setperakende
        '
        'MehsulaxtarTableAdapter
        '
        Me.MehsulaxtarTableAdapter.ClearBeforeFill = True
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AyarTableAdapter = Me.AyarTableAdapter
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.kassalarTableAdapter = Nothing
        Me.TableAdapterManager1.sirketTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WeldaRio.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelahiyetlerBindingSource
        '
        Me.SelahiyetlerBindingSource.DataMember = "selahiyetler"
        Me.SelahiyetlerBindingSource.DataSource = Me.Setperakende
        '
        'SelahiyetlerTableAdapter
        '
        Me.SelahiyetlerTableAdapter.ClearBeforeFill = True
        '
        'IstifadecilerBindingSource
        '
        Me.IstifadecilerBindingSource.DataMember = "istifadeciler"
        Me.IstifadecilerBindingSource.DataSource = Me.Setperakende
        '
        'IstifadecilerTableAdapter
        '
        Me.IstifadecilerTableAdapter.ClearBeforeFill = True
        '
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'Timer1
        '
        Me.Timer1.Interval = 600
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'QebznomreTableAdapter
        '
        Me.QebznomreTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.KartlarTableAdapter = Nothing
        Me.TableAdapterManager2.KatbonushereketTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = WeldaRio.setbonuskartTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'QaimelerTableAdapter
        '
        Me.QaimelerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.DemoqaimeTableAdapter = Nothing
        Me.TableAdapterManager3.QaimelerTableAdapter = Me.QaimelerTableAdapter
        Me.TableAdapterManager3.SaleResponseDataTableAdapter = Nothing
        Me.TableAdapterManager3.UpdateOrder = WeldaRio.setsatisqaimeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager4
        '
        Me.TableAdapterManager4.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager4.nbaayarTableAdapter = Me.NbaayarTableAdapter
        Me.TableAdapterManager4.terminalayarTableAdapter = Me.TerminalayarTableAdapter
        Me.TableAdapterManager4.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClosingDelay = 500
        '
        'MehsulolcuTableAdapter
        '
        Me.MehsulolcuTableAdapter.ClearBeforeFill = True
        '
        'KartbonusqaliqTableAdapter
        '
        Me.KartbonusqaliqTableAdapter.ClearBeforeFill = True
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setayar
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MəhsullarF2ToolStripMenuItem, Me.SətirSilməkF3ToolStripMenuItem, Me.İmtinaEtməkF4ToolStripMenuItem, Me.QiymətGörməkF5ToolStripMenuItem, Me.QiymətDəyişdiməkSAGToolStripMenuItem, Me.MiqdarDəyişdirməkSOLToolStripMenuItem, Me.MəhsulEndirimF6ToolStripMenuItem, Me.PartnyorSeçimF7ToolStripMenuItem, Me.QaytarmaF8ToolStripMenuItem, Me.GözlətməF9ToolStripMenuItem, Me.ÜmumiEndirimF10ToolStripMenuItem, Me.SəbətF11ToolStripMenuItem, Me.CəldMenüF12ToolStripMenuItem, Me.BankSatışCTRLENTERToolStripMenuItem, Me.SatıcıSecimiAltCToolStripMenuItem, Me.NağdSatışSPACEToolStripMenuItem, Me.MəbləğHesablamaİNSERTToolStripMenuItem, Me.FotoyaBaxmaqToolStripMenuItem, Me.SatışQiymətləriToolStripMenuItem, Me.KreditSatışToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(260, 484)
        '
        'MəhsullarF2ToolStripMenuItem
        '
        Me.MəhsullarF2ToolStripMenuItem.Name = "MəhsullarF2ToolStripMenuItem"
        Me.MəhsullarF2ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MəhsullarF2ToolStripMenuItem.Text = "Məhsullar  F2"
        '
        'SətirSilməkF3ToolStripMenuItem
        '
        Me.SətirSilməkF3ToolStripMenuItem.Name = "SətirSilməkF3ToolStripMenuItem"
        Me.SətirSilməkF3ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.SətirSilməkF3ToolStripMenuItem.Text = "Sətir Silmək   F3"
        '
        'İmtinaEtməkF4ToolStripMenuItem
        '
        Me.İmtinaEtməkF4ToolStripMenuItem.Name = "İmtinaEtməkF4ToolStripMenuItem"
        Me.İmtinaEtməkF4ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.İmtinaEtməkF4ToolStripMenuItem.Text = "İmtina Etmək  F4"
        '
        'QiymətGörməkF5ToolStripMenuItem
        '
        Me.QiymətGörməkF5ToolStripMenuItem.Name = "QiymətGörməkF5ToolStripMenuItem"
        Me.QiymətGörməkF5ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.QiymətGörməkF5ToolStripMenuItem.Text = "Qiymət Görmək F5"
        '
        'QiymətDəyişdiməkSAGToolStripMenuItem
        '
        Me.QiymətDəyişdiməkSAGToolStripMenuItem.Name = "QiymətDəyişdiməkSAGToolStripMenuItem"
        Me.QiymətDəyişdiməkSAGToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.QiymətDəyişdiməkSAGToolStripMenuItem.Text = "Qiymət Dəyişdimək  SAG"
        '
        'MiqdarDəyişdirməkSOLToolStripMenuItem
        '
        Me.MiqdarDəyişdirməkSOLToolStripMenuItem.Name = "MiqdarDəyişdirməkSOLToolStripMenuItem"
        Me.MiqdarDəyişdirməkSOLToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MiqdarDəyişdirməkSOLToolStripMenuItem.Text = "Miqdar Dəyişdirmək  SOL"
        '
        'MəhsulEndirimF6ToolStripMenuItem
        '
        Me.MəhsulEndirimF6ToolStripMenuItem.Name = "MəhsulEndirimF6ToolStripMenuItem"
        Me.MəhsulEndirimF6ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MəhsulEndirimF6ToolStripMenuItem.Text = "Kredit F6"
        '
        'PartnyorSeçimF7ToolStripMenuItem
        '
        Me.PartnyorSeçimF7ToolStripMenuItem.Name = "PartnyorSeçimF7ToolStripMenuItem"
        Me.PartnyorSeçimF7ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.PartnyorSeçimF7ToolStripMenuItem.Text = "Partnyor Seçim F7"
        '
        'QaytarmaF8ToolStripMenuItem
        '
        Me.QaytarmaF8ToolStripMenuItem.Name = "QaytarmaF8ToolStripMenuItem"
        Me.QaytarmaF8ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.QaytarmaF8ToolStripMenuItem.Text = "Məhsul Qaytarma F8"
        '
        'GözlətməF9ToolStripMenuItem
        '
        Me.GözlətməF9ToolStripMenuItem.Name = "GözlətməF9ToolStripMenuItem"
        Me.GözlətməF9ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.GözlətməF9ToolStripMenuItem.Text = "Müştəri Gözlətmə F9"
        '
        'ÜmumiEndirimF10ToolStripMenuItem
        '
        Me.ÜmumiEndirimF10ToolStripMenuItem.Name = "ÜmumiEndirimF10ToolStripMenuItem"
        Me.ÜmumiEndirimF10ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ÜmumiEndirimF10ToolStripMenuItem.Text = "Ümumi Endirim F10"
        '
        'SəbətF11ToolStripMenuItem
        '
        Me.SəbətF11ToolStripMenuItem.Name = "SəbətF11ToolStripMenuItem"
        Me.SəbətF11ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.SəbətF11ToolStripMenuItem.Text = "Müştəri Səbət F11"
        '
        'CəldMenüF12ToolStripMenuItem
        '
        Me.CəldMenüF12ToolStripMenuItem.Name = "CəldMenüF12ToolStripMenuItem"
        Me.CəldMenüF12ToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.CəldMenüF12ToolStripMenuItem.Text = "Cəld Menü F12"
        '
        'BankSatışCTRLENTERToolStripMenuItem
        '
        Me.BankSatışCTRLENTERToolStripMenuItem.Name = "BankSatışCTRLENTERToolStripMenuItem"
        Me.BankSatışCTRLENTERToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.BankSatışCTRLENTERToolStripMenuItem.Text = "Bank Satış  CTRL-ENTER"
        '
        'SatıcıSecimiAltCToolStripMenuItem
        '
        Me.SatıcıSecimiAltCToolStripMenuItem.Name = "SatıcıSecimiAltCToolStripMenuItem"
        Me.SatıcıSecimiAltCToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.SatıcıSecimiAltCToolStripMenuItem.Text = "Satıcı Secimi  Alt+C"
        '
        'NağdSatışSPACEToolStripMenuItem
        '
        Me.NağdSatışSPACEToolStripMenuItem.Name = "NağdSatışSPACEToolStripMenuItem"
        Me.NağdSatışSPACEToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.NağdSatışSPACEToolStripMenuItem.Text = "Nağd Satış SPACE"
        '
        'MəbləğHesablamaİNSERTToolStripMenuItem
        '
        Me.MəbləğHesablamaİNSERTToolStripMenuItem.Name = "MəbləğHesablamaİNSERTToolStripMenuItem"
        Me.MəbləğHesablamaİNSERTToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.MəbləğHesablamaİNSERTToolStripMenuItem.Text = "Məbləğ Hesablama İNSERT"
        '
        'FotoyaBaxmaqToolStripMenuItem
        '
        Me.FotoyaBaxmaqToolStripMenuItem.Name = "FotoyaBaxmaqToolStripMenuItem"
        Me.FotoyaBaxmaqToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.FotoyaBaxmaqToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.FotoyaBaxmaqToolStripMenuItem.Text = "Fotoya Baxmaq"
        '
        'SatışQiymətləriToolStripMenuItem
        '
        Me.SatışQiymətləriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SatışQiymət1ToolStripMenuItem, Me.SatışQiymət2ToolStripMenuItem})
        Me.SatışQiymətləriToolStripMenuItem.Name = "SatışQiymətləriToolStripMenuItem"
        Me.SatışQiymətləriToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.SatışQiymətləriToolStripMenuItem.Text = "Satış Qiymətləri"
        '
        'SatışQiymət1ToolStripMenuItem
        '
        Me.SatışQiymət1ToolStripMenuItem.Name = "SatışQiymət1ToolStripMenuItem"
        Me.SatışQiymət1ToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.SatışQiymət1ToolStripMenuItem.Text = "Satış Qiymət 1   Ctrl+1"
        '
        'SatışQiymət2ToolStripMenuItem
        '
        Me.SatışQiymət2ToolStripMenuItem.Name = "SatışQiymət2ToolStripMenuItem"
        Me.SatışQiymət2ToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.SatışQiymət2ToolStripMenuItem.Text = "Satış Qiymət 2   Ctrl+2"
        '
        'KreditSatışToolStripMenuItem
        '
        Me.KreditSatışToolStripMenuItem.Name = "KreditSatışToolStripMenuItem"
        Me.KreditSatışToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.KreditSatışToolStripMenuItem.Text = "Kredit Satış"
        '
        'MehsulqaliqBindingSource
        '
        Me.MehsulqaliqBindingSource.DataMember = "mehsulqaliq"
        Me.MehsulqaliqBindingSource.DataSource = Me.Setperakende
        '
        'MehsulqaliqTableAdapter
        '
        Me.MehsulqaliqTableAdapter.ClearBeforeFill = True
        '
        'DemoqaimeTableAdapter
        '
        Me.DemoqaimeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager5
        '
        Me.TableAdapterManager5.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager5.DemoqaimeTableAdapter = Me.DemoqaimeTableAdapter
        Me.TableAdapterManager5.QaimelerTableAdapter = Nothing
        Me.TableAdapterManager5.SaleResponseDataTableAdapter = Nothing
        Me.TableAdapterManager5.UpdateOrder = WeldaRio.setsatisqaimeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DemoqaimeBindingSource
        '
        Me.DemoqaimeBindingSource.DataMember = "Demoqaime"
        Me.DemoqaimeBindingSource.DataSource = Me.Setsatisqaime
        '
        'Timer2
        '
        Me.Timer2.Interval = Interval
        '
        'SaticilarTableAdapter
        '
        Me.SaticilarTableAdapter.ClearBeforeFill = True
        '
        'PerakendecailerBindingSource
        '
        Me.PerakendecailerBindingSource.DataMember = "Perakendecailer"
        Me.PerakendecailerBindingSource.DataSource = Me.Setperakende
        '
        'PerakendecailerTableAdapter
        '
        Me.PerakendecailerTableAdapter.ClearBeforeFill = True
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'Guna2GradientPanel1
        '
        Me.Guna2GradientPanel1.BorderRadius = 7
        Me.Guna2GradientPanel1.Controls.Add(Me.Label3)
        Me.Guna2GradientPanel1.Controls.Add(Me.Label2)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2PictureBox1)
        Me.Guna2GradientPanel1.Controls.Add(Me.Label1)
        Me.Guna2GradientPanel1.Controls.Add(Me.BarStaticItem2)
        Me.Guna2GradientPanel1.Controls.Add(Me.BarStaticItem6)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2ControlBox2)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2ControlBox1)
        Me.Guna2GradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2GradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2GradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2GradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2GradientPanel1.Name = "Guna2GradientPanel1"
        Me.Guna2GradientPanel1.ShadowDecoration.Parent = Me.Guna2GradientPanel1
        Me.Guna2GradientPanel1.Size = New System.Drawing.Size(1092, 50)
        Me.Guna2GradientPanel1.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label3.Location = New System.Drawing.Point(298, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(326, 28)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "tarix"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.Appearance.Options.UseTextOptions = True
        Me.Label2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label2.Location = New System.Drawing.Point(181, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 33)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "saat"
        '
        'Guna2PictureBox1
        '
        Me.Guna2PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2PictureBox1.BorderRadius = 5
        Me.Guna2PictureBox1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2PictureBox1.Image = CType(resources.GetObject("Guna2PictureBox1.Image"), System.Drawing.Image)
        Me.Guna2PictureBox1.Location = New System.Drawing.Point(766, 17)
        Me.Guna2PictureBox1.Name = "Guna2PictureBox1"
        Me.Guna2PictureBox1.ShadowDecoration.Parent = Me.Guna2PictureBox1
        Me.Guna2PictureBox1.Size = New System.Drawing.Size(28, 24)
        Me.Guna2PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2PictureBox1.TabIndex = 11
        Me.Guna2PictureBox1.TabStop = False
        Me.Guna2PictureBox1.WaitOnLoad = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 32)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "SelviRo"
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ControlBox2.HoverState.Parent = Me.Guna2ControlBox2
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.Black
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(998, 3)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.PressedDepth = 50
        Me.Guna2ControlBox2.ShadowDecoration.Parent = Me.Guna2ControlBox2
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(45, 29)
        Me.Guna2ControlBox2.TabIndex = 9
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2ControlBox1.HoverState.Parent = Me.Guna2ControlBox1
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.Black
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(1044, 3)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.PressedDepth = 50
        Me.Guna2ControlBox1.ShadowDecoration.Parent = Me.Guna2ControlBox1
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(45, 29)
        Me.Guna2ControlBox1.TabIndex = 8
        '
        'Guna2GradientPanel2
        '
        Me.Guna2GradientPanel2.BackColor = System.Drawing.Color.White
        Me.Guna2GradientPanel2.BorderRadius = 7
        Me.Guna2GradientPanel2.Controls.Add(Me.SimpleButton2)
        Me.Guna2GradientPanel2.Controls.Add(Me.TextEdit1)
        Me.Guna2GradientPanel2.Controls.Add(Me.LabelControl11)
        Me.Guna2GradientPanel2.Controls.Add(Me.SimpleButton1)
        Me.Guna2GradientPanel2.Controls.Add(Me.LabelControl3)
        Me.Guna2GradientPanel2.Controls.Add(Me.SpinEdit2)
        Me.Guna2GradientPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2GradientPanel2.Location = New System.Drawing.Point(0, 129)
        Me.Guna2GradientPanel2.Name = "Guna2GradientPanel2"
        Me.Guna2GradientPanel2.ShadowDecoration.Parent = Me.Guna2GradientPanel2
        Me.Guna2GradientPanel2.Size = New System.Drawing.Size(1092, 61)
        Me.Guna2GradientPanel2.TabIndex = 26
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(354, 18)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(70, 29)
        Me.SimpleButton2.TabIndex = 16
        Me.SimpleButton2.Text = "Sütunlar"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(19, 16)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.BeepOnError = True
        Me.TextEdit1.Size = New System.Drawing.Size(183, 30)
        Me.TextEdit1.TabIndex = 15
        '
        'Guna2GradientPanel3
        '
        Me.Guna2GradientPanel3.BackColor = System.Drawing.Color.White
        Me.Guna2GradientPanel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2GradientPanel3.BorderRadius = 7
        Me.Guna2GradientPanel3.BorderThickness = 1
        Me.Guna2GradientPanel3.Controls.Add(Me.Label6)
        Me.Guna2GradientPanel3.Controls.Add(Me.LabelControl12)
        Me.Guna2GradientPanel3.Controls.Add(Me.LabelControl1)
        Me.Guna2GradientPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2GradientPanel3.Location = New System.Drawing.Point(0, 89)
        Me.Guna2GradientPanel3.Name = "Guna2GradientPanel3"
    End Sub

End Class
