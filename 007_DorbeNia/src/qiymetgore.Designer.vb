<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qiymetgore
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mehsuladTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.barkodTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qaliqmiqdarTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.alisqiymetTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.satisqiymetTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.MehsulsiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setqiymetgore = New DorbeNia.setqiymetgore()
        Me.MehsulsiyahiTableAdapter = New DorbeNia.setqiymetgoreTableAdapters.MehsulsiyahiTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setqiymetgoreTableAdapters.TableAdapterManager()
        Me.Setayar = New DorbeNia.setayar()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AyarTableAdapter = New DorbeNia.setayarTableAdapters.AyarTableAdapter()
        Me.TableAdapterManager1 = New DorbeNia.setayarTableAdapters.TableAdapterManager()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.SelahiyetyukleTableAdapter = New DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter()
        Me.SelahiyetyukleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mehsuladTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qaliqmiqdarTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.alisqiymetTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.satisqiymetTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulsiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setqiymetgore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Barkodu Oxudun"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(121, 22)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(338, 20)
        Me.TextEdit1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Məhsul Adı"
        '
        'mehsuladTextEdit
        '
        Me.mehsuladTextEdit.Enabled = False
        Me.mehsuladTextEdit.Location = New System.Drawing.Point(120, 116)
        Me.mehsuladTextEdit.Name = "mehsuladTextEdit"
        Me.mehsuladTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.mehsuladTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.mehsuladTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.mehsuladTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.mehsuladTextEdit.Properties.Appearance.Options.UseFont = True
        Me.mehsuladTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.mehsuladTextEdit.Size = New System.Drawing.Size(338, 24)
        Me.mehsuladTextEdit.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Barkodu"
        '
        'barkodTextEdit
        '
        Me.barkodTextEdit.Enabled = False
        Me.barkodTextEdit.Location = New System.Drawing.Point(120, 146)
        Me.barkodTextEdit.Name = "barkodTextEdit"
        Me.barkodTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.barkodTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.barkodTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.barkodTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.barkodTextEdit.Properties.Appearance.Options.UseFont = True
        Me.barkodTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.barkodTextEdit.Size = New System.Drawing.Size(338, 24)
        Me.barkodTextEdit.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Qalıq Miqdar"
        '
        'qaliqmiqdarTextEdit
        '
        Me.qaliqmiqdarTextEdit.Enabled = False
        Me.qaliqmiqdarTextEdit.Location = New System.Drawing.Point(120, 176)
        Me.qaliqmiqdarTextEdit.Name = "qaliqmiqdarTextEdit"
        Me.qaliqmiqdarTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.qaliqmiqdarTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.qaliqmiqdarTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.qaliqmiqdarTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.qaliqmiqdarTextEdit.Properties.Appearance.Options.UseFont = True
        Me.qaliqmiqdarTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.qaliqmiqdarTextEdit.Size = New System.Drawing.Size(338, 24)
        Me.qaliqmiqdarTextEdit.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Alış Qiyməti"
        '
        'alisqiymetTextEdit
        '
        Me.alisqiymetTextEdit.Enabled = False
        Me.alisqiymetTextEdit.Location = New System.Drawing.Point(120, 206)
        Me.alisqiymetTextEdit.Name = "alisqiymetTextEdit"
        Me.alisqiymetTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.alisqiymetTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.alisqiymetTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.alisqiymetTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.alisqiymetTextEdit.Properties.Appearance.Options.UseFont = True
        Me.alisqiymetTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.alisqiymetTextEdit.Size = New System.Drawing.Size(338, 24)
        Me.alisqiymetTextEdit.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 238)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Satış Qiyməti"
        '
        'satisqiymetTextEdit
        '
        Me.satisqiymetTextEdit.Enabled = False
        Me.satisqiymetTextEdit.Location = New System.Drawing.Point(120, 236)
        Me.satisqiymetTextEdit.Name = "satisqiymetTextEdit"
        Me.satisqiymetTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.satisqiymetTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.satisqiymetTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.satisqiymetTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.satisqiymetTextEdit.Properties.Appearance.Options.UseFont = True
        Me.satisqiymetTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.satisqiymetTextEdit.Size = New System.Drawing.Size(338, 24)
        Me.satisqiymetTextEdit.TabIndex = 2
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SimpleButton2.Location = New System.Drawing.Point(0, 342)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(504, 41)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Çıxış"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(297, 266)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(87, 23)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Məhsul Düzəliş"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(390, 266)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(68, 23)
        Me.SimpleButton3.TabIndex = 6
        Me.SimpleButton3.Text = "Say Düzəliş"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(224, 266)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(67, 23)
        Me.SimpleButton4.TabIndex = 8
        Me.SimpleButton4.Text = "Yeni Məhsul"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 295)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl1.TabIndex = 9
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(121, 48)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Barkod tapılmasa yenisini əlavə et"
        Me.CheckEdit1.Size = New System.Drawing.Size(206, 19)
        Me.CheckEdit1.TabIndex = 10
        '
        'MehsulsiyahiBindingSource
        '
        Me.MehsulsiyahiBindingSource.DataMember = "Mehsulsiyahi"
        Me.MehsulsiyahiBindingSource.DataSource = Me.Setqiymetgore
        '
        'Setqiymetgore
        '
        Me.Setqiymetgore.DataSetName = "setqiymetgore"
        Me.Setqiymetgore.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MehsulsiyahiTableAdapter
        '
        Me.MehsulsiyahiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setqiymetgoreTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setayar
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AyarTableAdapter = Me.AyarTableAdapter
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.sirketTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = DorbeNia.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(121, 73)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Barkod varsa miqdar düzəliş ekranı aç"
        Me.CheckEdit2.Size = New System.Drawing.Size(263, 19)
        Me.CheckEdit2.TabIndex = 11
        '
        'SelahiyetyukleTableAdapter
        '
        Me.SelahiyetyukleTableAdapter.ClearBeforeFill = True
        '
        'SelahiyetyukleBindingSource
        '
        Me.SelahiyetyukleBindingSource.DataMember = "Selahiyetyukle"
        Me.SelahiyetyukleBindingSource.DataSource = Me.Setistifadeciler
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qiymetgore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 383)
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.satisqiymetTextEdit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.alisqiymetTextEdit)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.qaliqmiqdarTextEdit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.barkodTextEdit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.mehsuladTextEdit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.Label1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "qiymetgore"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sayım"
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mehsuladTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qaliqmiqdarTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alisqiymetTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.satisqiymetTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulsiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setqiymetgore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents mehsuladTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents barkodTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents qaliqmiqdarTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents alisqiymetTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As Label
    Friend WithEvents satisqiymetTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Setqiymetgore As setqiymetgore
    Friend WithEvents MehsulsiyahiBindingSource As BindingSource
    Friend WithEvents MehsulsiyahiTableAdapter As setqiymetgoreTableAdapters.MehsulsiyahiTableAdapter
    Friend WithEvents TableAdapterManager As setqiymetgoreTableAdapters.TableAdapterManager
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Setayar As setayar
    Friend WithEvents AyarBindingSource As BindingSource
    Friend WithEvents AyarTableAdapter As setayarTableAdapters.AyarTableAdapter
    Friend WithEvents TableAdapterManager1 As setayarTableAdapters.TableAdapterManager
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SelahiyetyukleTableAdapter As setistifadecilerTableAdapters.SelahiyetyukleTableAdapter
    Friend WithEvents SelahiyetyukleBindingSource As BindingSource
    Friend WithEvents Setistifadeciler As setistifadeciler
End Class
