Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class HostingDiagnosticsForm

    Private ReadOnly _header As New Label
    Private ReadOnly _diagnosis As New Label
    Private ReadOnly _endpointPanel As New TableLayoutPanel
    Private ReadOnly _endpointValue As New Label
    Private ReadOnly _endpointState As New Label
    Private ReadOnly _grid As New DataGridView
    Private ReadOnly _details As New TextBox
    Private ReadOnly _refreshButton As New SimpleButton
    Private ReadOnly _repairButton As New SimpleButton
    Private ReadOnly _openLogsButton As New SimpleButton
    Private ReadOnly _closeButton As New SimpleButton

End Class
