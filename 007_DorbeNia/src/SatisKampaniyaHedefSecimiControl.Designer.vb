Partial Class SatisKampaniyaHedefSecimiControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            _searchTimer.Stop()
            RemoveHandler _searchTimer.Tick, AddressOf SearchTimerTick
            _searchTimer.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private ReadOnly _searchEdit As DevExpress.XtraEditors.TextEdit
    Private ReadOnly _searchTimer As System.Windows.Forms.Timer
    Private ReadOnly _selectAllButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _clearButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _availableGrid As System.Windows.Forms.DataGridView
    Private ReadOnly _selectedGrid As System.Windows.Forms.DataGridView
    Private ReadOnly _countLabel As System.Windows.Forms.Label
    Private ReadOnly _emptyLabel As System.Windows.Forms.Label
End Class
