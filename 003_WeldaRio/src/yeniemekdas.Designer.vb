<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yeniemekdas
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
        Dim AdsoyadLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim FirmaLabel As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim UnvanLabel As System.Windows.Forms.Label
        Dim QeydtarixLabel As System.Windows.Forms.Label
        Dim QeydlerLabel As System.Windows.Forms.Label
        Me.AdsoyadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UnvanTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.EmekdasliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.EmekdasliqTableAdapter = New WeldaRio.setperakendeTableAdapters.EmekdasliqTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setperakendeTableAdapters.TableAdapterManager()
        Me.QeydtarixDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.MemoEdit()
        AdsoyadLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        FirmaLabel = New System.Windows.Forms.Label()
        Tel2Label = New System.Windows.Forms.Label()
        UnvanLabel = New System.Windows.Forms.Label()
        QeydtarixLabel = New System.Windows.Forms.Label()
        QeydlerLabel = New System.Windows.Forms.Label()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmekdasliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdsoyadLabel
        '
        AdsoyadLabel.AutoSize = True
        AdsoyadLabel.Location = New System.Drawing.Point(25, 41)
        AdsoyadLabel.Name = "AdsoyadLabel"
        AdsoyadLabel.Size = New System.Drawing.Size(60, 13)
        AdsoyadLabel.TabIndex = 1
        AdsoyadLabel.Text = "Ad Soyad :"
        '
        'AdsoyadTextEdit
        '
        Me.AdsoyadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "adsoyad", True))
        Me.AdsoyadTextEdit.Location = New System.Drawing.Point(99, 38)
        Me.AdsoyadTextEdit.Name = "AdsoyadTextEdit"
        Me.AdsoyadTextEdit.Size = New System.Drawing.Size(329, 20)
        Me.AdsoyadTextEdit.TabIndex = 2
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Location = New System.Drawing.Point(48, 93)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(37, 13)
        Tel1Label.TabIndex = 2
        Tel1Label.Text = "1 Tel :"
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "tel1", True))
        Me.Tel1TextEdit.Location = New System.Drawing.Point(99, 90)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Size = New System.Drawing.Size(329, 20)
        Me.Tel1TextEdit.TabIndex = 3
        '
        'FirmaLabel
        '
        FirmaLabel.AutoSize = True
        FirmaLabel.Location = New System.Drawing.Point(44, 67)
        FirmaLabel.Name = "FirmaLabel"
        FirmaLabel.Size = New System.Drawing.Size(41, 13)
        FirmaLabel.TabIndex = 4
        FirmaLabel.Text = "Şirkət :"
        '
        'FirmaTextEdit
        '
        Me.FirmaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "firma", True))
        Me.FirmaTextEdit.Location = New System.Drawing.Point(99, 64)
        Me.FirmaTextEdit.Name = "FirmaTextEdit"
        Me.FirmaTextEdit.Size = New System.Drawing.Size(329, 20)
        Me.FirmaTextEdit.TabIndex = 5
        '
        'Tel2Label
        '
        Tel2Label.AutoSize = True
        Tel2Label.Location = New System.Drawing.Point(48, 119)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.Size = New System.Drawing.Size(37, 13)
        Tel2Label.TabIndex = 6
        Tel2Label.Text = "2 Tel :"
        '
        'Tel2TextEdit
        '
        Me.Tel2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "tel2", True))
        Me.Tel2TextEdit.Location = New System.Drawing.Point(99, 116)
        Me.Tel2TextEdit.Name = "Tel2TextEdit"
        Me.Tel2TextEdit.Size = New System.Drawing.Size(329, 20)
        Me.Tel2TextEdit.TabIndex = 7
        '
        'UnvanLabel
        '
        UnvanLabel.AutoSize = True
        UnvanLabel.Location = New System.Drawing.Point(40, 145)
        UnvanLabel.Name = "UnvanLabel"
        UnvanLabel.Size = New System.Drawing.Size(45, 13)
        UnvanLabel.TabIndex = 8
        UnvanLabel.Text = "Ünvan :"
        '
        'UnvanTextEdit
        '
        Me.UnvanTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "unvan", True))
        Me.UnvanTextEdit.Location = New System.Drawing.Point(99, 142)
        Me.UnvanTextEdit.Name = "UnvanTextEdit"
        Me.UnvanTextEdit.Size = New System.Drawing.Size(329, 20)
        Me.UnvanTextEdit.TabIndex = 9
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(35, 357)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.Text = "Saxla"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(116, 357)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 11
        Me.SimpleButton2.Text = "İmtina"
        '
        'EmekdasliqBindingSource
        '
        Me.EmekdasliqBindingSource.DataMember = "Emekdasliq"
        Me.EmekdasliqBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmekdasliqTableAdapter
        '
        Me.EmekdasliqTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EmekdasliqTableAdapter = Me.EmekdasliqTableAdapter
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.PegozlemebasliqTableAdapter = Nothing
        Me.TableAdapterManager.PerakendegozleyenmallarTableAdapter = Nothing
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'QeydtarixLabel
        '
        QeydtarixLabel.AutoSize = True
        QeydtarixLabel.Location = New System.Drawing.Point(18, 171)
        QeydtarixLabel.Name = "QeydtarixLabel"
        QeydtarixLabel.Size = New System.Drawing.Size(67, 13)
        QeydtarixLabel.TabIndex = 12
        QeydtarixLabel.Text = "Qeyd Tarix :"
        '
        'QeydtarixDateEdit
        '
        Me.QeydtarixDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "qeydtarix", True))
        Me.QeydtarixDateEdit.EditValue = Nothing
        Me.QeydtarixDateEdit.Location = New System.Drawing.Point(99, 168)
        Me.QeydtarixDateEdit.Name = "QeydtarixDateEdit"
        Me.QeydtarixDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Size = New System.Drawing.Size(329, 20)
        Me.QeydtarixDateEdit.TabIndex = 13
        '
        'QeydlerLabel
        '
        QeydlerLabel.AutoSize = True
        QeydlerLabel.Location = New System.Drawing.Point(33, 197)
        QeydlerLabel.Name = "QeydlerLabel"
        QeydlerLabel.Size = New System.Drawing.Size(52, 13)
        QeydlerLabel.TabIndex = 14
        QeydlerLabel.Text = "Qeydlər :"
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.EmekdasliqBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(99, 194)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(329, 50)
        Me.QeydlerTextEdit.TabIndex = 15
        '
        'yeniemekdas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 405)
        Me.Controls.Add(QeydlerLabel)
        Me.Controls.Add(QeydtarixLabel)
        Me.Controls.Add(Me.QeydtarixDateEdit)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(UnvanLabel)
        Me.Controls.Add(Me.UnvanTextEdit)
        Me.Controls.Add(Tel2Label)
        Me.Controls.Add(Me.Tel2TextEdit)
        Me.Controls.Add(FirmaLabel)
        Me.Controls.Add(Me.FirmaTextEdit)
        Me.Controls.Add(Tel1Label)
        Me.Controls.Add(Me.Tel1TextEdit)
        Me.Controls.Add(AdsoyadLabel)
        Me.Controls.Add(Me.AdsoyadTextEdit)
        Me.Controls.Add(Me.QeydlerTextEdit)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yeniemekdas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmekdasliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Setperakende As WeldaRio.setperakende
    Friend WithEvents EmekdasliqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmekdasliqTableAdapter As WeldaRio.setperakendeTableAdapters.EmekdasliqTableAdapter
    Friend WithEvents TableAdapterManager As WeldaRio.setperakendeTableAdapters.TableAdapterManager
    Friend WithEvents AdsoyadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnvanTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QeydtarixDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.MemoEdit
End Class
