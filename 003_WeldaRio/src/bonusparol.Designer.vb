<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bonusparol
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
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TableAdapterManager = New WeldaRio.setperakendeTableAdapters.TableAdapterManager()
        Me.SilinmeparolTableAdapter = New WeldaRio.setperakendeTableAdapters.SilinmeparolTableAdapter()
        Me.SilinmeparolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinmeparolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(188, 72)
        Me.SimpleButton2.LookAndFeel.SkinName = "DevExpress Style"
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(122, 45)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "Çıxış"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(40, 72)
        Me.SimpleButton1.LookAndFeel.SkinName = "DevExpress Style"
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(142, 45)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "Təsdiqlə"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(40, 46)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.UseSystemPasswordChar = True
        Me.TextEdit1.Size = New System.Drawing.Size(270, 20)
        Me.TextEdit1.TabIndex = 3
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EmekdasliqTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.PegozlemebasliqTableAdapter = Nothing
        Me.TableAdapterManager.PerakendegozleyenmallarTableAdapter = Nothing
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Nothing
        Me.TableAdapterManager.QebznomreTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Me.SilinmeparolTableAdapter
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SilinmeparolTableAdapter
        '
        Me.SilinmeparolTableAdapter.ClearBeforeFill = True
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
        'bonusparol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 169)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.TextEdit1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bonusparol"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bonus parol"
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinmeparolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableAdapterManager As WeldaRio.setperakendeTableAdapters.TableAdapterManager
    Friend WithEvents SilinmeparolTableAdapter As WeldaRio.setperakendeTableAdapters.SilinmeparolTableAdapter
    Friend WithEvents SilinmeparolBindingSource As BindingSource
    Friend WithEvents Setperakende As setperakende
End Class
