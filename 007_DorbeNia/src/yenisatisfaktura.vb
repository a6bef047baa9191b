Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports FastReport
Imports ExcelDataReader
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    'Windows Form Designer tərəfindən tələb olunur
    Private components As System.ComponentModel.IContainer

    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The generic column names carry no meaning, and the numbering skips 10 and 20. Each column
    ''' binds through its FieldName, so a column's place in this list says nothing about the data it
    ''' shows.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMehsulad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents menfetqiymetgridcol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridcolumnicsay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvattype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are in-place editor templates: a cell shows the real editor only while it
    ''' is being edited. One item can serve several columns, so a setting changed on the item
    ''' applies to all of them.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Grid cells using this lookup store its value member. The list behind it must be loaded
    ''' before rows that refer to it can show display text instead of the raw value.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MehsulolcuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MehsulolcuTableAdapter As DorbeNia.setperakendeTableAdapters.mehsulolcuTableAdapter
    ''' <summary>
    ''' Cell spin editors whose range and increment, set on the item, apply to every column that
    ''' uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    ''' <summary>
    ''' A Windows Forms timer runs Tick on the UI thread between messages, so its handler can touch
    ''' controls directly. Ticks never overlap, but a slow handler freezes the form while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The file the grid layout is kept in (xml\ beside the program), read in Load.
    ''' </summary>
    Private satisfaktura As String = "xml\yenisatisfaktura.xml"
    ''' <summary>
    ''' A Const that cannot change at run time. It is visible only inside this class, including its
    ''' other partial parts.
    ''' </summary>
    Private Const InvoiceLayoutSchemaVersion As String = "retail-sales-invoice-grid-v2"
    ''' <summary>
    ''' A public field with no property around it, so any code holding the form can change it
    ''' without the form being told. It starts as False.
    ''' </summary>
    Public IsNewInvoice As Boolean
    ''' <summary>
    ''' Starts as Nothing. It must be assigned before any call goes through it, or that call throws
    ''' NullReferenceException.
    ''' </summary>
    Private _invoiceSummaryPresenter As InvoiceLineSummaryPresenter
    ''' <summary>
    ''' Stays Nothing until a table is assigned. It then keeps the whole DataTable in memory for as
    ''' long as the form holds it.
    ''' </summary>
    Private excelData As DataTable
    ''' <summary>
    ''' An Integer that starts at 0, the first position of any zero-based collection. A value equal
    ''' to a collection's Count is already one past its last item.
    ''' </summary>
    Private currentIndex As Integer
End Class
