Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Public Class SifarisHazirlamaSecimForm
    Inherits XtraForm

    Private ReadOnly stockLimitSpin As New NumericUpDown()
    Private ReadOnly orderQuantitySpin As New NumericUpDown()
    Private ReadOnly salesModeCombo As New ComboBox()
    Private ReadOnly includeWithoutSupplierCheck As New CheckBox()
    Private ReadOnly applyButton As New Button()
    Private ReadOnly closeButton As New Button()
End Class
