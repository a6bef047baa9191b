<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qebzreport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(qebzreport))
        Dim DesignerSettings3 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings()
        Dim DesignerRestrictions2 As FastReport.Design.DesignerRestrictions = New FastReport.Design.DesignerRestrictions()
        Dim EmailSettings2 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings()
        Dim PreviewSettings2 As FastReport.PreviewSettings = New FastReport.PreviewSettings()
        Dim ReportSettings2 As FastReport.ReportSettings = New FastReport.ReportSettings()
        Me.Setqebz = New WeldaRio.setqebz()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.TableAdapterManager1 = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.Qebz_BasliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qebz_BasliqTableAdapter = New WeldaRio.setqebzTableAdapters.Qebz_BasliqTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setqebzTableAdapters.TableAdapterManager()
        Me.Qebz_MehsulTableAdapter = New WeldaRio.setqebzTableAdapters.Qebz_MehsulTableAdapter()
        Me.Qebz_MehsulBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report2 = New FastReport.Report()
        Me.Setayar = New WeldaRio.setayar()
        Me.SirketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SirketTableAdapter = New WeldaRio.setayarTableAdapters.sirketTableAdapter()
        Me.TableAdapterManager2 = New WeldaRio.setayarTableAdapters.TableAdapterManager()
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings()
        Me.GirenbonusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GirenbonusTableAdapter = New WeldaRio.setqebzTableAdapters.GirenbonusTableAdapter()
        Me.KartbonusqaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KartbonusqaliqTableAdapter = New WeldaRio.setqebzTableAdapters.KartbonusqaliqTableAdapter()
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Setqebz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Qebz_BasliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qebz_MehsulBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GirenbonusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Setqebz
        '
        Me.Setqebz.DataSetName = "setqebz"
        Me.Setqebz.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.nbaayarTableAdapter = Nothing
        Me.TableAdapterManager1.terminalayarTableAdapter = Me.TerminalayarTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PreviewControl1
        '
        Me.PreviewControl1.AutoSize = True
        Me.PreviewControl1.BackColor = System.Drawing.Color.White
        Me.PreviewControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PreviewControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewControl1.Buttons = CType((((((((FastReport.PreviewButtons.Print Or FastReport.PreviewButtons.Save) _
            Or FastReport.PreviewButtons.Email) _
            Or FastReport.PreviewButtons.Find) _
            Or FastReport.PreviewButtons.Zoom) _
            Or FastReport.PreviewButtons.Outline) _
            Or FastReport.PreviewButtons.PageSetup) _
            Or FastReport.PreviewButtons.Navigator), FastReport.PreviewButtons)
        Me.PreviewControl1.Clouds = FastReport.PreviewClouds.Colored
        Me.PreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PreviewControl1.Location = New System.Drawing.Point(0, 31)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviewControl1.SaveInitialDirectory = Nothing
        Me.PreviewControl1.Size = New System.Drawing.Size(940, 376)
        Me.PreviewControl1.StatusbarVisible = False
        Me.PreviewControl1.TabIndex = 0
        Me.PreviewControl1.UIStyle = FastReport.Utils.UIStyle.VisualStudio2012Light
        Me.PreviewControl1.UseBackColor = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(940, 31)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton3.Location = New System.Drawing.Point(112, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(56, 27)
        Me.SimpleButton3.TabIndex = 1
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(59, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(53, 27)
        Me.SimpleButton4.TabIndex = 2
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(57, 27)
        Me.SimpleButton2.TabIndex = 0
        '
        'Qebz_BasliqBindingSource
        '
        Me.Qebz_BasliqBindingSource.DataMember = "Qebz-Basliq"
        Me.Qebz_BasliqBindingSource.DataSource = Me.Setqebz
        '
        'Qebz_BasliqTableAdapter
        '
        Me.Qebz_BasliqTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.GirenbonusTableAdapter = Nothing
        Me.TableAdapterManager.sirketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setqebzTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qebz_MehsulTableAdapter
        '
        Me.Qebz_MehsulTableAdapter.ClearBeforeFill = True
        '
        'Qebz_MehsulBindingSource
        '
        Me.Qebz_MehsulBindingSource.DataMember = "Qebz-Mehsul"
        Me.Qebz_MehsulBindingSource.DataSource = Me.Setqebz
        '
        'Report2
        '
        Me.Report2.NeedRefresh = False
        Me.Report2.ReportResourceString = resources.GetString("Report2.ReportResourceString")
        Me.Report2.Tag = Nothing
        Me.Report2.RegisterData(Me.Setqebz, "Setqebz")
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setayar
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.AyarTableAdapter = Nothing
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.kassalarTableAdapter = Nothing
        Me.TableAdapterManager2.sirketTableAdapter = Me.SirketTableAdapter
        Me.TableAdapterManager2.UpdateOrder = WeldaRio.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EnvironmentSettings1
        '
        DesignerSettings3.ApplicationConnection = Nothing
        DesignerSettings3.DefaultFont = New System.Drawing.Font("Arial", 10.0!)
        DesignerSettings3.Icon = Nothing
        DesignerSettings3.Restrictions = DesignerRestrictions2
        DesignerSettings3.ShowInTaskbar = True
        DesignerSettings3.Text = ""
        Me.EnvironmentSettings1.DesignerSettings = DesignerSettings3
        EmailSettings2.Address = ""
        EmailSettings2.Host = ""
        EmailSettings2.MessageTemplate = ""
        EmailSettings2.Name = ""
        EmailSettings2.Password = ""
        EmailSettings2.UserName = ""
        Me.EnvironmentSettings1.EmailSettings = EmailSettings2
        PreviewSettings2.Icon = CType(resources.GetObject("PreviewSettings1.Icon"), System.Drawing.Icon)
        PreviewSettings2.SaveInitialDirectory = Nothing
        PreviewSettings2.Text = ""
        PreviewSettings2.TopMost = True
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings2
        ReportSettings2.ImageLocationRoot = Nothing
        Me.EnvironmentSettings1.ReportSettings = ReportSettings2
        Me.EnvironmentSettings1.UIStyle = FastReport.Utils.UIStyle.VisualStudio2012Light
        Me.EnvironmentSettings1.UseRibbonUI = False
        '
        'GirenbonusBindingSource
        '
        Me.GirenbonusBindingSource.DataMember = "Girenbonus"
        Me.GirenbonusBindingSource.DataSource = Me.Setqebz
        '
        'GirenbonusTableAdapter
        '
        Me.GirenbonusTableAdapter.ClearBeforeFill = True
        '
        'KartbonusqaliqBindingSource
        '
        Me.KartbonusqaliqBindingSource.DataMember = "Kartbonusqaliq"
        Me.KartbonusqaliqBindingSource.DataSource = Me.Setqebz
        '
        'KartbonusqaliqTableAdapter
        '
        Me.KartbonusqaliqTableAdapter.ClearBeforeFill = True
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'qebzreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(940, 407)
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "qebzreport"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Setqebz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Qebz_BasliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qebz_MehsulBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GirenbonusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Setqebz As setqebz
    Friend WithEvents Qebz_BasliqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qebz_BasliqTableAdapter As setqebzTableAdapters.Qebz_BasliqTableAdapter
    Friend WithEvents TableAdapterManager As setqebzTableAdapters.TableAdapterManager
    Friend WithEvents Qebz_MehsulTableAdapter As setqebzTableAdapters.Qebz_MehsulTableAdapter
    Friend WithEvents Qebz_MehsulBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalDataSet As WeldaRio.terminalDataSet
    Friend WithEvents TerminalayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalayarTableAdapter As WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter
    Friend WithEvents TableAdapterManager1 As WeldaRio.terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Report2 As FastReport.Report
    Friend WithEvents Setayar As setayar
    Friend WithEvents SirketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SirketTableAdapter As setayarTableAdapters.sirketTableAdapter
    Friend WithEvents TableAdapterManager2 As setayarTableAdapters.TableAdapterManager
    Friend WithEvents EnvironmentSettings1 As FastReport.EnvironmentSettings
    Friend WithEvents GirenbonusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GirenbonusTableAdapter As setqebzTableAdapters.GirenbonusTableAdapter
    Friend WithEvents KartbonusqaliqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KartbonusqaliqTableAdapter As setqebzTableAdapters.KartbonusqaliqTableAdapter
    Friend WithEvents NbaayarTableAdapter As terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents NbaayarBindingSource As System.Windows.Forms.BindingSource
End Class
