Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Class ModernReportGridForm
    Inherits XtraForm

    Private ReadOnly dateStart As New DateEdit()
    Private ReadOnly dateEnd As New DateEdit()
    Private ReadOnly timeStart As New TimeEdit()
    Private ReadOnly timeEnd As New TimeEdit()
    Private ReadOnly applyButton As New SimpleButton()
    Private ReadOnly todayButton As New SimpleButton()
    Private ReadOnly periodButton As New SimpleButton()
    Private ReadOnly exportButton As New SimpleButton()
    Private ReadOnly printButton As New SimpleButton()
    Private ReadOnly detailButton As New SimpleButton()
    Private ReadOnly titleLabel As New Label()
    Private ReadOnly statusLabel As New Label()
    Private ReadOnly insightLabel As New Label()
    Private ReadOnly loadingLabel As New Label()
    Private ReadOnly loadingProgress As New MarqueeProgressBarControl()
    Private ReadOnly metricPanel As New TableLayoutPanel()
    Private ReadOnly actionPanel As New FlowLayoutPanel()
    Private ReadOnly periodMenu As New ContextMenuStrip()
    Private ReadOnly exportMenu As New ContextMenuStrip()

    Protected ReadOnly Grid As New GridControl()
    Protected ReadOnly View As New GridView()

    Private rootLayout As TableLayoutPanel
    Private insightPanel As Panel
    Private contentHost As Panel
    Private loadingOverlay As Panel
    Private optionsPanelControl As Control
    Private headerFilterPanel As FlowLayoutPanel
End Class
