Partial Class frmSatisKampaniyaWizard
    Inherits DevExpress.XtraEditors.XtraForm

    Private ReadOnly _stepLabel As Label
    Private ReadOnly _stepTitleLabel As Label
    Private ReadOnly _contentHost As Panel
    Private ReadOnly _backButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _nextButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _saveButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _publishButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _cancelButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _busyLabel As Label

    Private ReadOnly _nameText As TextBox
    Private ReadOnly _descriptionText As TextBox
    Private ReadOnly _targetTypeCombo As ComboBox
    Private ReadOnly _targetSelector As SatisKampaniyaHedefSecimiControl
    Private ReadOnly _allProductsInfo As Panel
    Private ReadOnly _discountTypeCombo As ComboBox
    Private ReadOnly _discountValue As NumericUpDown
    Private ReadOnly _discountValueLabel As Label
    Private ReadOnly _discountValueUnitLabel As Label
    Private ReadOnly _discountExampleLabel As Label
    Private ReadOnly _minimumQuantityCheck As CheckBox
    Private ReadOnly _minimumQuantity As NumericUpDown
    Private ReadOnly _minimumQuantityExampleLabel As Label
    Private ReadOnly _minimumBasketCheck As CheckBox
    Private ReadOnly _minimumBasket As NumericUpDown
    Private ReadOnly _minimumBasketExampleLabel As Label
    Private ReadOnly _productLimitModeCombo As ComboBox
    Private ReadOnly _productQuantityLimit As NumericUpDown
    Private ReadOnly _productLimitExampleLabel As Label
    Private ReadOnly _targetExampleLabel As Label
    Private ReadOnly _startDateTime As DateTimePicker
    Private ReadOnly _endDateTime As DateTimePicker
    Private ReadOnly _allHoursCheck As CheckBox
    Private ReadOnly _dailyStart As DateTimePicker
    Private ReadOnly _dailyEnd As DateTimePicker
    Private ReadOnly _scheduleExampleLabel As Label
    Private ReadOnly _summaryText As RichTextBox

End Class
