<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yeniteyinat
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
        Dim KoduLabel As System.Windows.Forms.Label
        Dim TeyinatadLabel As System.Windows.Forms.Label
        Me.Setodemeler = New DorbeNia.setodemeler()
        Me.TeyyinatlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TeyyinatlarTableAdapter = New DorbeNia.setodemelerTableAdapters.teyyinatlarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setodemelerTableAdapters.TableAdapterManager()
        Me.KoduSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TeyinatadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        KoduLabel = New System.Windows.Forms.Label()
        TeyinatadLabel = New System.Windows.Forms.Label()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoduSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeyinatadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KoduLabel
        '
        KoduLabel.AutoSize = True
        KoduLabel.Location = New System.Drawing.Point(38, 39)
        KoduLabel.Name = "KoduLabel"
        KoduLabel.Size = New System.Drawing.Size(38, 13)
        KoduLabel.TabIndex = 1
        KoduLabel.Text = "Kodu :"
        '
        'TeyinatadLabel
        '
        TeyinatadLabel.AutoSize = True
        TeyinatadLabel.Location = New System.Drawing.Point(7, 65)
        TeyinatadLabel.Name = "TeyinatadLabel"
        TeyinatadLabel.Size = New System.Drawing.Size(72, 13)
        TeyinatadLabel.TabIndex = 2
        TeyinatadLabel.Text = "Təyyinat Ad :"
        '
        'Setodemeler
        '
        Me.Setodemeler.DataSetName = "setodemeler"
        Me.Setodemeler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TeyyinatlarBindingSource
        '
        Me.TeyyinatlarBindingSource.DataMember = "teyyinatlar"
        Me.TeyyinatlarBindingSource.DataSource = Me.Setodemeler
        '
        'TeyyinatlarTableAdapter
        '
        Me.TeyyinatlarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.odemetiplerTableAdapter = Nothing
        Me.TableAdapterManager.teyyinatlarTableAdapter = Me.TeyyinatlarTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setodemelerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KoduSpinEdit
        '
        Me.KoduSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TeyyinatlarBindingSource, "kodu", True))
        Me.KoduSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KoduSpinEdit.Location = New System.Drawing.Point(87, 36)
        Me.KoduSpinEdit.Name = "KoduSpinEdit"
        Me.KoduSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.KoduSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.KoduSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KoduSpinEdit.Size = New System.Drawing.Size(100, 20)
        Me.KoduSpinEdit.TabIndex = 2
        '
        'TeyinatadTextEdit
        '
        Me.TeyinatadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TeyyinatlarBindingSource, "teyinatad", True))
        Me.TeyinatadTextEdit.Location = New System.Drawing.Point(87, 62)
        Me.TeyinatadTextEdit.Name = "TeyinatadTextEdit"
        Me.TeyinatadTextEdit.Size = New System.Drawing.Size(621, 20)
        Me.TeyinatadTextEdit.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Saxla"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(93, 124)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Çıxış"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'yeniteyinat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 172)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(TeyinatadLabel)
        Me.Controls.Add(Me.TeyinatadTextEdit)
        Me.Controls.Add(KoduLabel)
        Me.Controls.Add(Me.KoduSpinEdit)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yeniteyinat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoduSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeyinatadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Setodemeler As setodemeler
    Friend WithEvents TeyyinatlarBindingSource As BindingSource
    Friend WithEvents TeyyinatlarTableAdapter As setodemelerTableAdapters.teyyinatlarTableAdapter
    Friend WithEvents TableAdapterManager As setodemelerTableAdapters.TableAdapterManager
    Friend WithEvents KoduSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TeyinatadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
End Class
