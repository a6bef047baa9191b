<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yenikart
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
        Dim AdsoyadLabel As System.Windows.Forms.Label
        Dim KartnoLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim FaizLabel As System.Windows.Forms.Label
        Dim QeydtariLabel As System.Windows.Forms.Label
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.AdsoyadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KartlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setbonuskartlar = New WeldaRio.setbonuskart()
        Me.qaytarbutton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.KartnoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FaizSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.QeydtariDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.KartlarTableAdapter = New WeldaRio.setbonuskartTableAdapters.KartlarTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setbonuskartTableAdapters.TableAdapterManager()
        Me.KartlarTableAdapter1 = New WeldaRio.setbonuskartTableAdapters.KartlarTableAdapter()
        AdsoyadLabel = New System.Windows.Forms.Label()
        KartnoLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        FaizLabel = New System.Windows.Forms.Label()
        QeydtariLabel = New System.Windows.Forms.Label()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartnoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtariDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtariDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdsoyadLabel
        '
        AdsoyadLabel.AutoSize = True
        AdsoyadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdsoyadLabel.Location = New System.Drawing.Point(38, 29)
        AdsoyadLabel.Name = "AdsoyadLabel"
        AdsoyadLabel.Size = New System.Drawing.Size(127, 25)
        AdsoyadLabel.TabIndex = 5
        AdsoyadLabel.Text = "Ad Soyad :"
        '
        'KartnoLabel
        '
        KartnoLabel.AutoSize = True
        KartnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KartnoLabel.Location = New System.Drawing.Point(38, 76)
        KartnoLabel.Name = "KartnoLabel"
        KartnoLabel.Size = New System.Drawing.Size(130, 25)
        KartnoLabel.TabIndex = 63
        KartnoLabel.Text = "Kart Kodu :"
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tel1Label.Location = New System.Drawing.Point(38, 127)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(95, 25)
        Tel1Label.TabIndex = 64
        Tel1Label.Text = "Tel Nö :"
        '
        'FaizLabel
        '
        FaizLabel.AutoSize = True
        FaizLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaizLabel.Location = New System.Drawing.Point(39, 178)
        FaizLabel.Name = "FaizLabel"
        FaizLabel.Size = New System.Drawing.Size(150, 25)
        FaizLabel.TabIndex = 65
        FaizLabel.Text = "Bonus Faizi :"
        '
        'QeydtariLabel
        '
        QeydtariLabel.AutoSize = True
        QeydtariLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        QeydtariLabel.Location = New System.Drawing.Point(39, 227)
        QeydtariLabel.Name = "QeydtariLabel"
        QeydtariLabel.Size = New System.Drawing.Size(147, 25)
        QeydtariLabel.TabIndex = 66
        QeydtariLabel.Text = "Qeyd Tarixi :"
        '
        'AdsoyadTextEdit
        '
        Me.AdsoyadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "adsoyad", True))
        Me.AdsoyadTextEdit.EnterMoveNextControl = True
        Me.AdsoyadTextEdit.Location = New System.Drawing.Point(226, 26)
        Me.AdsoyadTextEdit.Name = "AdsoyadTextEdit"
        Me.AdsoyadTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdsoyadTextEdit.Properties.Appearance.Options.UseFont = True
        Me.AdsoyadTextEdit.Size = New System.Drawing.Size(403, 32)
        Me.AdsoyadTextEdit.TabIndex = 6
        '
        'KartlarBindingSource
        '
        Me.KartlarBindingSource.DataMember = "Kartlar"
        Me.KartlarBindingSource.DataSource = Me.Setbonuskartlar
        '
        'Setbonuskartlar
        '
        Me.Setbonuskartlar.DataSetName = "setbonuskartlar"
        Me.Setbonuskartlar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qaytarbutton
        '
        Me.qaytarbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qaytarbutton.FlatAppearance.BorderSize = 0
        Me.qaytarbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qaytarbutton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qaytarbutton.ForeColor = System.Drawing.Color.White
        Me.qaytarbutton.Location = New System.Drawing.Point(43, 360)
        Me.qaytarbutton.Name = "qaytarbutton"
        Me.qaytarbutton.Size = New System.Drawing.Size(148, 51)
        Me.qaytarbutton.TabIndex = 60
        Me.qaytarbutton.Text = "Saxla Və Bonus"
        Me.qaytarbutton.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(197, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 51)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Saxla Və Çıxış"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(491, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 51)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "İmtina"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(43, 305)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl1.TabIndex = 63
        '
        'KartnoTextEdit
        '
        Me.KartnoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "kartno", True))
        Me.KartnoTextEdit.EnterMoveNextControl = True
        Me.KartnoTextEdit.Location = New System.Drawing.Point(226, 73)
        Me.KartnoTextEdit.Name = "KartnoTextEdit"
        Me.KartnoTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KartnoTextEdit.Properties.Appearance.Options.UseFont = True
        Me.KartnoTextEdit.Size = New System.Drawing.Size(403, 32)
        Me.KartnoTextEdit.TabIndex = 64
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "tel1", True))
        Me.Tel1TextEdit.EnterMoveNextControl = True
        Me.Tel1TextEdit.Location = New System.Drawing.Point(226, 120)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel1TextEdit.Properties.Appearance.Options.UseFont = True
        Me.Tel1TextEdit.Size = New System.Drawing.Size(403, 32)
        Me.Tel1TextEdit.TabIndex = 65
        '
        'FaizSpinEdit
        '
        Me.FaizSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "faiz", True))
        Me.FaizSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FaizSpinEdit.EnterMoveNextControl = True
        Me.FaizSpinEdit.Location = New System.Drawing.Point(226, 171)
        Me.FaizSpinEdit.Name = "FaizSpinEdit"
        Me.FaizSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaizSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.FaizSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FaizSpinEdit.Size = New System.Drawing.Size(403, 32)
        Me.FaizSpinEdit.TabIndex = 66
        '
        'QeydtariDateEdit
        '
        Me.QeydtariDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.KartlarBindingSource, "qeydtari", True))
        Me.QeydtariDateEdit.EditValue = Nothing
        Me.QeydtariDateEdit.EnterMoveNextControl = True
        Me.QeydtariDateEdit.Location = New System.Drawing.Point(226, 223)
        Me.QeydtariDateEdit.Name = "QeydtariDateEdit"
        Me.QeydtariDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QeydtariDateEdit.Properties.Appearance.Options.UseFont = True
        Me.QeydtariDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtariDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtariDateEdit.Size = New System.Drawing.Size(403, 32)
        Me.QeydtariDateEdit.TabIndex = 67
        '
        'KartlarTableAdapter
        '
        Me.KartlarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KartlarTableAdapter = Me.KartlarTableAdapter
        Me.TableAdapterManager.KatbonushereketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setbonuskartTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KartlarTableAdapter1
        '
        Me.KartlarTableAdapter1.ClearBeforeFill = True
        '
        'yenikart
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 456)
        Me.Controls.Add(QeydtariLabel)
        Me.Controls.Add(Me.QeydtariDateEdit)
        Me.Controls.Add(FaizLabel)
        Me.Controls.Add(Me.FaizSpinEdit)
        Me.Controls.Add(Tel1Label)
        Me.Controls.Add(Me.Tel1TextEdit)
        Me.Controls.Add(KartnoLabel)
        Me.Controls.Add(Me.KartnoTextEdit)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.qaytarbutton)
        Me.Controls.Add(AdsoyadLabel)
        Me.Controls.Add(Me.AdsoyadTextEdit)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yenikart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Kart"
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartnoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtariDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtariDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents Setbonuskartlar As setbonuskart
    Friend WithEvents KartlarBindingSource As BindingSource
    Friend WithEvents KartlarTableAdapter As setbonuskartTableAdapters.KartlarTableAdapter
    Friend WithEvents TableAdapterManager As setbonuskartTableAdapters.TableAdapterManager
    Friend WithEvents AdsoyadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents qaytarbutton As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents KartnoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FaizSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents QeydtariDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents KartlarTableAdapter1 As setbonuskartTableAdapters.KartlarTableAdapter
End Class
