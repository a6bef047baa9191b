Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents QalıqMiqdarToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' LinkLabel is the standard WinForms control. Clicks reach code through its LinkClicked event,
    ''' not through Click, so handlers for the link labels must use LinkClicked.
    ''' </summary>
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RepositoryItemSpinEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    ''' <summary>
    ''' CarisiyahiTableAdapter is a separate adapter from CarilerTableAdapter, and it fills its own
    ''' table in Setalis. Refilling one of these tables leaves the rows of the other unchanged.
    ''' </summary>
    Friend WithEvents CarisiyahiBindingSource As BindingSource
    Friend WithEvents CarisiyahiTableAdapter As setalisTableAdapters.CarisiyahiTableAdapter
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SətirToplamDəyişdirENDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ExcelYaradToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit7 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit

    ''' <summary>
    ''' Being a Const, this string is fixed when the program is built. Changing it changes the value
    ''' seen by every use in the class, with no runtime setting involved.
    ''' </summary>
    Private Const InvoiceLayoutSchemaVersion As String = "purchase-invoice-grid-v3"
    ''' <summary>
    ''' The constant holds 100, fixed when the program is built, and is an Integer for comparison
    ''' with row counts.
    ''' </summary>
    Private Const InvoiceRecommendedMaxRows As Integer = 100
    ''' <summary>
    ''' The constant holds a control name as text, not a reference to a menu item. A search by this
    ''' name finds nothing unless an item's Name property carries exactly this string.
    ''' </summary>
    Private Const SatisQiymetiMenuItemName As String = "SatisQiymetiTeyinToolStripMenuItem"
    ''' <summary>
    ''' Both flags start False, since VB initialises Boolean fields to False. Being private instance
    ''' fields, they are shared by every method of this form but not between forms.
    ''' </summary>
    Private _isApplyingRowTotal As Boolean
    Private _rowTotalRefreshPending As Boolean
    ''' <summary>
    ''' The field is not ReadOnly, so it can be assigned or replaced after construction. Until then
    ''' it holds its default value.
    ''' </summary>
    Private _rowOrderController As InvoiceGridOrderController
    ''' <summary>
    ''' Like the row order controller field, it can be set after construction. Code that uses it
    ''' must run only once it has been assigned.
    ''' </summary>
    Private _invoiceSummaryPresenter As InvoiceLineSummaryPresenter
End Class
