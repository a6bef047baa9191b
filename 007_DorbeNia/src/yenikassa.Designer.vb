<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yenikassa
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
        Dim KassaadLabel As System.Windows.Forms.Label
        Dim QeydlerLabel As System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Setkassa = New setkassa()
        Me.KassalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KassalarTableAdapter = New setkassaTableAdapters.kassalarTableAdapter()
        Me.TableAdapterManager = New setkassaTableAdapters.TableAdapterManager()
        Me.KassaadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        KassaadLabel = New System.Windows.Forms.Label()
        QeydlerLabel = New System.Windows.Forms.Label()
        CType(Me.Setkassa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassaadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KassaadLabel
        '
        KassaadLabel.AutoSize = True
        KassaadLabel.Location = New System.Drawing.Point(9, 57)
        KassaadLabel.Name = "KassaadLabel"
        KassaadLabel.Size = New System.Drawing.Size(58, 13)
        KassaadLabel.TabIndex = 10
        KassaadLabel.Text = "Kassa Ad :"
        '
        'QeydlerLabel
        '
        QeydlerLabel.AutoSize = True
        QeydlerLabel.Location = New System.Drawing.Point(18, 83)
        QeydlerLabel.Name = "QeydlerLabel"
        QeydlerLabel.Size = New System.Drawing.Size(52, 13)
        QeydlerLabel.TabIndex = 11
        QeydlerLabel.Text = "Qeydlər :"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(102, 211)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Çıxış"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, 211)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Saxla"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Setkassa
        '
        Me.Setkassa.DataSetName = "setkassa"
        Me.Setkassa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KassalarBindingSource
        '
        Me.KassalarBindingSource.DataMember = "kassalar"
        Me.KassalarBindingSource.DataSource = Me.Setkassa
        '
        'KassalarTableAdapter
        '
        Me.KassalarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.kassalarTableAdapter = Me.KassalarTableAdapter
        Me.TableAdapterManager.UpdateOrder = setkassaTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KassaadTextEdit
        '
        Me.KassaadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KassalarBindingSource, "kassaad", True))
        Me.KassaadTextEdit.Location = New System.Drawing.Point(80, 54)
        Me.KassaadTextEdit.Name = "KassaadTextEdit"
        Me.KassaadTextEdit.Size = New System.Drawing.Size(298, 20)
        Me.KassaadTextEdit.TabIndex = 11
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KassalarBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(80, 80)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(298, 20)
        Me.QeydlerTextEdit.TabIndex = 12
        '
        'yenikassa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 262)
        Me.Controls.Add(QeydlerLabel)
        Me.Controls.Add(Me.QeydlerTextEdit)
        Me.Controls.Add(KassaadLabel)
        Me.Controls.Add(Me.KassaadTextEdit)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yenikassa"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Setkassa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassaadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Setkassa As setkassa
    Friend WithEvents KassalarBindingSource As BindingSource
    Friend WithEvents KassalarTableAdapter As setkassaTableAdapters.kassalarTableAdapter
    Friend WithEvents TableAdapterManager As setkassaTableAdapters.TableAdapterManager
    Friend WithEvents KassaadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
End Class
