Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Class StockMovementDetailPanel
    Inherits XtraUserControl

    Private ReadOnly titleLabel As New LabelControl()
    Private ReadOnly metadataLabel As New LabelControl()
    Private ReadOnly statusLabel As New LabelControl()
    Private ReadOnly closeButton As New SimpleButton()
    Private ReadOnly fullMovementLink As New LinkLabel()

End Class
