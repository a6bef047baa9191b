Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Management
Imports System.IO.Compression
Imports System.Text.Json
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Net.Http
Imports DevExpress
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Newtonsoft.Json
Imports ZeroMQ
Imports FastReport


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnLoginPasswordNumber5 As Guna.UI2.WinForms.Guna2GradientButton
    ''' <summary>
    ''' System.Windows.Forms is imported and no other Timer namespace is, so this is the Windows
    ''' Forms timer, whose Tick event is raised on the UI thread.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents cashpostabpage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lisencelabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents HtmlContentControl1 As DevExpress.XtraEditors.HtmlContentControl
    Friend WithEvents Guna2TextBox1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents btntarixce As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnhesabat As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnsatis As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnparametr As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnlogout As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnclose As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents ButtonOpenShift As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Buttonsales As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents ButtonCloseShift As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents XReportbutton As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents GunaAdvenceTileButton4 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents GunaAdvenceTileButton3 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Gunazethesabat As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton7 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2TileButton1 As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents backuplabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelLogin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents application_version As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Const members are implicitly Shared and their values are inlined where they are used, so
    ''' changing one of these takes effect only after a rebuild.
    ''' </summary>
    Private Const UseModernLoginBrand As Boolean = True
    Private Const SelviRoWebsiteUrl As String = "https://pos-vendor.example"

    ''' <summary>
    ''' At class level Dim declares a Private field, and this one holds Nothing until it is
    ''' assigned.
    ''' </summary>
    Dim backupManager As BackupManager
    ''' <summary>
    ''' Public String fields start as Nothing rather than holding text, so code in other forms that
    ''' reads the user fields must handle Nothing until sign-in has set them.
    ''' </summary>
    Public istifadeci As String
    Public istifadeciid As String
    Public istifadecikass As String
    Private token As String
    Private UpdateStatusItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' This pulse timer is also the Windows Forms timer. UpdateStatusPulseOn starts False, and both
    ''' glyph fields start as Nothing.
    ''' </summary>
    Private UpdateStatusPulseTimer As Timer
    Private UpdateStatusPulseOn As Boolean
    Private UpdateStatusNormalGlyph As Image
    Private UpdateStatusAlertGlyph As Image
    Private UpdateStatusHasAvailableUpdate As Boolean
    ''' <summary>
    ''' The in-progress flag and the available-update flag are plain Booleans, so both start False.
    ''' </summary>
    Private UpdateStatusCheckInProgress As Boolean
    ''' <summary>An unforced update check runs at most this often.</summary>
    Private Shared ReadOnly UpdateStatusCheckInterval As TimeSpan = TimeSpan.FromMinutes(30)
    Private UpdateStatusWyUpdatePath As String
    ''' <summary>
    ''' Starts as Nothing, which is different from an empty message.
    ''' </summary>
    Private _databaseInitializationErrorMessage As String
    ''' <summary>
    ''' As a Const String, this tab page name is fixed when the code is compiled.
    ''' </summary>
    Private Const ParametersTabPageName As String = "ParametersTabPage"
    ''' <summary>
    ''' The parameters tab, its control, the login brand control and the footer widgets are created
    ''' outside the designer field list, and all of them start as Nothing.
    ''' </summary>
    Private _parametersTabPage As DevExpress.XtraTab.XtraTabPage
    Private _parametersControl As PerakendeAyarControl
    Private _loginBrandControl As SelviRoLoginBrandControl
    Private _loginDemoWarningLabel As Label
    Private _footerWebsiteLink As LinkLabel
    Private _footerStatusLayout As TableLayoutPanel
    Public mesaj As String
    Public musterid As String
    ''' <summary>
    ''' kecerli starts False, and mesaj and musterid start as Nothing.
    ''' </summary>
    Public kecerli As Boolean
    Dim cashRegister As wizarpos_cashregister ' Kassa işlemleri için tanımlama
    ''' <summary>
    ''' Like the wizarpos field above, each device field here is private because it is declared with
    ''' Dim, and each starts as Nothing. Every register type has its own field, so several clients
    ''' can be held at the same time.
    ''' </summary>
    Dim kasInfoData As KasInfoData
    Dim dataPayRegister As DataPayCashRegister
    Dim omnitechRegister As OmnitechCashRegister
    Dim nbaRegister As NbaCashRegisterClient

End Class
