<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class giris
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
        Dim IstifadeciLabel As System.Windows.Forms.Label
        Dim ParolLabel As System.Windows.Forms.Label
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.IstifadecilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setgiris = New DorbeNia.setgiris()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.IstifadecilerTableAdapter = New DorbeNia.setgirisTableAdapters.istifadecilerTableAdapter()
        IstifadeciLabel = New System.Windows.Forms.Label()
        ParolLabel = New System.Windows.Forms.Label()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setgiris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IstifadeciLabel
        '
        IstifadeciLabel.AutoSize = True
        IstifadeciLabel.Location = New System.Drawing.Point(30, 33)
        IstifadeciLabel.Name = "IstifadeciLabel"
        IstifadeciLabel.Size = New System.Drawing.Size(60, 13)
        IstifadeciLabel.TabIndex = 0
        IstifadeciLabel.Text = "İstifadəçi :"
        '
        'ParolLabel
        '
        ParolLabel.AutoSize = True
        ParolLabel.Location = New System.Drawing.Point(30, 67)
        ParolLabel.Name = "ParolLabel"
        ParolLabel.Size = New System.Drawing.Size(60, 13)
        ParolLabel.TabIndex = 2
        ParolLabel.Text = "Şifrə :"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(100, 30)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.DataSource = Me.IstifadecilerBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "istifadeci"
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Size = New System.Drawing.Size(220, 20)
        Me.LookUpEdit1.TabIndex = 1
        '
        'IstifadecilerBindingSource
        '
        Me.IstifadecilerBindingSource.DataMember = "istifadeciler"
        Me.IstifadecilerBindingSource.DataSource = Me.Setgiris
        '
        'Setgiris
        '
        Me.Setgiris.DataSetName = "setgiris"
        Me.Setgiris.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(100, 64)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEdit1.Size = New System.Drawing.Size(220, 20)
        Me.TextEdit1.TabIndex = 3
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(98, 96)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Yadda saxla"
        Me.CheckEdit1.Size = New System.Drawing.Size(150, 20)
        Me.CheckEdit1.TabIndex = 4
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(100, 130)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(105, 28)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Daxil ol"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(215, 130)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(105, 28)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Çıxış"
        '
        'IstifadecilerTableAdapter
        '
        Me.IstifadecilerTableAdapter.ClearBeforeFill = True
        '
        'giris
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(360, 185)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(ParolLabel)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(IstifadeciLabel)
        Me.Controls.Add(Me.LookUpEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "giris"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Giriş"
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setgiris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IstifadecilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Setgiris As DorbeNia.setgiris
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IstifadecilerTableAdapter As DorbeNia.setgirisTableAdapters.istifadecilerTableAdapter
End Class
