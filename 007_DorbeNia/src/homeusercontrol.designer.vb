Partial Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tblRoot = New TableLayoutPanel()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lblHeaderTitle = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeaderSub = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeaderChip = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrencyRate = New DevExpress.XtraEditors.LabelControl()
        Me.tblKpi = New TableLayoutPanel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelsales = New Label()
        Me.Label1 = New Label()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelnagdvalue = New Label()
        Me.Label4 = New Label()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelnagdsizvalue = New Label()
        Me.Label6 = New Label()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelbonusvalue = New Label()
        Me.Label8 = New Label()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelmustericount = New Label()
        Me.Labelmuster = New Label()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Labelmenfetvalue = New Label()
        Me.Labelmenfetlabel = New Label()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.tblAdmin = New TableLayoutPanel()
        Me.tblAdminTop = New TableLayoutPanel()
        Me.tblAdminBottom = New TableLayoutPanel()
        Me.pnlRisk = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblRiskLayout = New TableLayoutPanel()
        Me.pnlAnalytics = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblAnalyticsLayout = New TableLayoutPanel()
        Me.tblAnalyticsGrid = New TableLayoutPanel()
        Me.flpA11 = New FlowLayoutPanel()
        Me.flpA21 = New FlowLayoutPanel()
        Me.flpA31 = New FlowLayoutPanel()
        Me.pnlTopProducts = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblTopProductsLayout = New TableLayoutPanel()
        Me.lblTopProductsTitle = New Label()
        Me.lbl2 = New Label()
        Me.lbl4 = New Label()
        Me.pnlWeakSold = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblWeakSoldLayout = New TableLayoutPanel()
        Me.lblWeakSoldTitle = New Label()
        Me.la1 = New Label()
        Me.la2 = New Label()
        Me.pnlStaffCash = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblStaffLayout = New TableLayoutPanel()
        Me.lblStaffTitle = New Label()
        Me.pnlSystem = New Guna.UI2.WinForms.Guna2Panel()
        Me.tblSystemLayout = New TableLayoutPanel()
        Me.lblSystemTitle = New Label()
        Me.flpSystemPrinter = New FlowLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl1 = New Label()
        Me.lbl5 = New Label()
        Me.lbl3 = New Label()
        Me.la5 = New Label()
        Me.la4 = New Label()
        Me.la3 = New Label()
        Me.cq1 = New DevExpress.XtraEditors.LabelControl()
        Me.sq1 = New DevExpress.XtraEditors.LabelControl()
        Me.aq1 = New DevExpress.XtraEditors.LabelControl()
        Me.Labelbuay = New DevExpress.XtraEditors.LabelControl()
        Me.Labelbuaymenfeet = New DevExpress.XtraEditors.LabelControl()
        Me.lblA31Text = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.stokdeyerlbl = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'tblRoot
        '
        Me.tblRoot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblRoot.ColumnCount = 1
        Me.tblRoot.RowCount = 3
        Me.tblRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.tblRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.tblRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblRoot.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tblRoot.Controls.Add(Me.tblKpi, 0, 1)
        Me.tblRoot.Controls.Add(Me.tblAdmin, 0, 2)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Controls.Add(Me.lblHeaderTitle)
        Me.pnlHeader.Controls.Add(Me.lblHeaderSub)
        Me.pnlHeader.Controls.Add(Me.lblHeaderChip)
        Me.pnlHeader.Controls.Add(Me.lblCurrencyRate)
        Me.lblHeaderTitle.Location = New System.Drawing.Point(8, 6)
        Me.lblHeaderSub.Location = New System.Drawing.Point(8, 34)
        '
        'tblKpi
        '
        Me.tblKpi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblKpi.ColumnCount = 3
        Me.tblKpi.RowCount = 2
        Me.tblKpi.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblKpi.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblKpi.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblKpi.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblKpi.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel1, 0, 0)
        Me.Guna2CustomGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelsales.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelsales.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelsales.Text = "--"
        Me.Labelbuay.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Labelbuay)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Labelsales)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Label1)
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel6, 1, 0)
        Me.Guna2CustomGradientPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Labelmenfetlabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelmenfetvalue.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelmenfetvalue.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelmenfetvalue.Text = "--"
        Me.Labelbuaymenfeet.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Labelbuaymenfeet)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Labelmenfetvalue)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Labelmenfetlabel)
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel2, 2, 0)
        Me.Guna2CustomGradientPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelnagdvalue.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelnagdvalue.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelnagdvalue.Text = "--"
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Labelnagdvalue)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Label4)
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel3, 0, 1)
        Me.Guna2CustomGradientPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelnagdsizvalue.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelnagdsizvalue.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelnagdsizvalue.Text = "--"
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Labelnagdsizvalue)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label6)
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel4, 1, 1)
        Me.Guna2CustomGradientPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelbonusvalue.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelbonusvalue.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelbonusvalue.Text = "--"
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Labelbonusvalue)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Label8)
        Me.tblKpi.Controls.Add(Me.Guna2CustomGradientPanel5, 2, 1)
        Me.Guna2CustomGradientPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Labelmuster.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelmustericount.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelmustericount.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Labelmustericount.Text = "--"
        Me.lblA31Text.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.lblA31Text)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Labelmustericount)
        Me.Guna2CustomGradientPanel5.Controls.Add(Me.Labelmuster)
        '
        'tblAdmin
        '
        Me.tblAdmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAdmin.ColumnCount = 1
        Me.tblAdmin.RowCount = 2
        Me.tblAdmin.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAdmin.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAdmin.Controls.Add(Me.tblAdminTop, 0, 0)
        Me.tblAdmin.Controls.Add(Me.tblAdminBottom, 0, 1)
        '
        'tblAdminTop
        '
        Me.tblAdminTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAdminTop.ColumnCount = 2
        Me.tblAdminTop.RowCount = 1
        Me.tblAdminTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAdminTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAdminTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblAdminTop.Controls.Add(Me.pnlAnalytics, 0, 0)
        Me.tblAdminTop.Controls.Add(Me.pnlRisk, 1, 0)
        '
        'tblAdminBottom
        '
        Me.tblAdminBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAdminBottom.ColumnCount = 4
        Me.tblAdminBottom.RowCount = 1
        Me.tblAdminBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblAdminBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblAdminBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblAdminBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblAdminBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblAdminBottom.Controls.Add(Me.pnlTopProducts, 0, 0)
        Me.tblAdminBottom.Controls.Add(Me.pnlWeakSold, 1, 0)
        Me.tblAdminBottom.Controls.Add(Me.pnlStaffCash, 2, 0)
        Me.tblAdminBottom.Controls.Add(Me.pnlSystem, 3, 0)
        Me.pnlAnalytics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRisk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTopProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlWeakSold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlStaffCash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSystem.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tblAnalyticsLayout
        '
        Me.tblAnalyticsLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAnalyticsLayout.ColumnCount = 1
        Me.tblAnalyticsLayout.RowCount = 2
        Me.tblAnalyticsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblAnalyticsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblAnalyticsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.pnlAnalytics.Controls.Add(Me.tblAnalyticsLayout)
        Me.tblAnalyticsLayout.Controls.Add(Me.LabelControl1, 0, 0)
        '
        'tblAnalyticsGrid
        '
        Me.tblAnalyticsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAnalyticsGrid.ColumnCount = 1
        Me.tblAnalyticsGrid.RowCount = 3
        Me.tblAnalyticsGrid.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblAnalyticsGrid.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblAnalyticsGrid.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblAnalyticsGrid.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.tblAnalyticsLayout.Controls.Add(Me.tblAnalyticsGrid, 0, 1)
        Me.flpA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAnalyticsGrid.Controls.Add(Me.flpA11, 0, 0)
        Me.flpA11.Controls.Add(Me.aq1)
        Me.flpA21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAnalyticsGrid.Controls.Add(Me.flpA21, 0, 1)
        Me.flpA21.Controls.Add(Me.sq1)
        Me.flpA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblAnalyticsGrid.Controls.Add(Me.flpA31, 0, 2)
        Me.flpA31.Controls.Add(Me.cq1)
        Me.flpA31.Controls.Add(Me.stokdeyerlbl)
        '
        'tblRiskLayout
        '
        Me.tblRiskLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblRiskLayout.ColumnCount = 1
        Me.tblRiskLayout.RowCount = 3
        Me.tblRiskLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblRiskLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblRiskLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblRiskLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.pnlRisk.Controls.Add(Me.tblRiskLayout)
        Me.tblRiskLayout.Controls.Add(Me.LabelControl2, 0, 0)
        Me.tblRiskLayout.Controls.Add(Me.LabelControl3, 0, 1)
        '
        'tblTopProductsLayout
        '
        Me.tblTopProductsLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblTopProductsLayout.ColumnCount = 1
        Me.tblTopProductsLayout.RowCount = 6
        Me.tblTopProductsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblTopProductsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.pnlTopProducts.Controls.Add(Me.tblTopProductsLayout)
        Me.tblTopProductsLayout.Controls.Add(Me.lblTopProductsTitle, 0, 0)
        Me.tblTopProductsLayout.Controls.Add(Me.lbl1, 0, 1)
        Me.tblTopProductsLayout.Controls.Add(Me.lbl2, 0, 2)
        Me.tblTopProductsLayout.Controls.Add(Me.lbl3, 0, 3)
        Me.tblTopProductsLayout.Controls.Add(Me.lbl4, 0, 4)
        Me.tblTopProductsLayout.Controls.Add(Me.lbl5, 0, 5)
        '
        'tblWeakSoldLayout
        '
        Me.tblWeakSoldLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblWeakSoldLayout.ColumnCount = 1
        Me.tblWeakSoldLayout.RowCount = 6
        Me.tblWeakSoldLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblWeakSoldLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.pnlWeakSold.Controls.Add(Me.tblWeakSoldLayout)
        Me.tblWeakSoldLayout.Controls.Add(Me.lblWeakSoldTitle, 0, 0)
        Me.tblWeakSoldLayout.Controls.Add(Me.la1, 0, 1)
        Me.tblWeakSoldLayout.Controls.Add(Me.la2, 0, 2)
        Me.tblWeakSoldLayout.Controls.Add(Me.la3, 0, 3)
        Me.tblWeakSoldLayout.Controls.Add(Me.la4, 0, 4)
        Me.tblWeakSoldLayout.Controls.Add(Me.la5, 0, 5)
        '
        'tblStaffLayout
        '
        Me.tblStaffLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblStaffLayout.ColumnCount = 1
        Me.tblStaffLayout.RowCount = 2
        Me.tblStaffLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblStaffLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblStaffLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.pnlStaffCash.Controls.Add(Me.tblStaffLayout)
        Me.tblStaffLayout.Controls.Add(Me.lblStaffTitle, 0, 0)
        '
        'tblSystemLayout
        '
        Me.tblSystemLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblSystemLayout.ColumnCount = 1
        Me.tblSystemLayout.RowCount = 2
        Me.tblSystemLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblSystemLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblSystemLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.pnlSystem.Controls.Add(Me.tblSystemLayout)
        Me.tblSystemLayout.Controls.Add(Me.lblSystemTitle, 0, 0)
        Me.tblSystemLayout.Controls.Add(Me.flpSystemPrinter, 0, 1)
        Me.flpSystemPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'homeusercontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblRoot)
        Me.Name = "homeusercontrol"
        Me.Size = New System.Drawing.Size(1200, 760)
        Me.ResumeLayout(False)
    End Sub


    Friend WithEvents tblRoot As TableLayoutPanel
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblHeaderTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHeaderSub As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHeaderChip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrencyRate As DevExpress.XtraEditors.LabelControl

    Friend WithEvents tblKpi As TableLayoutPanel

    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelsales As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelnagdvalue As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelnagdsizvalue As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelbonusvalue As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Guna2CustomGradientPanel5 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelmustericount As Label
    Friend WithEvents Labelmuster As Label
    Friend WithEvents Guna2CustomGradientPanel6 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Labelmenfetvalue As Label
    Friend WithEvents Labelmenfetlabel As Label
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents tblAdmin As TableLayoutPanel
    Friend WithEvents tblAdminTop As TableLayoutPanel
    Friend WithEvents tblAdminBottom As TableLayoutPanel
    Friend WithEvents pnlRisk As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblRiskLayout As TableLayoutPanel
    Friend WithEvents pnlAnalytics As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblAnalyticsLayout As TableLayoutPanel
    Friend WithEvents tblAnalyticsGrid As TableLayoutPanel
    Friend WithEvents flpA11 As FlowLayoutPanel
    Friend WithEvents flpA21 As FlowLayoutPanel
    Friend WithEvents flpA31 As FlowLayoutPanel
    Friend WithEvents pnlTopProducts As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblTopProductsLayout As TableLayoutPanel
    Friend WithEvents lblTopProductsTitle As Label
    Friend WithEvents lbl2 As Label
    Friend WithEvents lbl4 As Label
    Friend WithEvents pnlWeakSold As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblWeakSoldLayout As TableLayoutPanel
    Friend WithEvents lblWeakSoldTitle As Label
    Friend WithEvents la1 As Label
    Friend WithEvents la2 As Label
    Friend WithEvents pnlStaffCash As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblStaffLayout As TableLayoutPanel
    Friend WithEvents lblStaffTitle As Label
    Friend WithEvents pnlSystem As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents tblSystemLayout As TableLayoutPanel
    Friend WithEvents lblSystemTitle As Label
    Friend WithEvents flpSystemPrinter As FlowLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl1 As Label
    Friend WithEvents lbl5 As Label
    Friend WithEvents lbl3 As Label
    Friend WithEvents la5 As Label
    Friend WithEvents la4 As Label
    Friend WithEvents la3 As Label
    Friend WithEvents cq1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sq1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents aq1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Labelbuay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Labelbuaymenfeet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblA31Text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents stokdeyerlbl As DevExpress.XtraEditors.LabelControl
End Class
