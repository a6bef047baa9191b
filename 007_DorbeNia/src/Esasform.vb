<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SuperTabItem7 As DevComponents.DotNetBar.SuperTabItem
    ''' <summary>
    ''' Repository items are shared editor settings. In-place editors such as bar edit items
    ''' reference them instead of owning their own editor configuration.
    ''' </summary>
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Although named like a button, this field is typed as BarSubItem, so it opens a dropdown of
    ''' child links rather than acting as a single clickable command.
    ''' </summary>
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LsBindingSource As BindingSource
    Friend WithEvents LsTableAdapter As DorbeNia.setistifadecilerTableAdapters.lsTableAdapter
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The two label controls on PanelControl1 are where text can be shown directly on the form,
    ''' apart from the ribbon's static items.
    ''' </summary>
    Friend WithEvents lisencelabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents backuplabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SuperTabControlPanel10 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem8 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SayimUserControl11 As DorbeNia.sayimUserControl1
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' AlertControl shows small popup notification windows, independent of the ribbon and tab
    ''' layout.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Homeusercontrol1 As DorbeNia.homeusercontrol

    ''' <summary>
    ''' Not ReadOnly, so the backup helper can be created or replaced after construction. It is
    ''' Nothing until some code assigns it.
    ''' </summary>
    Private backupManager As BackupManager
    ''' <summary>
    ''' These menu items are declared without WithEvents, so Handles clauses cannot bind to them.
    ''' Their click handlers must be attached with AddHandler, and replacing an instance drops those
    ''' handlers.
    ''' </summary>
    Private SifarisMenuItem As DevExpress.XtraBars.BarButtonItem
    Private HostingMenuItem As DevExpress.XtraBars.BarButtonItem
    Private MobileDiagnosticsMenuItem As DevExpress.XtraBars.BarButtonItem
    Private SupportMenuItem As DevExpress.XtraBars.BarButtonItem
    Private StoreAssistantMenuItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A Const, so every test of it is fixed at compile time and always takes the False branch.
    ''' Enabling the entry needs a rebuild, not a setting.
    ''' </summary>
    Private Const StoreAssistantEntryEnabled As Boolean = False
    Private StoreAssistantToolsValue As StoreAssistantToolRegistry
    Private QrupQaliqMenuItem As DevExpress.XtraBars.BarButtonItem
    Private QrupSatisMenuItem As DevExpress.XtraBars.BarButtonItem
    Private SatisKampaniyalariMenuItem As DevExpress.XtraBars.BarButtonItem
    Private QuickMenuSettingsMenuItem As DevExpress.XtraBars.BarButtonItem
    Private RetailReturnsMenuItem As DevExpress.XtraBars.BarButtonItem
    Private UpdatePreviewSpacerItem As DevExpress.XtraBars.BarStaticItem
    Private UpdatePreviewIndicatorItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can change ribbon items
    ''' and glyphs without Invoke. It fires only while the form's message loop runs.
    ''' </summary>
    Private UpdatePreviewPulseTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Booleans start False, and the two Image fields start Nothing until assigned, so code that
    ''' draws with them must handle the unassigned case.
    ''' </summary>
    Private UpdatePreviewPulseOn As Boolean
    Private UpdatePreviewGlyphNormal As Image
    Private UpdatePreviewGlyphAlert As Image
    ''' <summary>
    ''' Both update flags start False. A check that is running and a check that has found an update
    ''' are tracked separately, so one can be true while the other is false.
    ''' </summary>
    Private UpdateStatusHasAvailableUpdate As Boolean
    Private UpdateStatusCheckInProgress As Boolean
    ''' <summary>
    ''' A String field starts as Nothing, not an empty string, so code using this path must test for
    ''' Nothing as well as for an empty value.
    ''' </summary>
    Private UpdateStatusWyUpdatePath As String

    ''' <summary>
    ''' These are public fields, not properties, so other forms can read and overwrite them at any
    ''' time with no change notification. The strings start as Nothing.
    ''' </summary>
    Public idselahiyet As String
    Public mesaj As String
    Public musterid As String
    ''' <summary>
    ''' Starts False until some code sets it.
    ''' </summary>
    Public kecerli As Boolean

End Class
