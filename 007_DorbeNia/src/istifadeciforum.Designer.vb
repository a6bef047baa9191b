<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class istifadeciforum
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
        Me.Istifadecicontrol1 = New DorbeNia.istifadecicontrol()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Istifadecicontrol1
        '
        Me.Istifadecicontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Istifadecicontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Istifadecicontrol1.Name = "Istifadecicontrol1"
        Me.Istifadecicontrol1.Size = New System.Drawing.Size(963, 476)
        Me.Istifadecicontrol1.TabIndex = 0
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(465, 13)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "İşarə qoysanız programı bir defeden cox aca biləcəksiniz"
        Me.CheckEdit2.Size = New System.Drawing.Size(473, 19)
        Me.CheckEdit2.TabIndex = 11
        '
        'istifadeciforum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 476)
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.Istifadecicontrol1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "istifadeciforum"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "İstifadəçilər"
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Istifadecicontrol1 As istifadecicontrol
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
End Class
