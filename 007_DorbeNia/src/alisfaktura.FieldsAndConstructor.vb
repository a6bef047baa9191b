Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Card.ViewInfo
Imports DevExpress.XtraEditors
Imports System.Management
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevComponents.DotNetBar

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Relative path, so it resolves against the process's current working directory rather than
    ''' the executable's folder.
    ''' </summary>
    Private alisfakturasi As String = "xml\alisfakturasi.xml"
    Public IsNewInvoice As Boolean = True
    Public ConfirmOnClose As Boolean = True
    ''' <summary>
    ''' ReadOnly fixes only which control each field refers to; the controls' own properties can
    ''' still change.
    ''' </summary>
    Private ReadOnly supplierProductsHintLink As New System.Windows.Forms.LinkLabel
    Private ReadOnly invoicePriceWarningLabel As New DevExpress.XtraEditors.LabelControl
    Private ReadOnly invoiceRowCountWarningLabel As New DevExpress.XtraEditors.LabelControl
    Private ReadOnly moveRowUpButton As New DevExpress.XtraEditors.SimpleButton
    Private ReadOnly moveRowDownButton As New DevExpress.XtraEditors.SimpleButton
    Private ReadOnly moveRowPanel As New DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so nothing may touch them before this call
    ''' returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from the finalizer, where managed objects must not be
            ' touched; components stays Nothing if none were registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
