<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class zhesabat
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2ShadowForm1 = New Guna.UI2.WinForms.Guna2ShadowForm(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.DateEdit3 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.DateEdit4 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.ComboBoxEdit1 = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.TableAdapterManager = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.statuslabel1 = New DevExpress.XtraEditors.LabelControl()
        Me.Guna2GradientPanel1 = New Guna.UI2.WinForms.Guna2GradientPanel()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2GradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 20
        Me.Guna2Elipse1.TargetControl = Me
        '
        'DateEdit3
        '
        Me.DateEdit3.CheckedState.Parent = Me.DateEdit3
        Me.DateEdit3.FillColor = System.Drawing.Color.White
        Me.DateEdit3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEdit3.HoverState.Parent = Me.DateEdit3
        Me.DateEdit3.Location = New System.Drawing.Point(145, 135)
        Me.DateEdit3.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DateEdit3.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.ShadowDecoration.Parent = Me.DateEdit3
        Me.DateEdit3.Size = New System.Drawing.Size(274, 43)
        Me.DateEdit3.TabIndex = 0
        Me.DateEdit3.Value = New Date(2024, 11, 23, 15, 48, 0, 575)
        '
        'DateEdit4
        '
        Me.DateEdit4.CheckedState.Parent = Me.DateEdit4
        Me.DateEdit4.FillColor = System.Drawing.Color.White
        Me.DateEdit4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEdit4.HoverState.Parent = Me.DateEdit4
        Me.DateEdit4.Location = New System.Drawing.Point(145, 200)
        Me.DateEdit4.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DateEdit4.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateEdit4.Name = "DateEdit4"
        Me.DateEdit4.ShadowDecoration.Parent = Me.DateEdit4
        Me.DateEdit4.Size = New System.Drawing.Size(274, 41)
        Me.DateEdit4.TabIndex = 0
        Me.DateEdit4.Value = New Date(2024, 11, 23, 15, 38, 32, 839)
        '
        'Guna2Button1
        '
        Me.Guna2Button1.CheckedState.Parent = Me.Guna2Button1
        Me.Guna2Button1.CustomImages.Parent = Me.Guna2Button1
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.HoverState.Parent = Me.Guna2Button1
        Me.Guna2Button1.Location = New System.Drawing.Point(129, 10)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.Parent = Me.Guna2Button1
        Me.Guna2Button1.Size = New System.Drawing.Size(132, 52)
        Me.Guna2Button1.TabIndex = 1
        Me.Guna2Button1.Text = "Təsdiq"
        '
        'Guna2Button2
        '
        Me.Guna2Button2.CheckedState.Parent = Me.Guna2Button2
        Me.Guna2Button2.CustomImages.Parent = Me.Guna2Button2
        Me.Guna2Button2.FillColor = System.Drawing.Color.Red
        Me.Guna2Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button2.ForeColor = System.Drawing.Color.White
        Me.Guna2Button2.HoverState.Parent = Me.Guna2Button2
        Me.Guna2Button2.Location = New System.Drawing.Point(277, 10)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.Parent = Me.Guna2Button2
        Me.Guna2Button2.Size = New System.Drawing.Size(132, 52)
        Me.Guna2Button2.TabIndex = 1
        Me.Guna2Button2.Text = "İmtina"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.BackColor = System.Drawing.Color.Transparent
        Me.ComboBoxEdit1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEdit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEdit1.FocusedColor = System.Drawing.Color.Empty
        Me.ComboBoxEdit1.FocusedState.Parent = Me.ComboBoxEdit1
        Me.ComboBoxEdit1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.ComboBoxEdit1.FormattingEnabled = True
        Me.ComboBoxEdit1.HoverState.Parent = Me.ComboBoxEdit1
        Me.ComboBoxEdit1.ItemHeight = 30
        Me.ComboBoxEdit1.ItemsAppearance.Parent = Me.ComboBoxEdit1
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(145, 59)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.ShadowDecoration.Parent = Me.ComboBoxEdit1
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(274, 36)
        Me.ComboBoxEdit1.TabIndex = 2
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.nbaayarTableAdapter = Me.NbaayarTableAdapter
        Me.TableAdapterManager.terminalayarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(239, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 20)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Z Hesabatı"
        '
        'statuslabel1
        '
        Me.statuslabel1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statuslabel1.Appearance.Options.UseFont = True
        Me.statuslabel1.Location = New System.Drawing.Point(215, 288)
        Me.statuslabel1.Name = "statuslabel1"
        Me.statuslabel1.Size = New System.Drawing.Size(0, 20)
        Me.statuslabel1.TabIndex = 4
        '
        'Guna2GradientPanel1
        '
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2Button1)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2Button2)
        Me.Guna2GradientPanel1.CustomBorderThickness = New System.Windows.Forms.Padding(10)
        Me.Guna2GradientPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2GradientPanel1.Location = New System.Drawing.Point(0, 347)
        Me.Guna2GradientPanel1.Name = "Guna2GradientPanel1"
        Me.Guna2GradientPanel1.ShadowDecoration.Parent = Me.Guna2GradientPanel1
        Me.Guna2GradientPanel1.Size = New System.Drawing.Size(556, 74)
        Me.Guna2GradientPanel1.TabIndex = 5
        '
        'zhesabat
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 421)
        Me.Controls.Add(Me.Guna2GradientPanel1)
        Me.Controls.Add(Me.statuslabel1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.DateEdit4)
        Me.Controls.Add(Me.DateEdit3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "zhesabat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2GradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2ShadowForm1 As Guna.UI2.WinForms.Guna2ShadowForm
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DateEdit4 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents DateEdit3 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents ComboBoxEdit1 As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents NbaayarBindingSource As BindingSource
    Friend WithEvents TerminalDataSet As terminalDataSet
    Friend WithEvents NbaayarTableAdapter As terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents TableAdapterManager As terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents statuslabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Guna2GradientPanel1 As Guna.UI2.WinForms.Guna2GradientPanel
End Class
