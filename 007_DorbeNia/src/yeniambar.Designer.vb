<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yeniambar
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
        Dim AmbaradLabel As System.Windows.Forms.Label
        Dim KoduLabel As System.Windows.Forms.Label
        Dim QeydlerLabel As System.Windows.Forms.Label
        Me.AmbaradTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KoduTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AmbarlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setambar = New DorbeNia.setambar()
        Me.AmbarlarTableAdapter = New DorbeNia.setambarTableAdapters.ambarlarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setambarTableAdapters.TableAdapterManager()
        AmbaradLabel = New System.Windows.Forms.Label()
        KoduLabel = New System.Windows.Forms.Label()
        QeydlerLabel = New System.Windows.Forms.Label()
        CType(Me.AmbaradTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoduTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AmbaradLabel
        '
        AmbaradLabel.AutoSize = True
        AmbaradLabel.Location = New System.Drawing.Point(23, 68)
        AmbaradLabel.Name = "AmbaradLabel"
        AmbaradLabel.Size = New System.Drawing.Size(60, 13)
        AmbaradLabel.TabIndex = 1
        AmbaradLabel.Text = "Ambar adı :"
        '
        'KoduLabel
        '
        KoduLabel.AutoSize = True
        KoduLabel.Location = New System.Drawing.Point(47, 42)
        KoduLabel.Name = "KoduLabel"
        KoduLabel.Size = New System.Drawing.Size(38, 13)
        KoduLabel.TabIndex = 3
        KoduLabel.Text = "Kodu :"
        '
        'QeydlerLabel
        '
        QeydlerLabel.AutoSize = True
        QeydlerLabel.Location = New System.Drawing.Point(33, 94)
        QeydlerLabel.Name = "QeydlerLabel"
        QeydlerLabel.Size = New System.Drawing.Size(49, 13)
        QeydlerLabel.TabIndex = 6
        QeydlerLabel.Text = "Qeydlər :"
        '
        'AmbaradTextEdit
        '
        Me.AmbaradTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AmbarlarBindingSource, "ambarad", True))
        Me.AmbaradTextEdit.Location = New System.Drawing.Point(93, 65)
        Me.AmbaradTextEdit.Name = "AmbaradTextEdit"
        Me.AmbaradTextEdit.Size = New System.Drawing.Size(298, 20)
        Me.AmbaradTextEdit.TabIndex = 2
        '
        'KoduTextEdit
        '
        Me.KoduTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AmbarlarBindingSource, "kodu", True))
        Me.KoduTextEdit.Location = New System.Drawing.Point(93, 39)
        Me.KoduTextEdit.Name = "KoduTextEdit"
        Me.KoduTextEdit.Size = New System.Drawing.Size(130, 20)
        Me.KoduTextEdit.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(26, 191)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Saxla"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(107, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Çıxış"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AmbarlarBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(93, 91)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(298, 20)
        Me.QeydlerTextEdit.TabIndex = 7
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
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Me.AmbarlarTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.malhereketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setambarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'yeniambar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 231)
        Me.Controls.Add(QeydlerLabel)
        Me.Controls.Add(Me.QeydlerTextEdit)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(KoduLabel)
        Me.Controls.Add(Me.KoduTextEdit)
        Me.Controls.Add(AmbaradLabel)
        Me.Controls.Add(Me.AmbaradTextEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yeniambar"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ambar"
        CType(Me.AmbaradTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoduTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Setambar As setambar
    Friend WithEvents AmbarlarBindingSource As BindingSource
    Friend WithEvents AmbarlarTableAdapter As setambarTableAdapters.ambarlarTableAdapter
    Friend WithEvents TableAdapterManager As setambarTableAdapters.TableAdapterManager
    Friend WithEvents AmbaradTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KoduTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.TextEdit
End Class
