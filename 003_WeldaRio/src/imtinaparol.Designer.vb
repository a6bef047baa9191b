<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imtinaparol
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
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SilinmeparolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.SilinmeparolTableAdapter = New WeldaRio.setperakendeTableAdapters.SilinmeparolTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setperakendeTableAdapters.TableAdapterManager()
        Me.Guna2TileButton1 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnhesabat = New Guna.UI2.WinForms.Guna2TileButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinmeparolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(28, 68)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.UseSystemPasswordChar = True
        Me.TextEdit1.Size = New System.Drawing.Size(353, 46)
        Me.TextEdit1.TabIndex = 2
        '
        'SilinmeparolBindingSource
        '
        Me.SilinmeparolBindingSource.DataMember = "Silinmeparol"
        Me.SilinmeparolBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SilinmeparolTableAdapter
        '
        Me.SilinmeparolTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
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
        Me.TableAdapterManager.SilinmeparolTableAdapter = Me.SilinmeparolTableAdapter
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Guna2TileButton1
        '
        Me.Guna2TileButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TileButton1.BorderRadius = 20
        Me.Guna2TileButton1.CheckedState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.CustomBorderColor = System.Drawing.Color.Gray
        Me.Guna2TileButton1.CustomImages.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.FillColor = System.Drawing.Color.Red
        Me.Guna2TileButton1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TileButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2TileButton1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Guna2TileButton1.HoverState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2TileButton1.Location = New System.Drawing.Point(206, 136)
        Me.Guna2TileButton1.Name = "Guna2TileButton1"
        Me.Guna2TileButton1.PressedDepth = 10
        Me.Guna2TileButton1.ShadowDecoration.BorderRadius = 25
        Me.Guna2TileButton1.ShadowDecoration.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.Size = New System.Drawing.Size(175, 72)
        Me.Guna2TileButton1.TabIndex = 69
        Me.Guna2TileButton1.Text = "İmtina"
        Me.Guna2TileButton1.UseTransparentBackground = True
        '
        'btnhesabat
        '
        Me.btnhesabat.BackColor = System.Drawing.Color.Transparent
        Me.btnhesabat.BorderRadius = 20
        Me.btnhesabat.CheckedState.Parent = Me.btnhesabat
        Me.btnhesabat.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnhesabat.CustomImages.Parent = Me.btnhesabat
        Me.btnhesabat.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnhesabat.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhesabat.ForeColor = System.Drawing.Color.White
        Me.btnhesabat.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnhesabat.HoverState.Parent = Me.btnhesabat
        Me.btnhesabat.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnhesabat.Location = New System.Drawing.Point(28, 136)
        Me.btnhesabat.Name = "btnhesabat"
        Me.btnhesabat.PressedDepth = 10
        Me.btnhesabat.ShadowDecoration.BorderRadius = 25
        Me.btnhesabat.ShadowDecoration.Parent = Me.btnhesabat
        Me.btnhesabat.Size = New System.Drawing.Size(172, 72)
        Me.btnhesabat.TabIndex = 68
        Me.btnhesabat.Text = "Təsdiq"
        Me.btnhesabat.UseTransparentBackground = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(97, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(216, 30)
        Me.LabelControl1.TabIndex = 70
        Me.LabelControl1.Text = "Şifrə Təsdiqi Gözlüyür"
        '
        'imtinaparol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 270)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Guna2TileButton1)
        Me.Controls.Add(Me.btnhesabat)
        Me.Controls.Add(Me.TextEdit1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "imtinaparol"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinmeparolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SilinmeparolBindingSource As BindingSource
    Friend WithEvents Setperakende As setperakende
    Friend WithEvents SilinmeparolTableAdapter As setperakendeTableAdapters.SilinmeparolTableAdapter
    Friend WithEvents TableAdapterManager As setperakendeTableAdapters.TableAdapterManager
    Friend WithEvents Guna2TileButton1 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnhesabat As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
