<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kartaxtar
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
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Setbonuskartlar = New WeldaRio.setbonuskart()
        Me.TableAdapterManager = New WeldaRio.setbonuskartTableAdapters.TableAdapterManager()
        Me.KartbonusqaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KartbonusqaliqTableAdapter = New WeldaRio.setbonuskartTableAdapters.KartbonusqaliqTableAdapter()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.KartlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KartlarTableAdapter = New WeldaRio.setbonuskartTableAdapters.KartlarTableAdapter()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(8, 27)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(294, 24)
        Me.TextEdit1.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(8, 57)
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(294, 38)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Barkod Axtar [ENTER]"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl2.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 205)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(0, 18)
        Me.LabelControl2.TabIndex = 4
        '
        'Setbonuskartlar
        '
        Me.Setbonuskartlar.DataSetName = "setbonuskartlar"
        Me.Setbonuskartlar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.KartlarTableAdapter = Nothing
        Me.TableAdapterManager.KatbonushereketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setbonuskartTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KartbonusqaliqBindingSource
        '
        Me.KartbonusqaliqBindingSource.DataMember = "Kartbonusqaliq"
        Me.KartbonusqaliqBindingSource.DataSource = Me.Setbonuskartlar
        '
        'KartbonusqaliqTableAdapter
        '
        Me.KartbonusqaliqTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 132)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(294, 38)
        Me.SimpleButton1.TabIndex = 17
        Me.SimpleButton1.Text = "Yeni Kart "
        '
        'KartlarBindingSource
        '
        Me.KartlarBindingSource.DataMember = "Kartlar"
        Me.KartlarBindingSource.DataSource = Me.Setbonuskartlar
        '
        'KartlarTableAdapter
        '
        Me.KartlarTableAdapter.ClearBeforeFill = True
        '
        'kartaxtar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 331)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.TextEdit1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kartaxtar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kart Axtar"
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Setbonuskartlar As WeldaRio.setbonuskart
    Friend WithEvents TableAdapterManager As WeldaRio.setbonuskartTableAdapters.TableAdapterManager
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents KartbonusqaliqBindingSource As BindingSource
    Friend WithEvents KartbonusqaliqTableAdapter As WeldaRio.setbonuskartTableAdapters.KartbonusqaliqTableAdapter
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents KartlarBindingSource As BindingSource
    Friend WithEvents KartlarTableAdapter As WeldaRio.setbonuskartTableAdapters.KartlarTableAdapter
End Class
