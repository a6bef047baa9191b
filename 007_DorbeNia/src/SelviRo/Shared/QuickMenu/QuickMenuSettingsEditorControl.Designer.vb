Imports DorbeNia
Namespace Global.SelviRo.Shared.QuickMenu

    Partial Class QuickMenuSettingsEditorControl
        Inherits UserControl

#Region "Fields"
        Private ReadOnly _enabledCheck As CheckBox
        Private ReadOnly _positionCombo As ComboBox
        Private ReadOnly _showPriceCheck As CheckBox
        Private ReadOnly _rowsNumeric As NumericUpDown
        Private ReadOnly _columnsNumeric As NumericUpDown
        Private ReadOnly _buttonHeightNumeric As NumericUpDown
        Private ReadOnly _panelWidthNumeric As NumericUpDown
        Private ReadOnly _themeCombo As ComboBox
        Private ReadOnly _buttonColorButton As Button
        Private ReadOnly _fontColorButton As Button
        Private ReadOnly _resetColorsButton As Button
        Private ReadOnly _standardSettingsButton As Button
        Private ReadOnly _saveButton As Button
        Private ReadOnly _reloadButton As Button
        Private ReadOnly _statusLabel As Label
        Private ReadOnly _preview As QuickMenuGridControl

        Private ReadOnly _slotContextMenu As ContextMenuStrip
        Private ReadOnly _changeSlotMenuItem As ToolStripMenuItem
        Private ReadOnly _clearSlotMenuItem As ToolStripMenuItem
#End Region

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _slotContextMenu.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
