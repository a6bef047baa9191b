<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fotoyabax
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FotoPictureEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.MehsulaxtarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulaxtarTableAdapter = New WeldaRio.setperakendeTableAdapters.mehsulaxtarTableAdapter()
        Me.DataTable1TableAdapter = New WeldaRio.setperakendeTableAdapters.DataTable1TableAdapter()
        Me.TableAdapterManager = New WeldaRio.setperakendeTableAdapters.TableAdapterManager()
        CType(Me.FotoPictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(24, 583)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(911, 56)
        Me.SimpleButton1.TabIndex = 25
        Me.SimpleButton1.Text = "Çıxış [ESC]"
        '
        'FotoPictureEdit
        '
        Me.FotoPictureEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FotoPictureEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DataTable1BindingSource, "foto", True))
        Me.FotoPictureEdit.Location = New System.Drawing.Point(24, 12)
        Me.FotoPictureEdit.Name = "FotoPictureEdit"
        Me.FotoPictureEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FotoPictureEdit.Properties.Appearance.Options.UseBackColor = True
        Me.FotoPictureEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FotoPictureEdit.Properties.LookAndFeel.SkinName = "Office 2019 Colorful"
        Me.FotoPictureEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FotoPictureEdit.Properties.NullText = "Foto Yoxdur"
        Me.FotoPictureEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.FotoPictureEdit.Properties.ShowMenu = False
        Me.FotoPictureEdit.Properties.ShowScrollBars = True
        Me.FotoPictureEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.FotoPictureEdit.Size = New System.Drawing.Size(911, 565)
        Me.FotoPictureEdit.TabIndex = 27
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'fotoyabax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 659)
        Me.Controls.Add(Me.FotoPictureEdit)
        Me.Controls.Add(Me.SimpleButton1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fotoyabax"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foto"
        CType(Me.FotoPictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MehsulaxtarBindingSource As BindingSource
    Friend WithEvents Setperakende As setperakende
    Friend WithEvents MehsulaxtarTableAdapter As setperakendeTableAdapters.mehsulaxtarTableAdapter
    Friend WithEvents DataTable1BindingSource As BindingSource
    Friend WithEvents DataTable1TableAdapter As setperakendeTableAdapters.DataTable1TableAdapter
    Friend WithEvents TableAdapterManager As setperakendeTableAdapters.TableAdapterManager
    Friend WithEvents FotoPictureEdit As DevExpress.XtraEditors.PictureEdit
End Class
