Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class satisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The file the grid layout is kept in (xml\ beside the program), read in Load and written on close.
    ''' </summary>
    Dim gridLayoutPath As String = "xml\satisqaytarma.xml"
    ''' <summary>
    ''' A Const String is substituted into each use at compile time and can never be reassigned, so
    ''' every reader sees the same value for the life of the process.
    ''' </summary>
    Private Const InvoiceLayoutSchemaVersion As String = "sales-return-grid-v2"
    ''' <summary>
    ''' IsNewInvoice is a Public field with no property wrapper, so other code can set it at any time without
    ''' the form being notified; it starts as False.
    ''' </summary>
    Public IsNewInvoice As Boolean
    ''' <summary>
    ''' The presenter starts as Nothing, and its declaration does not create it, so it has to be
    ''' assigned before any member dereferences it.
    ''' </summary>
    Private _invoiceSummaryPresenter As InvoiceLineSummaryPresenter
End Class
