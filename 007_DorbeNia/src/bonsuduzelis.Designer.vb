<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bonsuduzelis
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AktivLabel As System.Windows.Forms.Label
        Me.KartnoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QeydtariDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AktivCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.FaizSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.AdsoyadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AtaadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DogumtarixDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.KartlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setbonuskart = New DorbeNia.setbonuskart()
        Me.KartlarTableAdapter = New DorbeNia.setbonuskartTableAdapters.KartlarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setbonuskartTableAdapters.TableAdapterManager()
        AktivLabel = New System.Windows.Forms.Label()
        CType(Me.KartnoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtariDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtariDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtaadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DogumtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DogumtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AktivLabel
        '
        AktivLabel.Location = New System.Drawing.Point(6, 98)
        AktivLabel.Name = "AktivLabel"
        AktivLabel.Size = New System.Drawing.Size(358, 20)
        AktivLabel.TabIndex = 5
        AktivLabel.Text = "Aktiv :"
        '
        'KartnoTextEdit
        '
        Me.KartnoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "kartno", True))
        Me.KartnoTextEdit.Location = New System.Drawing.Point(113, 48)
        Me.KartnoTextEdit.Name = "KartnoTextEdit"
        Me.KartnoTextEdit.Size = New System.Drawing.Size(371, 20)
        Me.KartnoTextEdit.StyleController = Me.LayoutControl1
        Me.KartnoTextEdit.TabIndex = 2
        '
        'QeydtariDateEdit
        '
        Me.QeydtariDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "qeydtari", True))
        Me.QeydtariDateEdit.EditValue = Nothing
        Me.QeydtariDateEdit.Location = New System.Drawing.Point(113, 70)
        Me.QeydtariDateEdit.Name = "QeydtariDateEdit"
        Me.QeydtariDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtariDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtariDateEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.QeydtariDateEdit.Size = New System.Drawing.Size(371, 20)
        Me.QeydtariDateEdit.StyleController = Me.LayoutControl1
        Me.QeydtariDateEdit.TabIndex = 4
        '
        'AktivCheckEdit
        '
        Me.AktivCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "aktiv", True))
        Me.AktivCheckEdit.Location = New System.Drawing.Point(433, 368)
        Me.AktivCheckEdit.Name = "AktivCheckEdit"
        Me.AktivCheckEdit.Properties.Caption = ""
        Me.AktivCheckEdit.Size = New System.Drawing.Size(39, 20)
        Me.AktivCheckEdit.TabIndex = 6
        '
        'FaizSpinEdit
        '
        Me.FaizSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "faiz", True))
        Me.FaizSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FaizSpinEdit.Location = New System.Drawing.Point(113, 92)
        Me.FaizSpinEdit.Name = "FaizSpinEdit"
        Me.FaizSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.FaizSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.FaizSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FaizSpinEdit.Size = New System.Drawing.Size(371, 20)
        Me.FaizSpinEdit.StyleController = Me.LayoutControl1
        Me.FaizSpinEdit.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(11, 361)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Saxla"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(92, 361)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Çıxış"
        '
        'AdsoyadTextEdit
        '
        Me.AdsoyadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "adsoyad", True))
        Me.AdsoyadTextEdit.Location = New System.Drawing.Point(113, 183)
        Me.AdsoyadTextEdit.Name = "AdsoyadTextEdit"
        Me.AdsoyadTextEdit.Size = New System.Drawing.Size(371, 20)
        Me.AdsoyadTextEdit.StyleController = Me.LayoutControl1
        Me.AdsoyadTextEdit.TabIndex = 11
        '
        'AtaadTextEdit
        '
        Me.AtaadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "ataad", True))
        Me.AtaadTextEdit.Location = New System.Drawing.Point(113, 205)
        Me.AtaadTextEdit.Name = "AtaadTextEdit"
        Me.AtaadTextEdit.Size = New System.Drawing.Size(371, 20)
        Me.AtaadTextEdit.StyleController = Me.LayoutControl1
        Me.AtaadTextEdit.TabIndex = 13
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(113, 271)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(371, 20)
        Me.QeydlerTextEdit.StyleController = Me.LayoutControl1
        Me.QeydlerTextEdit.TabIndex = 15
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "tel1", True))
        Me.Tel1TextEdit.Location = New System.Drawing.Point(113, 249)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Size = New System.Drawing.Size(371, 20)
        Me.Tel1TextEdit.StyleController = Me.LayoutControl1
        Me.Tel1TextEdit.TabIndex = 17
        '
        'DogumtarixDateEdit
        '
        Me.DogumtarixDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "dogumtarix", True))
        Me.DogumtarixDateEdit.EditValue = Nothing
        Me.DogumtarixDateEdit.Location = New System.Drawing.Point(113, 227)
        Me.DogumtarixDateEdit.Name = "DogumtarixDateEdit"
        Me.DogumtarixDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DogumtarixDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DogumtarixDateEdit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        Me.DogumtarixDateEdit.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DogumtarixDateEdit.Size = New System.Drawing.Size(371, 20)
        Me.DogumtarixDateEdit.StyleController = Me.LayoutControl1
        Me.DogumtarixDateEdit.TabIndex = 19
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.QeydlerTextEdit)
        Me.LayoutControl1.Controls.Add(Me.Tel1TextEdit)
        Me.LayoutControl1.Controls.Add(Me.DogumtarixDateEdit)
        Me.LayoutControl1.Controls.Add(Me.KartnoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.QeydtariDateEdit)
        Me.LayoutControl1.Controls.Add(Me.FaizSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.AdsoyadTextEdit)
        Me.LayoutControl1.Controls.Add(Me.AtaadTextEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(496, 313)
        Me.LayoutControl1.TabIndex = 20
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup1, Me.LayoutControlGroup2, Me.EmptySpaceItem2, Me.EmptySpaceItem4})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(496, 313)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.KartnoTextEdit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 17)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem1.Text = "Kart Barkodu"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(97, 14)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(474, 22)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.QeydtariDateEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 39)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem3.Text = "Kart Qeyd Tarixi"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.FaizSpinEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 61)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem5.Text = "Kart Bonus Faizi"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.AdsoyadTextEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem2.Text = "Ad Soyad"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.AtaadTextEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem6.Text = "Ata Adı"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.DogumtarixDateEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem8.Text = "Doğum Tarixi"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.Tel1TextEdit
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 88)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem10.Text = "Əlaqə Nö"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.QeydlerTextEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 110)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(474, 22)
        Me.LayoutControlItem12.Text = "Əlavə Qeydlər"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(97, 14)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(486, 163)
        Me.LayoutControlGroup1.Text = "Müştəri Qeydləri"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup2.AppearanceGroup.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseForeColor = True
        Me.LayoutControlGroup2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem3, Me.LayoutControlItem1, Me.EmptySpaceItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(486, 114)
        Me.LayoutControlGroup2.Text = "Kart Qeydləri"
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 114)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(486, 16)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(370, 371)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Aktiv Kart"
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(474, 17)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 293)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(486, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'KartlarBindingSource
        '
        Me.KartlarBindingSource.DataMember = "Kartlar"
        Me.KartlarBindingSource.DataSource = Me.Setbonuskart
        '
        'Setbonuskart
        '
        Me.Setbonuskart.DataSetName = "setbonuskart"
        Me.Setbonuskart.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KartlarTableAdapter
        '
        Me.KartlarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KartlarTableAdapter = Me.KartlarTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setbonuskartTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bonsuduzelis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 435)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.AktivCheckEdit)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bonsuduzelis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bonus Kart Düzəliş"
        CType(Me.KartnoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtariDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtariDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtaadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DogumtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DogumtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Setbonuskart As DorbeNia.setbonuskart
    Friend WithEvents KartlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KartlarTableAdapter As DorbeNia.setbonuskartTableAdapters.KartlarTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setbonuskartTableAdapters.TableAdapterManager
    Friend WithEvents KartnoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QeydtariDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AktivCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FaizSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DogumtarixDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AdsoyadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AtaadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
