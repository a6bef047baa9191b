Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Class MobilSayimProductPickerForm
    Private ReadOnly _search As New TextEdit()
    Private ReadOnly _grid As New DataGridView()
    Private ReadOnly _timer As New Timer()

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then _timer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
