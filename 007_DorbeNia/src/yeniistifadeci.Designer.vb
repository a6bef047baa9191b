<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yeniistifadeci
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container()
        Dim IstifadeciLabel As System.Windows.Forms.Label
        Dim ParolLabel As System.Windows.Forms.Label
        Dim AdsoyadLabel As System.Windows.Forms.Label
        Dim QeydtarixLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim aalabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IstifadeciTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IstifadecilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.ParolTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AdsoyadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QeydtarixDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.AmbarlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setambar = New DorbeNia.setambar()
        Me.KassalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setkassa = New DorbeNia.setkassa()
        Me.AmbarlarTableAdapter = New DorbeNia.setambarTableAdapters.ambarlarTableAdapter()
        Me.KassalarTableAdapter = New DorbeNia.setkassaTableAdapters.kassalarTableAdapter()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.AktivCheckEdit = New DevExpress.XtraEditors.ToggleSwitch()
        Me.emailtxt = New DevExpress.XtraEditors.TextEdit()
        Me.IstifadecilerTableAdapter = New DorbeNia.setistifadecilerTableAdapters.istifadecilerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setistifadecilerTableAdapters.TableAdapterManager()
        Me.SelahiyetlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelahiyetlerTableAdapter = New DorbeNia.setistifadecilerTableAdapters.selahiyetlerTableAdapter()
        IstifadeciLabel = New System.Windows.Forms.Label()
        ParolLabel = New System.Windows.Forms.Label()
        AdsoyadLabel = New System.Windows.Forms.Label()
        QeydtarixLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        aalabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.IstifadeciTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParolTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setkassa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.emailtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IstifadeciLabel
        '
        IstifadeciLabel.AutoSize = True
        IstifadeciLabel.Location = New System.Drawing.Point(24, 30)
        IstifadeciLabel.Name = "IstifadeciLabel"
        IstifadeciLabel.Size = New System.Drawing.Size(59, 13)
        IstifadeciLabel.TabIndex = 2
        IstifadeciLabel.Text = "İstifadəçi :"
        '
        'ParolLabel
        '
        ParolLabel.AutoSize = True
        ParolLabel.Location = New System.Drawing.Point(44, 56)
        ParolLabel.Name = "ParolLabel"
        ParolLabel.Size = New System.Drawing.Size(39, 13)
        ParolLabel.TabIndex = 3
        ParolLabel.Text = "Parol :"
        '
        'AdsoyadLabel
        '
        AdsoyadLabel.AutoSize = True
        AdsoyadLabel.Location = New System.Drawing.Point(22, 108)
        AdsoyadLabel.Name = "AdsoyadLabel"
        AdsoyadLabel.Size = New System.Drawing.Size(61, 13)
        AdsoyadLabel.TabIndex = 5
        AdsoyadLabel.Text = "Ad Soyad :"
        '
        'QeydtarixLabel
        '
        QeydtarixLabel.AutoSize = True
        QeydtarixLabel.Location = New System.Drawing.Point(13, 134)
        QeydtarixLabel.Name = "QeydtarixLabel"
        QeydtarixLabel.Size = New System.Drawing.Size(68, 13)
        QeydtarixLabel.TabIndex = 7
        QeydtarixLabel.Text = "Qeyd Tarixi :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(37, 82)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 13)
        Label1.TabIndex = 15
        Label1.Text = "Pinkod :"
        '
        'aalabel
        '
        aalabel.AutoSize = True
        aalabel.Location = New System.Drawing.Point(22, 163)
        aalabel.Name = "aalabel"
        aalabel.Size = New System.Drawing.Size(76, 13)
        aalabel.TabIndex = 17
        aalabel.Text = "Admin Email :"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 286)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(461, 53)
        Me.Panel1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(284, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Çıxış"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(93, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Səlahəiyyət"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Saxla"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'IstifadeciTextEdit
        '
        Me.IstifadeciTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "istifadeci", True))
        Me.IstifadeciTextEdit.Location = New System.Drawing.Point(108, 27)
        Me.IstifadeciTextEdit.Name = "IstifadeciTextEdit"
        Me.IstifadeciTextEdit.Size = New System.Drawing.Size(247, 20)
        Me.IstifadeciTextEdit.TabIndex = 3
        '
        'IstifadecilerBindingSource
        '
        Me.IstifadecilerBindingSource.DataMember = "istifadeciler"
        Me.IstifadecilerBindingSource.DataSource = Me.Setistifadeciler
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ParolTextEdit
        '
        Me.ParolTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "parol", True))
        Me.ParolTextEdit.Location = New System.Drawing.Point(108, 53)
        Me.ParolTextEdit.Name = "ParolTextEdit"
        Me.ParolTextEdit.Properties.UseSystemPasswordChar = True
        Me.ParolTextEdit.Size = New System.Drawing.Size(247, 20)
        Me.ParolTextEdit.TabIndex = 4
        '
        'AdsoyadTextEdit
        '
        Me.AdsoyadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "adsoyad", True))
        Me.AdsoyadTextEdit.Location = New System.Drawing.Point(108, 105)
        Me.AdsoyadTextEdit.Name = "AdsoyadTextEdit"
        Me.AdsoyadTextEdit.Size = New System.Drawing.Size(247, 20)
        Me.AdsoyadTextEdit.TabIndex = 6
        '
        'QeydtarixDateEdit
        '
        Me.QeydtarixDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "qeydtarix", True))
        Me.QeydtarixDateEdit.EditValue = Nothing
        Me.QeydtarixDateEdit.Location = New System.Drawing.Point(108, 131)
        Me.QeydtarixDateEdit.Name = "QeydtarixDateEdit"
        Me.QeydtarixDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Size = New System.Drawing.Size(247, 20)
        Me.QeydtarixDateEdit.TabIndex = 8
        '
        'AmbarlarBindingSource
        '
        Me.AmbarlarBindingSource.DataMember = "ambarlar"
        Me.AmbarlarBindingSource.DataSource = Me.Setambar
        '
        'Setambar
        '
        Me.Setambar.DataSetName = "setambar"
        Me.Setambar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KassalarBindingSource
        '
        Me.KassalarBindingSource.DataMember = "kassalar"
        Me.KassalarBindingSource.DataSource = Me.Setkassa
        '
        'Setkassa
        '
        Me.Setkassa.DataSetName = "setkassa"
        Me.Setkassa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'KassalarTableAdapter
        '
        Me.KassalarTableAdapter.ClearBeforeFill = True
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "pinkod", True))
        Me.TextEdit1.Location = New System.Drawing.Point(108, 79)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(247, 20)
        Me.TextEdit1.TabIndex = 14
        '
        'AktivCheckEdit
        '
        Me.AktivCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "aktiv", True))
        Me.AktivCheckEdit.Location = New System.Drawing.Point(16, 194)
        Me.AktivCheckEdit.Name = "AktivCheckEdit"
        Me.AktivCheckEdit.Properties.LookAndFeel.SkinName = "The Bezier"
        Me.AktivCheckEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AktivCheckEdit.Properties.OffText = "Passiv"
        Me.AktivCheckEdit.Properties.OnText = "Aktiv"
        Me.AktivCheckEdit.Size = New System.Drawing.Size(99, 21)
        Me.AktivCheckEdit.TabIndex = 10
        '
        'emailtxt
        '
        Me.emailtxt.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.IstifadecilerBindingSource, "adminemail", True))
        Me.emailtxt.Location = New System.Drawing.Point(108, 157)
        Me.emailtxt.Name = "emailtxt"
        Me.emailtxt.Size = New System.Drawing.Size(247, 20)
        Me.emailtxt.TabIndex = 16
        '
        'IstifadecilerTableAdapter
        '
        Me.IstifadecilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.istifadecilerTableAdapter = Me.IstifadecilerTableAdapter
        Me.TableAdapterManager.lsTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SelahiyetyukleTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.sirketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setistifadecilerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelahiyetlerBindingSource
        '
        Me.SelahiyetlerBindingSource.DataMember = "selahiyetler"
        Me.SelahiyetlerBindingSource.DataSource = Me.Setistifadeciler
        '
        'SelahiyetlerTableAdapter
        '
        Me.SelahiyetlerTableAdapter.ClearBeforeFill = True
        '
        'yeniistifadeci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 339)
        Me.Controls.Add(aalabel)
        Me.Controls.Add(Me.emailtxt)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(QeydtarixLabel)
        Me.Controls.Add(Me.QeydtarixDateEdit)
        Me.Controls.Add(AdsoyadLabel)
        Me.Controls.Add(Me.AdsoyadTextEdit)
        Me.Controls.Add(ParolLabel)
        Me.Controls.Add(Me.ParolTextEdit)
        Me.Controls.Add(IstifadeciLabel)
        Me.Controls.Add(Me.IstifadeciTextEdit)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AktivCheckEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yeniistifadeci"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Istifadəçi"
        Me.Panel1.ResumeLayout(False)
        CType(Me.IstifadeciTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParolTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setkassa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emailtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Setistifadeciler As setistifadeciler
    Friend WithEvents IstifadecilerBindingSource As BindingSource
    Friend WithEvents IstifadecilerTableAdapter As setistifadecilerTableAdapters.istifadecilerTableAdapter
    Friend WithEvents TableAdapterManager As setistifadecilerTableAdapters.TableAdapterManager
    Friend WithEvents IstifadeciTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParolTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AdsoyadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QeydtarixDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents Setambar As setambar
    Friend WithEvents AmbarlarBindingSource As BindingSource
    Friend WithEvents AmbarlarTableAdapter As setambarTableAdapters.ambarlarTableAdapter
    Friend WithEvents Setkassa As setkassa
    Friend WithEvents KassalarBindingSource As BindingSource
    Friend WithEvents KassalarTableAdapter As setkassaTableAdapters.kassalarTableAdapter
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AktivCheckEdit As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SelahiyetlerBindingSource As BindingSource
    Friend WithEvents SelahiyetlerTableAdapter As setistifadecilerTableAdapters.selahiyetlerTableAdapter
    Friend WithEvents emailtxt As DevExpress.XtraEditors.TextEdit
End Class
