Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports System.Drawing
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports FastReport
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports SelviRo.Shared.QuickMenu

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose() is called directly, not from a finalizer, so the
        ' components container is released only on that path. It is Nothing when the designer
        ' created no non-visual components, and the check keeps that case from throwing a
        ' NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, whether or not components existed, so the control's
        ' window handle and child controls are always released. Leaving it out would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents modifier lets methods attach to these controls with Handles clauses. If a new
    ''' instance is assigned to one of these fields, those handlers move to the new object
    ''' automatically.
    ''' </summary>
    Friend WithEvents barkodtapilmasaCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents acilisdaekranCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The typed dataset holds the tables in memory, and the table adapters fill and update them.
    ''' The binding sources sit between the tables and the bound editors, so edits reach a table row
    ''' only through its binding source.
    ''' </summary>
    Friend WithEvents TerminalDataSet As terminalDataSet
    Friend WithEvents TableAdapterManager As terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TerminalayarBindingSource As BindingSource
    Friend WithEvents TerminalayarTableAdapter As terminalDataSetTableAdapters.terminalayarTableAdapter
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents NbaayarBindingSource As BindingSource
    Friend WithEvents NbaayarTableAdapter As terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox1 As ComboBox
    ''' <summary>
    ''' This second typed dataset has its own table adapters and its own manager,
    ''' TableAdapterManager1. Saving through TableAdapterManager therefore does not write setayar
    ''' tables, and saving through TableAdapterManager1 does not write terminalDataSet tables.
    ''' </summary>
    Friend WithEvents Setayar As setayar
    Friend WithEvents SirketBindingSource As BindingSource
    Friend WithEvents SirketTableAdapter As setayarTableAdapters.sirketTableAdapter
    Friend WithEvents TableAdapterManager1 As setayarTableAdapters.TableAdapterManager
    Friend WithEvents qebzcixsinCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents qeydcheckedit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TextBoxPin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxRole As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxEndpoint As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxFactoryNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The event uses the standard EventHandler signature, so a host form subscribes with
    ''' AddHandler or Handles and gets the sender and EventArgs.
    ''' </summary>
    Public Event CloseRequested As EventHandler
    ''' <summary>
    ''' All Boolean fields in this class start as False and object fields start as Nothing. Code
    ''' that reads them before they are assigned sees those defaults.
    ''' </summary>
    Private _settingsLoaded As Boolean
    Private _centralSettings As PerakendeCentralSettings
    Private _applyingGeneralSettings As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field, so token has the same visibility as the Private
    ''' fields around it. It starts as Nothing.
    ''' </summary>
    Dim token As String
    ''' <summary>
    ''' These fields are declared without WithEvents, so Handles clauses cannot name them. Any event
    ''' wiring for these controls has to use AddHandler, and a handler attached that way stays on
    ''' its object even if the field is reassigned.
    ''' </summary>
    Private TabPageLogAyar As TabPage
    Private TextEditLogEmail As DevExpress.XtraEditors.TextEdit
    Private SpinEditLogIntervalHours As DevExpress.XtraEditors.SpinEdit
    Private SpinEditLogRetentionDays As DevExpress.XtraEditors.SpinEdit
    Private LabelControlLogEmail As DevExpress.XtraEditors.LabelControl
    Private LabelControlLogInterval As DevExpress.XtraEditors.LabelControl
    Private LabelControlLogRetention As DevExpress.XtraEditors.LabelControl
    Private LabelControlLogFolder As DevExpress.XtraEditors.LabelControl
    Private LabelControlLogStatus As DevExpress.XtraEditors.LabelControl
    Private TabPageSatisTehlukesizlik As TabPage
    Private LabelControlSatisTehlukesizlikHint As DevExpress.XtraEditors.LabelControl
    Private LabelControlSatisTehlukesizlikStatus As DevExpress.XtraEditors.LabelControl
    Private LabelControlDataPayPortHint As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Const values are fixed when the code is compiled and can be used anywhere in the class. The
    ''' current and previous pairs are kept side by side so code can refer to either one by name.
    ''' </summary>
    Private Const DataPayDefaultUserName As String = "Admin"
    Private Const DataPayDefaultPassword As String = "55558888"
    Private Const DataPayPreviousDefaultUserName As String = "admin"
    Private Const DataPayPreviousDefaultPassword As String = "admin"
    Private _pinLabelDefaultLocation As Point
    Private _pinTextDefaultLocation As Point
    Private _roleLabelDefaultLocation As Point
    Private _roleTextDefaultLocation As Point
    Private _pinTextDefaultTabIndex As Integer
    Private _roleTextDefaultTabIndex As Integer
    Private _legacyFiscalProfile As FiscalRegisterProfile
    ''' <summary>
    ''' The receipt template fields are Private and not WithEvents, so events from the browser or
    ''' the buttons can only be attached with AddHandler. Each field is Nothing until it is created.
    ''' </summary>
    Private _receiptTemplateBrowser As ReceiptTemplateBrowser
    Private _receiptTemplatesTab As TabPage
    Private _receiptTemplatesButton As DevExpress.XtraEditors.SimpleButton
    Private _receiptTemplateHeader As DevExpress.XtraEditors.PanelControl
    Private _receiptTemplateSelectionLabel As DevExpress.XtraEditors.LabelControl
    Private _receiptTemplateSaveButton As DevExpress.XtraEditors.SimpleButton
    Private _receiptTemplateBackButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' _applyingReceiptSettings is a separate flag from _applyingGeneralSettings, so setting one
    ''' does not affect checks against the other.
    ''' </summary>
    Private _receiptOutputSettings As ReceiptOutputSettings
    Private _applyingReceiptSettings As Boolean
    ''' <summary>
    ''' The layout panel, the tab and the editor start as Nothing. Any member that adds controls to
    ''' them must create them first.
    ''' </summary>
    Private _generalSettingsLayout As TableLayoutPanel
    Private _quickMenuSettingsTab As TabPage
    ''' <summary>
    ''' cashRegister and kasInfoData start as Nothing. Members that use them must assign them first,
    ''' or the first member access throws a NullReferenceException.
    ''' </summary>
    Private cashRegister As wizarpos_cashregister
    Private kasInfoData As KasInfoData

End Class
