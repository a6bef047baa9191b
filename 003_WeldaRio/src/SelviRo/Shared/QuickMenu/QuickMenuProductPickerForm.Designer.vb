Imports WeldaRio
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace Global.SelviRo.Shared.QuickMenu

    Partial Class QuickMenuProductPickerForm
        Inherits Form

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                _searchTimer.Dispose()
            End If

            MyBase.Dispose(disposing)
        End Sub

        Private ReadOnly _searchEdit As TextEdit
        Private ReadOnly _searchTimer As Timer
        Private ReadOnly _productsGrid As GridControl
        Private ReadOnly _productsView As GridView
        Private ReadOnly _statusLabel As Label
        Private ReadOnly _selectButton As Button
        Private ReadOnly _cancelButton As Button

    End Class

End Namespace
