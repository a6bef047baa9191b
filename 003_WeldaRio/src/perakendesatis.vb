Imports System.Data.SqlClient
Imports System.Net.Mail
Imports DbProcesses.Modules
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports SelviRo.Shared.Payments
Imports Newtonsoft.Json.Linq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tərəfindən tələb olunur
    Private components As System.ComponentModel.IContainer

    Friend WithEvents sendirimbutton As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents celdmenubutton As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents emekdasbutton As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents partnyorbutton As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents bonusbuton As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2GradientPanel1 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox1 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents RepositoryItemSpinEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemSpinEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents Guna2GradientPanel2 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Guna2GradientPanel3 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2PictureBox1 As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents Panel2 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Guna2GradientPanel4 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents Lblcesid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lblmiqdar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MehsulolcuBindingSource1 As BindingSource
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemSpinEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit

    ''' <summary>
    ''' ReadOnly with no initializer, so it can only be assigned in a constructor of this class.
    ''' After construction the reference can't be replaced, though the object it points to can still
    ''' change; the same holds for the other ReadOnly fields below.
    ''' </summary>
    Private ReadOnly _satisKampaniyaService As SatisKampaniyaService
    ''' <summary>
    ''' A SemaphoreSlim admits at most its current count of holders at once. WaitAsync queues later
    ''' callers without blocking a thread, and each successful entry must be paired with exactly one
    ''' Release, or the gate stays closed for every later caller.
    ''' </summary>
    Private ReadOnly _satisKampaniyaRefreshGate As System.Threading.SemaphoreSlim
    ''' <summary>
    ''' DataRow does not override equality, so these keys match by row object, not by row contents.
    ''' A row reloaded into the table is a new object with no entry, and a removed row stays a key
    ''' until it is taken out of the dictionary.
    ''' </summary>
    Private ReadOnly _satisKampaniyaByRow As Dictionary(Of DataRow, SatisKampaniyaHesabSetri)
    ''' <summary>
    ''' Keyed by DataRow identity in the same way. Reading a missing row through the indexer throws
    ''' KeyNotFoundException, so a row that may have no entry has to be checked with TryGetValue or
    ''' ContainsKey.
    ''' </summary>
    Private ReadOnly _satisKampaniyaReturnSourceByRow As Dictionary(Of DataRow, Integer)
    ''' <summary>
    ''' A fully qualified Windows Forms timer, so Tick runs on the UI thread between messages. A
    ''' long-running handler delays later ticks instead of overlapping with them.
    ''' </summary>
    Private ReadOnly _satisKampaniyaTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' These four are neither WithEvents nor ReadOnly, so no Handles clause can bind to them and
    ''' any event wiring has to use AddHandler; each stays Nothing until code assigns it.
    ''' </summary>
    Private _satisKampaniyaPanel As DevExpress.XtraEditors.PanelControl
    Private _satisKampaniyaTitle As DevExpress.XtraEditors.LabelControl
    Private _satisKampaniyaDetail As DevExpress.XtraEditors.LabelControl
    Private _satisKampaniyaColumn As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Both counters start at 0, the default for an Integer field, so they compare equal until one
    ''' of them changes.
    ''' </summary>
    Private _satisKampaniyaVersion As Integer
    Private _satisKampaniyaSnapshotVersion As Integer
    Private _satisKampaniyaScheduleInProgress As Boolean
    ''' <summary>
    ''' Holds the Exception object itself rather than its message, and stays Nothing until code
    ''' stores one.
    ''' </summary>
    Private _satisKampaniyaLastError As Exception
    Private _satisKampaniyaApplicationKey As Guid
    ''' <summary>
    ''' Nothing (HasValue is False) until a date is stored. Reading Value while it is empty throws
    ''' InvalidOperationException, so use HasValue or GetValueOrDefault first.
    ''' </summary>
    Private _selectedSaleDate As Nullable(Of DateTime)
    Private _embeddedQuickMenuHost As Panel
    Private _embeddedQuickMenuPreviousColumnAutoWidth As Boolean
    Private _embeddedQuickMenuChangedColumnAutoWidth As Boolean
    Private osk As String
    Private _perakendeSatisAyar As PerakendeSatisAyar
    Private _isSyncingTotals As Boolean
    ''' <summary>
    ''' A Decimal field starts at 0, so the first comparison with any nonzero sale total finds a
    ''' difference.
    ''' </summary>
    Private _lastKnownSaleTotal As Decimal
    Private _startupEnvironmentLogged As Boolean

    ''' <summary>
    ''' Dim at class level declares Private fields, the same access as the Private declarations
    ''' above.
    ''' </summary>
    Dim celdsatis As String
    ''' <summary>
    ''' Unlike the Private state above, these Public fields can be read and overwritten by any code
    ''' holding a reference to the form, so their values can change from outside this class.
    ''' </summary>
    Public carid As String
    Public qebznomre As Boolean
    ''' <summary>
    ''' In VB.NET the As clause applies to every name before it, so both iademebleg and yekunum are
    ''' Decimal and both start at 0.
    ''' </summary>
    Dim iademebleg, yekunum As Decimal
    ''' <summary>
    ''' Both are String and start as Nothing, so arithmetic with them needs an explicit conversion.
    ''' </summary>
    Public cixanbonus, qaytarbonus As String
    Public s, h As Boolean
    Public idodeme As String
    Public documentid As String
    Dim lx As Integer
    Dim ly As Integer
    Dim sw As Integer
    Dim sh As Integer
    Public token As String
    ''' <summary>
    ''' Declared without New, so the list is Nothing until it is assigned, and calling Add or Count
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim sales As List(Of SaleResponseData)
    ''' <summary>
    ''' These header controls are Private and not WithEvents, so they are built and wired in code.
    ''' The four HeaderInfoElements fields share one type, so a change to that type affects all four
    ''' header slots alike.
    ''' </summary>
    Private _selviRoLogo As SelviRoLogoControl
    Private _customerHeaderCard As Guna.UI2.WinForms.Guna2Panel
    Private _customerHeaderIcon As PictureBox
    Private _customerHeaderLabel As Label
    Private _customerHeaderToolTip As ToolTip
    Private _saleDemoWarningLabel As Label
    Private _salePriceLabel As Label
    Private _salePriceAccent As Panel
    Private _timeHeaderInfo As HeaderInfoElements
    Private _dateHeaderInfo As HeaderInfoElements
    Private _userHeaderInfo As HeaderInfoElements
    Private _terminalHeaderInfo As HeaderInfoElements

    ''' <summary>
    ''' Const values are copied into every use at compile time, so changing the subject, mail
    ''' account or log location here takes a rebuild of this assembly.
    ''' </summary>
    Private Const ReturnSubjectConst As String = "SelviRo məhsul iade hesabatı"
    Private Const SmtpServerReturn As String = "webmail.example"
    Private Const SmtpUserReturn As String = "pos@webmail.example"
    ''' <summary>
    ''' Password for the account named in SmtpUserReturn on the server in SmtpServerReturn.
    ''' </summary>
    Private Const SmtpPassReturn As String = "<SMTP_PASSWORD>"
    ''' <summary>
    ''' ReturnEmailLogPath repeats the folder from ReturnEmailLogFolder as its own literal, so
    ''' changing one without the other puts the log file outside that folder.
    ''' </summary>
    Private Const ReturnEmailLogFolder As String = "C:\Miterodb"
    Private Const ReturnEmailLogPath As String = "C:\Miterodb\emaillog.log"
    ''' <summary>
    ''' With the default comparer, a HashSet of String matches by exact, case-sensitive ordinal
    ''' value. Add returns False for a string already present and leaves the set unchanged.
    ''' </summary>
    Private ReadOnly _unknownQaliq As HashSet(Of String)
    Private _lastWarnKey As String
    ''' <summary>
    ''' Starts at DateTime.MinValue, so on the first check the time elapsed since it is measured
    ''' from year 1 and is larger than any interval it is compared with; _lastWarnKey starts as
    ''' Nothing.
    ''' </summary>
    Private _lastWarnAt As DateTime
    ''' <summary>
    ''' Public Decimal starting at 0, writable from outside the form.
    ''' </summary>
    Public Satisqiymetler As Decimal
    ''' <summary>
    ''' Declared without New, so each of these three is Nothing until it is assigned.
    ''' </summary>
    Dim cashRegister As wizarpos_cashregister
    Dim kasInfoData As KasInfoData
    Dim omnitechRegister As OmnitechCashRegister
    Dim textEditContent As String
    Dim elapsedTime As Integer
    ''' <summary>
    ''' Plain Boolean and String fields with no locking. They start as False and Nothing, and they
    ''' are only consistent when read and written on one thread.
    ''' </summary>
    Private _isCompletingSale As Boolean
    Private _pendingCashPaymentSource As String
    Private _activeSaleTraceId As String

    ''' <summary>
    ''' Wow64DisableWow64FsRedirection turns off WOW64 file system redirection for the calling
    ''' thread only. It returns True on success, and the value written to oldvalue is what
    ''' Wow64RevertWow64FsRedirection needs to restore redirection afterwards.
    ''' </summary>
    Public Declare Function Wow64DisableWow64FsRedirection Lib "kernel32" Alias "Wow64DisableWow64FsRedirection" (ByRef oldvalue As Long) As Boolean
End Class
