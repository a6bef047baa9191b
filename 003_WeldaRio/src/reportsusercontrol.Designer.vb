<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportsusercontrol
    Inherits System.Windows.Forms.UserControl

    'UserControl Dispose edir, komponent siyahısını təmizləyir.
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

    'Windows Form Designer üçün tələb olunur
    Private components As System.ComponentModel.IContainer

    'QEYD: Aşağıdakı prosedur Windows Form Designer üçün tələb olunur.
    'Onu Windows Form Designer istifadə edərək dəyişdirmək olar.  
    'Məlumat kodu redaktoru istifadə edərək onu dəyişdirməyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reportsusercontrol))
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QovluğuAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DizaynEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.Report1 = New FastReport.Report()
        Me.DbsetReports = New WeldaRio.DbsetReports()
        Me.PQaime_satis_hesabatTableAdapter = New WeldaRio.DbsetReportsTableAdapters.pQaime_satis_hesabatTableAdapter()
        Me.PQaime_Satici_ToplamTableAdapter = New WeldaRio.DbsetReportsTableAdapters.pQaime_Satici_ToplamTableAdapter()
        Me.PSatisRapor_en_cok_satanTableAdapter = New WeldaRio.DbsetReportsTableAdapters.pSatisRapor_en_cok_satanTableAdapter()
        Me.PQaime_satis_hesabat_istifadeciTableAdapter = New WeldaRio.DbsetReportsTableAdapters.pQaime_satis_hesabat_istifadeciTableAdapter()
        Me.Satis_qaytarilan_mehsullar_RaporuTableAdapter = New WeldaRio.DbsetReportsTableAdapters.satis_qaytarilan_mehsullar_RaporuTableAdapter()
        Me.PSatilanmehsullarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PSatilanmehsullarTableAdapter = New WeldaRio.DbsetReportsTableAdapters.pSatilanmehsullarTableAdapter()
        Me.TableAdapterManager = New WeldaRio.DbsetReportsTableAdapters.TableAdapterManager()
        Me.PsaticisatilanmehsullarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PsaticisatilanmehsullarTableAdapter = New WeldaRio.DbsetReportsTableAdapters.psaticisatilanmehsullarTableAdapter()
        Me.Satici_satilan_toplamliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Satici_satilan_toplamliTableAdapter = New WeldaRio.DbsetReportsTableAdapters.satici_satilan_toplamliTableAdapter()
        Me.DbsetReports1 = New WeldaRio.DbsetReports()
        Me.TbsatisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbsatisTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbsatisTableAdapter()
        Me.TbpartnyorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbpartnyorTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbpartnyorTableAdapter()
        Me.TbkassaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbkassaTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbkassaTableAdapter()
        Me.TbalisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbalisTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbalisTableAdapter()
        Me.TbmalqaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbmalqaliqTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbmalqaliqTableAdapter()
        Me.TbxerclerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbxerclerTableAdapter = New WeldaRio.DbsetReportsTableAdapters.TbxerclerTableAdapter()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbsetReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSatilanmehsullarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PsaticisatilanmehsullarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Satici_satilan_toplamliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbsetReports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbsatisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbpartnyorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbkassaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbalisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbmalqaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxerclerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxControl1.Appearance.Options.UseFont = True
        Me.ListBoxControl1.AppearanceSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ListBoxControl1.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListBoxControl1.AppearanceSelected.ForeColor = System.Drawing.Color.White
        Me.ListBoxControl1.AppearanceSelected.Options.UseBackColor = True
        Me.ListBoxControl1.AppearanceSelected.Options.UseFont = True
        Me.ListBoxControl1.AppearanceSelected.Options.UseForeColor = True
        Me.ListBoxControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBoxControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBoxControl1.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Standard
        Me.ListBoxControl1.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(246, 574)
        Me.ListBoxControl1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.QovluğuAçToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.SiyahınıYeniləToolStripMenuItem, Me.ToolStripSeparator4, Me.DizaynEtToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 94)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(146, 6)
        '
        'QovluğuAçToolStripMenuItem
        '
        Me.QovluğuAçToolStripMenuItem.Name = "QovluğuAçToolStripMenuItem"
        Me.QovluğuAçToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.QovluğuAçToolStripMenuItem.Text = "Qovluğu Aç"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(146, 6)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(146, 6)
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(146, 6)
        '
        'DizaynEtToolStripMenuItem
        '
        Me.DizaynEtToolStripMenuItem.Name = "DizaynEtToolStripMenuItem"
        Me.DizaynEtToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DizaynEtToolStripMenuItem.Text = "Dizayn Et"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.HyperlinkLabelControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.btnPrint)
        Me.PanelControl1.Controls.Add(Me.ComboBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(246, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(848, 67)
        Me.PanelControl1.TabIndex = 1
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HyperlinkLabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperlinkLabelControl1.Appearance.Options.UseFont = True
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(766, 15)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(77, 20)
        Me.HyperlinkLabelControl1.TabIndex = 54
        Me.HyperlinkLabelControl1.Text = "Əsas Menü"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(541, 18)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(55, 21)
        Me.SimpleButton1.TabIndex = 52
        Me.SimpleButton1.Text = "Yenile"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(413, 19)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit2.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.DateEdit2.Properties.CalendarView = CType(5, DevExpress.XtraEditors.Repository.CalendarView)
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Size = New System.Drawing.Size(122, 20)
        Me.DateEdit2.TabIndex = 51
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(287, 19)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.DateEdit1.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.DateEdit1.Properties.CalendarTimeProperties.SuppressMouseEventOnOuterMouseClick = True
        Me.DateEdit1.Properties.CalendarView = CType(5, DevExpress.XtraEditors.Repository.CalendarView)
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Size = New System.Drawing.Size(120, 20)
        Me.DateEdit1.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Printer"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(225, 17)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(45, 21)
        Me.btnPrint.TabIndex = 48
        Me.btnPrint.Text = "Cap Et"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(59, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox1.TabIndex = 47
        '
        'PreviewControl1
        '
        Me.PreviewControl1.BackColor = System.Drawing.Color.White
        Me.PreviewControl1.Clouds = FastReport.PreviewClouds.None
        Me.PreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewControl1.Exports = CType(50331646, FastReport.PreviewExports)
        Me.PreviewControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PreviewControl1.Location = New System.Drawing.Point(246, 67)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviewControl1.SaveInitialDirectory = Nothing
        Me.PreviewControl1.Size = New System.Drawing.Size(848, 507)
        Me.PreviewControl1.TabIndex = 2
        Me.PreviewControl1.ToolbarVisible = False
        Me.PreviewControl1.UIStyle = CType(5, FastReport.Utils.UIStyle)
        Me.PreviewControl1.UseBackColor = True
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'DbsetReports
        '
        Me.DbsetReports.DataSetName = "DbsetReports"
        Me.DbsetReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PQaime_satis_hesabatTableAdapter
        '
        Me.PQaime_satis_hesabatTableAdapter.ClearBeforeFill = True
        '
        'PQaime_Satici_ToplamTableAdapter
        '
        Me.PQaime_Satici_ToplamTableAdapter.ClearBeforeFill = True
        '
        'PSatisRapor_en_cok_satanTableAdapter
        '
        Me.PSatisRapor_en_cok_satanTableAdapter.ClearBeforeFill = True
        '
        'PQaime_satis_hesabat_istifadeciTableAdapter
        '
        Me.PQaime_satis_hesabat_istifadeciTableAdapter.ClearBeforeFill = True
        '
        'Satis_qaytarilan_mehsullar_RaporuTableAdapter
        '
        Me.Satis_qaytarilan_mehsullar_RaporuTableAdapter.ClearBeforeFill = True
        '
        'PSatilanmehsullarBindingSource
        '
        Me.PSatilanmehsullarBindingSource.DataMember = "pSatilanmehsullar"
        Me.PSatilanmehsullarBindingSource.DataSource = Me.DbsetReports
        '
        'PSatilanmehsullarTableAdapter
        '
        Me.PSatilanmehsullarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.DbsetReportsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PsaticisatilanmehsullarBindingSource
        '
        Me.PsaticisatilanmehsullarBindingSource.DataMember = "psaticisatilanmehsullar"
        Me.PsaticisatilanmehsullarBindingSource.DataSource = Me.DbsetReports
        '
        'PsaticisatilanmehsullarTableAdapter
        '
        Me.PsaticisatilanmehsullarTableAdapter.ClearBeforeFill = True
        '
        'Satici_satilan_toplamliBindingSource
        '
        Me.Satici_satilan_toplamliBindingSource.DataMember = "satici_satilan_toplamli"
        Me.Satici_satilan_toplamliBindingSource.DataSource = Me.DbsetReports
        '
        'Satici_satilan_toplamliTableAdapter
        '
        Me.Satici_satilan_toplamliTableAdapter.ClearBeforeFill = True
        '
        'DbsetReports1
        '
        Me.DbsetReports1.DataSetName = "DbsetReports"
        Me.DbsetReports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbsatisBindingSource
        '
        Me.TbsatisBindingSource.DataMember = "Tbsatis"
        Me.TbsatisBindingSource.DataSource = Me.DbsetReports1
        '
        'TbsatisTableAdapter
        '
        Me.TbsatisTableAdapter.ClearBeforeFill = True
        '
        'TbpartnyorBindingSource
        '
        Me.TbpartnyorBindingSource.DataMember = "Tbpartnyor"
        Me.TbpartnyorBindingSource.DataSource = Me.DbsetReports1
        '
        'TbpartnyorTableAdapter
        '
        Me.TbpartnyorTableAdapter.ClearBeforeFill = True
        '
        'TbkassaBindingSource
        '
        Me.TbkassaBindingSource.DataMember = "Tbkassa"
        Me.TbkassaBindingSource.DataSource = Me.DbsetReports1
        '
        'TbkassaTableAdapter
        '
        Me.TbkassaTableAdapter.ClearBeforeFill = True
        '
        'TbalisBindingSource
        '
        Me.TbalisBindingSource.DataMember = "Tbalis"
        Me.TbalisBindingSource.DataSource = Me.DbsetReports1
        '
        'TbalisTableAdapter
        '
        Me.TbalisTableAdapter.ClearBeforeFill = True
        '
        'TbmalqaliqBindingSource
        '
        Me.TbmalqaliqBindingSource.DataMember = "Tbmalqaliq"
        Me.TbmalqaliqBindingSource.DataSource = Me.DbsetReports1
        '
        'TbmalqaliqTableAdapter
        '
        Me.TbmalqaliqTableAdapter.ClearBeforeFill = True
        '
        'TbxerclerBindingSource
        '
        Me.TbxerclerBindingSource.DataMember = "Tbxercler"
        Me.TbxerclerBindingSource.DataSource = Me.DbsetReports1
        '
        'TbxerclerTableAdapter
        '
        Me.TbxerclerTableAdapter.ClearBeforeFill = True
        '
        'reportsusercontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.Name = "reportsusercontrol"
        Me.Size = New System.Drawing.Size(1094, 574)
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbsetReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSatilanmehsullarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PsaticisatilanmehsullarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Satici_satilan_toplamliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbsetReports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbsatisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbpartnyorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbkassaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbalisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbmalqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxerclerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents btnPrint As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents QovluğuAçToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents DizaynEtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DbsetReports As DbsetReports
    Friend WithEvents PQaime_satis_hesabatTableAdapter As DbsetReportsTableAdapters.pQaime_satis_hesabatTableAdapter
    Friend WithEvents PQaime_Satici_ToplamTableAdapter As DbsetReportsTableAdapters.pQaime_Satici_ToplamTableAdapter
    Private WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents PSatisRapor_en_cok_satanTableAdapter As DbsetReportsTableAdapters.pSatisRapor_en_cok_satanTableAdapter
    Friend WithEvents PQaime_satis_hesabat_istifadeciTableAdapter As DbsetReportsTableAdapters.pQaime_satis_hesabat_istifadeciTableAdapter
    Friend WithEvents Satis_qaytarilan_mehsullar_RaporuTableAdapter As DbsetReportsTableAdapters.satis_qaytarilan_mehsullar_RaporuTableAdapter
    Friend WithEvents PSatilanmehsullarBindingSource As BindingSource
    Friend WithEvents PSatilanmehsullarTableAdapter As DbsetReportsTableAdapters.pSatilanmehsullarTableAdapter
    Friend WithEvents TableAdapterManager As DbsetReportsTableAdapters.TableAdapterManager
    Friend WithEvents HyperlinkLabelControl1 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents PsaticisatilanmehsullarBindingSource As BindingSource
    Friend WithEvents PsaticisatilanmehsullarTableAdapter As DbsetReportsTableAdapters.psaticisatilanmehsullarTableAdapter
    Friend WithEvents Satici_satilan_toplamliBindingSource As BindingSource
    Friend WithEvents Satici_satilan_toplamliTableAdapter As DbsetReportsTableAdapters.satici_satilan_toplamliTableAdapter
    Friend WithEvents TbxerclerBindingSource As BindingSource
    Friend WithEvents DbsetReports1 As DbsetReports
    Friend WithEvents TbsatisBindingSource As BindingSource
    Friend WithEvents TbsatisTableAdapter As DbsetReportsTableAdapters.TbsatisTableAdapter
    Friend WithEvents TbpartnyorBindingSource As BindingSource
    Friend WithEvents TbpartnyorTableAdapter As DbsetReportsTableAdapters.TbpartnyorTableAdapter
    Friend WithEvents TbkassaBindingSource As BindingSource
    Friend WithEvents TbkassaTableAdapter As DbsetReportsTableAdapters.TbkassaTableAdapter
    Friend WithEvents TbalisBindingSource As BindingSource
    Friend WithEvents TbalisTableAdapter As DbsetReportsTableAdapters.TbalisTableAdapter
    Friend WithEvents TbmalqaliqBindingSource As BindingSource
    Friend WithEvents TbmalqaliqTableAdapter As DbsetReportsTableAdapters.TbmalqaliqTableAdapter
    Friend WithEvents TbxerclerTableAdapter As DbsetReportsTableAdapters.TbxerclerTableAdapter
End Class
