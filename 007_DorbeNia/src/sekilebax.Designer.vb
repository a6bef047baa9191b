<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sekilebax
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
        Me.Setmehsul = New DorbeNia.setmehsul()
        Me.MehsulBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulTableAdapter = New DorbeNia.setmehsulTableAdapters.mehsulTableAdapter()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Setmehsul
        '
        Me.Setmehsul.DataSetName = "setmehsul"
        Me.Setmehsul.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MehsulBindingSource
        '
        Me.MehsulBindingSource.DataMember = "mehsul"
        Me.MehsulBindingSource.DataSource = Me.Setmehsul
        '
        'MehsulTableAdapter
        '
        Me.MehsulTableAdapter.ClearBeforeFill = True
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "foto", True))
        Me.PictureEdit1.Location = New System.Drawing.Point(26, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AnimatedImageLoopMode = DevExpress.Utils.AnimatedImageLoopMode.UseContainerValue
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ContextButtonOptions.AllowGlyphSkinning = True
        Me.PictureEdit1.Properties.ContextButtonOptions.AllowHtmlText = True
        Me.PictureEdit1.Properties.ContextButtonOptions.AnimationType = DevExpress.Utils.ContextAnimationType.UseLookAndFeel
        Me.PictureEdit1.Properties.ContextButtonOptions.FarPanelColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureEdit1.Properties.EnableLODImages = True
        Me.PictureEdit1.Properties.NullText = "Foto Yoxdur"
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.PictureEdit1.Properties.ShowEditMenuItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.PictureEdit1.Properties.ZoomingOperationMode = DevExpress.XtraEditors.Repository.ZoomingOperationMode.Overzoom
        Me.PictureEdit1.Size = New System.Drawing.Size(890, 559)
        Me.PictureEdit1.TabIndex = 23
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(26, 588)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(898, 56)
        Me.SimpleButton1.TabIndex = 24
        Me.SimpleButton1.Text = "Çıxış"
        '
        'sekilebax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 670)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sekilebax"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Setmehsul As DorbeNia.setmehsul
    Friend WithEvents MehsulBindingSource As BindingSource
    Friend WithEvents MehsulTableAdapter As DorbeNia.setmehsulTableAdapters.mehsulTableAdapter
    Public WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
