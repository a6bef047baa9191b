<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashForm
    Inherits System.Windows.Forms.Form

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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Coltimer = New System.Windows.Forms.Timer(Me.components)
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.TableAdapterManager = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.yuklenirlabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TableAdapterManager.terminalayarTableAdapter = Me.TerminalayarTableAdapter
        Me.TableAdapterManager.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.yuklenirlabel)
        Me.Panel1.Location = New System.Drawing.Point(12, 119)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(951, 285)
        Me.Panel1.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.selviro__1_
        Me.PictureBox1.Location = New System.Drawing.Point(308, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(331, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'yuklenirlabel
        '
        Me.yuklenirlabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yuklenirlabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.yuklenirlabel.Appearance.Options.UseFont = True
        Me.yuklenirlabel.Appearance.Options.UseForeColor = True
        Me.yuklenirlabel.Location = New System.Drawing.Point(421, 200)
        Me.yuklenirlabel.Name = "yuklenirlabel"
        Me.yuklenirlabel.Size = New System.Drawing.Size(101, 21)
        Me.yuklenirlabel.TabIndex = 2
        Me.yuklenirlabel.Text = "yuklenirlabel"
        '
        'SplashForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(951, 644)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelviRo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents yuklenirlabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Coltimer As System.Windows.Forms.Timer
    Friend WithEvents TerminalDataSet As WeldaRio.terminalDataSet
    Friend WithEvents NbaayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NbaayarTableAdapter As WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents TableAdapterManager As WeldaRio.terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TerminalayarTableAdapter As WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter
    Friend WithEvents TerminalayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
