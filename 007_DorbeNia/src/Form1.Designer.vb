<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True)
        Me.folderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnGetFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRestore = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNewBackup = New DevExpress.XtraEditors.SimpleButton()
        Me.Backupcountspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOpenFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtfolderpath = New DevExpress.XtraEditors.TextEdit()
        Me.labelserver = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.processLabel = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Backupcountspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtfolderpath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplashScreenManager1
        '
        SplashScreenManager1.ClosingDelay = 500
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "Zip Files|*.zip"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnGetFolder)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.btnRestore)
        Me.PanelControl1.Controls.Add(Me.btnNewBackup)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 588)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1005, 48)
        Me.PanelControl1.TabIndex = 15
        '
        'btnGetFolder
        '
        Me.btnGetFolder.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGetFolder.Appearance.Options.UseFont = True
        Me.btnGetFolder.Location = New System.Drawing.Point(401, 6)
        Me.btnGetFolder.Name = "btnGetFolder"
        Me.btnGetFolder.Size = New System.Drawing.Size(170, 34)
        Me.btnGetFolder.TabIndex = 14
        Me.btnGetFolder.Text = "Nüxsə alınan qovluğu aç"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(242, 6)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(153, 34)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "Zip fayıldan bərpa et"
        '
        'btnRestore
        '
        Me.btnRestore.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRestore.Appearance.Options.UseFont = True
        Me.btnRestore.Location = New System.Drawing.Point(148, 5)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(88, 34)
        Me.btnRestore.TabIndex = 1
        Me.btnRestore.Text = "Bərpa et"
        '
        'btnNewBackup
        '
        Me.btnNewBackup.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnNewBackup.Appearance.Options.UseFont = True
        Me.btnNewBackup.Location = New System.Drawing.Point(5, 5)
        Me.btnNewBackup.Name = "btnNewBackup"
        Me.btnNewBackup.Size = New System.Drawing.Size(137, 34)
        Me.btnNewBackup.TabIndex = 0
        Me.btnNewBackup.Text = "Yeni ehtiyat nüxsə"
        '
        'Backupcountspinedit
        '
        Me.Backupcountspinedit.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Backupcountspinedit.Location = New System.Drawing.Point(173, 14)
        Me.Backupcountspinedit.Name = "Backupcountspinedit"
        Me.Backupcountspinedit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backupcountspinedit.Properties.Appearance.Options.UseFont = True
        Me.Backupcountspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Backupcountspinedit.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Backupcountspinedit.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Backupcountspinedit.Size = New System.Drawing.Size(84, 24)
        Me.Backupcountspinedit.TabIndex = 15
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 145)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1005, 384)
        Me.GridControl1.TabIndex = 16
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.Linen
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridView1.OptionsFilter.AllowMRUFilterList = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ShowClearButton = False
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnOpenFolder
        '
        Me.btnOpenFolder.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOpenFolder.Appearance.Options.UseFont = True
        Me.btnOpenFolder.Location = New System.Drawing.Point(186, 14)
        Me.btnOpenFolder.Name = "btnOpenFolder"
        Me.btnOpenFolder.Size = New System.Drawing.Size(88, 28)
        Me.btnOpenFolder.TabIndex = 17
        Me.btnOpenFolder.Text = "Qovluq Seç"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.txtfolderpath)
        Me.PanelControl2.Controls.Add(Me.btnOpenFolder)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1005, 55)
        Me.PanelControl2.TabIndex = 18
        '
        'txtfolderpath
        '
        Me.txtfolderpath.Enabled = False
        Me.txtfolderpath.Location = New System.Drawing.Point(12, 16)
        Me.txtfolderpath.Name = "txtfolderpath"
        Me.txtfolderpath.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtfolderpath.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfolderpath.Properties.Appearance.Options.UseBackColor = True
        Me.txtfolderpath.Properties.Appearance.Options.UseFont = True
        Me.txtfolderpath.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtfolderpath.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtfolderpath.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtfolderpath.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtfolderpath.Size = New System.Drawing.Size(168, 26)
        Me.txtfolderpath.TabIndex = 19
        '
        'labelserver
        '
        Me.labelserver.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelserver.Appearance.ForeColor = System.Drawing.Color.Red
        Me.labelserver.Appearance.Options.UseFont = True
        Me.labelserver.Appearance.Options.UseForeColor = True
        Me.labelserver.Location = New System.Drawing.Point(12, 9)
        Me.labelserver.Name = "labelserver"
        Me.labelserver.Size = New System.Drawing.Size(84, 21)
        Me.labelserver.TabIndex = 22
        Me.labelserver.Text = "labelserver"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.CheckEdit1)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.Backupcountspinedit)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1005, 50)
        Me.PanelControl3.TabIndex = 21
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(289, 14)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Ana ekranda nüxsə məlumatların göstərilməsi"
        Me.CheckEdit1.Size = New System.Drawing.Size(347, 21)
        Me.CheckEdit1.TabIndex = 17
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(147, 17)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "Saxlanılacaq Nüxsə Sayı"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 565)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1005, 23)
        Me.ProgressBar1.TabIndex = 20
        '
        'processLabel
        '
        Me.processLabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.processLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.processLabel.Appearance.Options.UseFont = True
        Me.processLabel.Appearance.Options.UseForeColor = True
        Me.processLabel.Appearance.Options.UseTextOptions = True
        Me.processLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.processLabel.AutoEllipsis = True
        Me.processLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.processLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.processLabel.Location = New System.Drawing.Point(0, 529)
        Me.processLabel.Name = "processLabel"
        Me.processLabel.Size = New System.Drawing.Size(1005, 36)
        Me.processLabel.TabIndex = 21
        Me.processLabel.Text = "Proesess"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.labelserver)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 105)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1005, 40)
        Me.PanelControl4.TabIndex = 22
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 636)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.processLabel)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nüxsələmə"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Backupcountspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.txtfolderpath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents folderBrowserDialog1 As FolderBrowserDialog
    Private WithEvents openFileDialog1 As OpenFileDialog
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnNewBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRestore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpenFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnGetFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtfolderpath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents processLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Backupcountspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents labelserver As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
End Class
