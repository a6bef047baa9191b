Imports System.IO
Imports System.Reflection
Imports System.ServiceProcess
Imports System.Management
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevExpress.XtraBars
Imports Foundation.Runtime
Imports Infrastructure.Data
Imports DorbeNia.Modern

Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Path of the text file that holds the database connection string. Both the demo check and the
    ''' assistant data provider receive the read as a lambda, so the file is read when that lambda
    ''' is invoked, not when the form is built.
    ''' </summary>
    Private ReadOnly ConnectionStringLocation As String = "C:\Miterodb\miterodata.txt"
    ''' <summary>
    ''' The NavigationRequested event of this controller is wired in ConfigureStoreAssistantRuntime.
    ''' The controller is created with a Nothing argument.
    ''' </summary>
    Private ReadOnly StoreAssistantWindows As New StoreAssistantWindowController(Nothing)
    Private LastUpdateStatusCheckUtc As DateTime = DateTime.MinValue
    Private Shared ReadOnly UpdateStatusCheckInterval As TimeSpan = TimeSpan.FromMinutes(30)
    Private paymentSuppressed As Boolean = False
    Private restarting As Boolean = False

    ''' <summary>
    ''' DemoEnvironment.IsActive receives a deferred connection-string read rather than the string
    ''' itself, with False as the second argument to ReadConnectionString.
    ''' </summary>
    Private Function IsDemoModeActive() As Boolean
        Return DemoEnvironment.IsActive(Function() DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False))
    End Function

    ''' <summary>
    ''' Does nothing unless demo mode is detected. Otherwise it retitles the window, hides
    ''' BarButtonItem43 and turns lisencelabel into a permanent amber demo warning.
    ''' </summary>
    Private Sub ApplyDemoModeVisualState()
        If Not IsDemoModeActive() Then Return
        ' Pəncərə başlığına işarə qatırıq; ribbon-dakı lisencelabel indikator rolunda saxlanılır.
        Me.Text = "SelviRo Anbar — DEMO BAZA"
        BarButtonItem43.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        lisencelabel.Text = "DEMO BAZA  •  Bu baza yalnız test üçündür  •  Məlumatlar ümumidir və istənilən vaxt silinə bilər"
        lisencelabel.ForeColor = Color.FromArgb(217, 119, 6)
        ' Forced visible, so the warning shows even if the label was hidden before.
        lisencelabel.Visible = True
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first because every Configure call below uses designer-created
    ''' controls such as RibbonControl1. ConfigureStoreAssistantRuntime runs before
    ''' ConfigureStoreAssistantMenu, so StoreAssistantTools is already non-null when the menu setup
    ''' runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Only CurrentUICulture is switched to "az" on this thread. CurrentCulture, which governs
        ' number and date formatting, is left as it was.
        Dim cultureInfo = System.Globalization.CultureInfo.CreateSpecificCulture("az")
        System.Threading.Thread.CurrentThread.CurrentUICulture = cultureInfo
        ' The version caption comes straight from the versiya user setting.
        BarStaticItem10.Caption = My.Settings.versiya
        ConfigureQuickMenu()
        ConfigureQuickMenuSettingsMenu()
        ConfigureSatisKampaniyalariMenu()
        ConfigureSifarisMenu()
        ConfigureHostingMenu()
        ConfigureMobileDiagnosticsMenu()
        ConfigureStoreAssistantRuntime()
        ConfigureStoreAssistantMenu()
        ConfigureSupportMenu()
        ConfigureUpdateStatusIndicator()
        ConfigureModernTopMenus()
    End Sub

    Private Sub ConfigureModernTopMenus()
        ModernContextMenuStyle.Apply(Me.BarSubItem3, 260)
        ModernContextMenuStyle.Apply(Me.BarSubItem2, 300)
        ModernContextMenuStyle.Apply(Me.BarSubItem4, 260)
    End Sub

    ''' <summary>
    ''' Safe to call repeatedly. The registry is built only when it is still Nothing, and the
    ''' handler is removed before it is added. RemoveHandler on a delegate that was never attached
    ''' is a no-op in VB, so there is always exactly one subscription.
    ''' </summary>
    Private Sub ConfigureStoreAssistantRuntime()
        If StoreAssistantToolsValue Is Nothing Then
            Dim provider As IStoreAssistantReadOnlyDataProvider = New SqlStoreAssistantReadOnlyDataProvider(
                Function() DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False))
            Dim policy As IStoreAssistantPermissionPolicy =
                New DelegateStoreAssistantPermissionPolicy(AddressOf CanUseStoreAssistantPermission)
            StoreAssistantToolsValue = New StoreAssistantToolRegistry(provider, policy)
        End If

        RemoveHandler StoreAssistantWindows.NavigationRequested, AddressOf StoreAssistant_NavigationRequested
        AddHandler StoreAssistantWindows.NavigationRequested, AddressOf StoreAssistant_NavigationRequested
    End Sub

    Public ReadOnly Property StoreAssistantTools As StoreAssistantToolRegistry
        Get
            Return StoreAssistantToolsValue
        End Get
    End Property

    ''' <summary>
    ''' Maps each assistant permission to a permission field. Any enum value not listed falls to
    ''' Case Else and is denied.
    ''' </summary>
    Private Function CanUseStoreAssistantPermission(permission As StoreAssistantPermission) As Boolean
        Select Case permission
            Case StoreAssistantPermission.Products
                Return GetAssistantPermissionValue("mehsulgorme", False)
            Case StoreAssistantPermission.StockBalance
                Return GetAssistantPermissionValue("qaliqhecyergorme", False)
            Case StoreAssistantPermission.ProductPrices
                ' Price access is decided by PermissionAccess.CanViewAndEditProductPrices rather
                ' than by a single field lookup.
                Return PermissionAccess.CanViewAndEditProductPrices(SelahiyetyukleBindingSource)
            Case StoreAssistantPermission.Sales
                Return GetAssistantPermissionValue("deposatislargorme", False)
            Case StoreAssistantPermission.Customers
                Return GetAssistantPermissionValue("cariler", False)
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Every caller passes False as missingValueDefault, so a permission field that is absent
    ''' denies access.
    ''' </summary>
    Private Function GetAssistantPermissionValue(fieldName As String, missingValueDefault As Boolean) As Boolean
        Return PermissionAccess.IsGranted(SelahiyetyukleBindingSource, fieldName, missingValueDefault)
    End Function

    ''' <summary>
    ''' The Nothing check makes this run once. A second call leaves the existing items untouched and
    ''' avoids adding duplicate ribbon links.
    ''' </summary>
    Private Sub ConfigureUpdateStatusIndicator()
        If Not UpdatePreviewIndicatorItem Is Nothing Then Exit Sub

        UpdatePreviewSpacerItem = New DevExpress.XtraBars.BarStaticItem()
        UpdatePreviewSpacerItem.Name = "UpdatePreviewSpacerItem"
        UpdatePreviewSpacerItem.Caption = " "
        UpdatePreviewSpacerItem.Enabled = False

        UpdatePreviewIndicatorItem = New DevExpress.XtraBars.BarButtonItem(RibbonControl1.Manager, "Yeniləmə yoxlanılır")
        UpdatePreviewIndicatorItem.Name = "UpdatePreviewIndicatorItem"
        UpdatePreviewIndicatorItem.Hint = "wyUpdate ilə versiya yoxlanılır"
        UpdatePreviewIndicatorItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        UpdatePreviewGlyphNormal = CreateUpdatePreviewGlyph(18, False)
        ' The two glyphs differ only in the alert flag, so the normal and alert states are the
        ' same size.
        UpdatePreviewGlyphAlert = CreateUpdatePreviewGlyph(18, True)
        UpdatePreviewIndicatorItem.ImageOptions.Image = UpdatePreviewGlyphNormal
        ' This starting appearance matches the in-progress branch of ApplyUpdateStatusAppearance
        ' (9pt bold, colour 226,232,240). The first SetUpdateStatus for a running check therefore
        ' causes no visible change.
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.Font = New Font("Tahoma", 9.0F, FontStyle.Bold)
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.ForeColor = Color.FromArgb(226, 232, 240)
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.Options.UseFont = True
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.Options.UseForeColor = True
        UpdatePreviewIndicatorItem.ItemAppearance.Hovered.Font = New Font("Tahoma", 9.5F, FontStyle.Bold)
        UpdatePreviewIndicatorItem.ItemAppearance.Hovered.ForeColor = Color.White
        UpdatePreviewIndicatorItem.ItemAppearance.Hovered.Options.UseFont = True
        UpdatePreviewIndicatorItem.ItemAppearance.Hovered.Options.UseForeColor = True
        AddHandler UpdatePreviewIndicatorItem.ItemClick, AddressOf UpdatePreviewIndicatorItem_ItemClick

        ' Items are registered in RibbonControl1.Items before links to them are added to the quick
        ' toolbar.
        RibbonControl1.Items.Add(UpdatePreviewSpacerItem)
        RibbonControl1.Items.Add(UpdatePreviewIndicatorItem)
        RibbonControl1.QuickToolbarItemLinks.Add(UpdatePreviewSpacerItem, True)
        RibbonControl1.QuickToolbarItemLinks.Add(UpdatePreviewIndicatorItem)
        ' Rebuilds the whole status group in a fixed order, whatever the links just added left
        ' behind.
        ArrangeQuickToolbarStatusItems()
        SetUpdatePreviewIndicatorVisible(True)
    End Sub

    ''' <summary>
    ''' Removes every quick-toolbar link that points at one of the five status items, then re-adds
    ''' them in a fixed order. A True argument starts a new group, giving three groups:
    ''' BarStaticItem3 with BarStaticItem10, the spacer with the badge, and BarStaticItem2. Running
    ''' it twice gives the same layout.
    ''' </summary>
    Private Sub ArrangeQuickToolbarStatusItems()
        Dim statusItems As DevExpress.XtraBars.BarItem() = {
            BarStaticItem3,
            BarStaticItem10,
            UpdatePreviewSpacerItem,
            UpdatePreviewIndicatorItem,
            BarStaticItem2
        }

        ' Iterates backwards so RemoveAt does not shift indices that have not been visited yet.
        ' For example, with matches at indices 2 and 3, removing 3 first leaves index 2 pointing
        ' at the same link.
        For linkIndex As Integer = RibbonControl1.QuickToolbarItemLinks.Count - 1 To 0 Step -1
            Dim link = RibbonControl1.QuickToolbarItemLinks(linkIndex)
            ' Uses Is, so links are matched by item reference, not by caption or name.
            If statusItems.Any(Function(item) item Is link.Item) Then
                RibbonControl1.QuickToolbarItemLinks.RemoveAt(linkIndex)
            End If
        Next

        RibbonControl1.QuickToolbarItemLinks.Add(BarStaticItem3, True)
        RibbonControl1.QuickToolbarItemLinks.Add(BarStaticItem10)
        RibbonControl1.QuickToolbarItemLinks.Add(UpdatePreviewSpacerItem, True)
        RibbonControl1.QuickToolbarItemLinks.Add(UpdatePreviewIndicatorItem)
        RibbonControl1.QuickToolbarItemLinks.Add(BarStaticItem2, True)
    End Sub

    ''' <summary>
    ''' Hiding also stops the pulse. Showing never starts it; only SetUpdateStatus does that, when
    ''' an update is flagged.
    ''' </summary>
    Private Sub SetUpdatePreviewIndicatorVisible(isVisible As Boolean)
        If UpdatePreviewIndicatorItem Is Nothing Then Exit Sub
        If UpdatePreviewSpacerItem IsNot Nothing Then
            UpdatePreviewSpacerItem.Visibility = If(isVisible, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        End If
        UpdatePreviewIndicatorItem.Visibility = If(isVisible, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        If Not isVisible Then
            StopUpdatePreviewPulse()
        End If
    End Sub

    ''' <summary>
    ''' Search order: the startup folder with both wyUpdate.exe and client.wyc, then the wyUpdate
    ''' subfolder with both, then the startup folder with the exe alone, then the subfolder with the
    ''' exe alone. Returns Nothing if none is found. If the root has only the exe but the subfolder
    ''' has both files, the subfolder wins. The working directory is always the folder that holds
    ''' the chosen exe.
    ''' </summary>
    Private Function ResolveWyUpdateProbe() As WyUpdateProbe
        Dim rootExe As String = System.IO.Path.Combine(Application.StartupPath, "wyUpdate.exe")
        Dim rootClient As String = System.IO.Path.Combine(Application.StartupPath, "client.wyc")
        If System.IO.File.Exists(rootExe) AndAlso System.IO.File.Exists(rootClient) Then
            Return New WyUpdateProbe() With {
                .ExecutablePath = rootExe,
                .WorkingDirectory = Application.StartupPath,
                .DisplayPath = "wyUpdate.exe"
            }
        End If

        Dim updaterFolder As String = System.IO.Path.Combine(Application.StartupPath, "wyUpdate")
        Dim updaterExe As String = System.IO.Path.Combine(updaterFolder, "wyUpdate.exe")
        Dim updaterClient As String = System.IO.Path.Combine(updaterFolder, "client.wyc")
        If System.IO.File.Exists(updaterExe) AndAlso System.IO.File.Exists(updaterClient) Then
            Return New WyUpdateProbe() With {
                .ExecutablePath = updaterExe,
                .WorkingDirectory = updaterFolder,
                .DisplayPath = System.IO.Path.Combine("wyUpdate", "wyUpdate.exe")
            }
        End If

        If System.IO.File.Exists(rootExe) Then
            Return New WyUpdateProbe() With {
                .ExecutablePath = rootExe,
                .WorkingDirectory = Application.StartupPath,
                .DisplayPath = "wyUpdate.exe"
            }
        End If

        If System.IO.File.Exists(updaterExe) Then
            Return New WyUpdateProbe() With {
                .ExecutablePath = updaterExe,
                .WorkingDirectory = updaterFolder,
                .DisplayPath = System.IO.Path.Combine("wyUpdate", "wyUpdate.exe")
            }
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Result codes: -1 means no executable, a failed start or an exception; -2 means a timeout.
    ''' Any other value is wyUpdate's own exit code, which callers interpret.
    ''' </summary>
    Private Function RunWyUpdateQuickCheck(probe As WyUpdateProbe) As WyUpdateProbeResult
        If probe Is Nothing OrElse String.IsNullOrWhiteSpace(probe.ExecutablePath) OrElse Not System.IO.File.Exists(probe.ExecutablePath) Then
            Return New WyUpdateProbeResult() With {
                .ExitCode = -1,
                .Message = "wyUpdate.exe tapılmadı."
            }
        End If

        Try
            ' UseShellExecute must be False for standard output and standard error to be
            ' redirected.
            Dim startInfo As New System.Diagnostics.ProcessStartInfo(probe.ExecutablePath, "/quickcheck /justcheck /noerr") With {
                .WorkingDirectory = probe.WorkingDirectory,
                .UseShellExecute = False,
                .CreateNoWindow = True,
                .RedirectStandardError = True,
                .RedirectStandardOutput = True
            }

            Using process As System.Diagnostics.Process = System.Diagnostics.Process.Start(startInfo)
                If process Is Nothing Then
                    Return New WyUpdateProbeResult() With {
                        .ExitCode = -1,
                        .Message = "wyUpdate prosesi başladıla bilmədi."
                    }
                End If

                ' Waits up to 60000 ms. On timeout the process is killed, and a failure to kill is
                ' swallowed because the process may have exited in the meantime.
                If Not process.WaitForExit(60000) Then
                    Try
                        process.Kill()
                    Catch
                    End Try

                    Return New WyUpdateProbeResult() With {
                        .ExitCode = -2,
                        .Message = "Yeniləmə yoxlaması 60 saniyə ərzində cavab vermədi."
                    }
                End If

                Dim standardOutput As String = process.StandardOutput.ReadToEnd()
                Dim standardError As String = process.StandardError.ReadToEnd()
                ' Output and error text are joined by a space and trimmed. For example, output
                ' "abc" with empty error text gives "abc". If both are empty, the fallback message
                ' carries the exit code, such as 0.
                Dim message As String = String.Join(" ", {standardOutput, standardError}).Trim()
                If String.IsNullOrWhiteSpace(message) Then
                    message = "wyUpdate çıxış kodu: " & process.ExitCode
                End If

                Return New WyUpdateProbeResult() With {
                    .ExitCode = process.ExitCode,
                    .Message = message
                }
            End Using
        Catch ex As Exception
            Return New WyUpdateProbeResult() With {
                .ExitCode = -1,
                .Message = ex.Message
            }
        End Try
    End Function

    ''' <summary>
    ''' Calls from a worker thread are re-posted to the UI thread with BeginInvoke, so the caller
    ''' does not wait for the update.
    ''' </summary>
    Private Sub SetUpdateStatus(caption As String, hint As String, hasAvailableUpdate As Boolean)
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(Sub() SetUpdateStatus(caption, hint, hasAvailableUpdate)))
            Exit Sub
        End If

        If UpdatePreviewIndicatorItem Is Nothing Then Exit Sub
        ' The flag is stored before the badge changes, so a click always acts on the state the
        ' badge is showing.
        UpdateStatusHasAvailableUpdate = hasAvailableUpdate
        UpdatePreviewIndicatorItem.Caption = caption
        UpdatePreviewIndicatorItem.Hint = hint
        UpdatePreviewIndicatorItem.ImageOptions.Image = If(hasAvailableUpdate, UpdatePreviewGlyphAlert, UpdatePreviewGlyphNormal)
        ApplyUpdateStatusAppearance(caption, hasAvailableUpdate)
        If hasAvailableUpdate Then
            StartUpdatePreviewPulse()
        Else
            StopUpdatePreviewPulse()
        End If
        ' Refresh forces the ribbon to redraw with the new caption, glyph and colours.
        RibbonControl1.Refresh()
    End Sub

    ''' <summary>
    ''' Precedence: an available update wins regardless of caption. After that, a caption containing
    ''' "son versiya" gets the latest style, then "xəta" or "yoxlanmadı" gets the error style, and
    ''' anything else gets the in-progress style. A caption containing both "son versiya" and "xəta"
    ''' is therefore styled as latest.
    ''' </summary>
    Private Sub ApplyUpdateStatusAppearance(caption As String, hasAvailableUpdate As Boolean)
        If UpdatePreviewIndicatorItem Is Nothing Then Exit Sub

        Dim isLatest As Boolean = caption.IndexOf("son versiya", StringComparison.OrdinalIgnoreCase) >= 0
        Dim isError As Boolean = caption.IndexOf("xəta", StringComparison.OrdinalIgnoreCase) >= 0 _
            OrElse caption.IndexOf("yoxlanmadı", StringComparison.OrdinalIgnoreCase) >= 0

        With UpdatePreviewIndicatorItem.ItemAppearance.Normal
            If hasAvailableUpdate Then
                ' Diqqət çəkən oranj fonlu pill — yeni versiya hazır
                .Font = New Font("Tahoma", 9.5F, FontStyle.Bold)
                .ForeColor = Color.White
                .BackColor = Color.FromArgb(245, 124, 0)
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = True
            ElseIf isLatest Then
                ' Uğur: ən son versiya quraşdırılıb
                .Font = New Font("Tahoma", 9.0F, FontStyle.Bold)
                .ForeColor = Color.FromArgb(187, 247, 208)
                ' Setting UseBackColor to False drops the orange pill background, so the skin's
                ' background shows again after an update state is cleared.
                .BackColor = Color.Empty
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = False
            ElseIf isError Then
                .Font = New Font("Tahoma", 9.0F, FontStyle.Bold)
                .ForeColor = Color.FromArgb(254, 202, 202)
                .BackColor = Color.Empty
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = False
            Else
                ' Yoxlama gedir
                .Font = New Font("Tahoma", 9.0F, FontStyle.Bold)
                .ForeColor = Color.FromArgb(226, 232, 240)
                .BackColor = Color.Empty
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = False
            End If
        End With

        With UpdatePreviewIndicatorItem.ItemAppearance.Hovered
            ' The hover font grows to 10pt when an update is pending and to 9.5pt otherwise,
            ' always one step above the normal size.
            .Font = If(hasAvailableUpdate, New Font("Tahoma", 10.0F, FontStyle.Bold), New Font("Tahoma", 9.5F, FontStyle.Bold))
            .ForeColor = Color.White
            .Options.UseFont = True
            .Options.UseForeColor = True
        End With
    End Sub

    ''' <summary>
    ''' With an update flagged, control passes to RestartHelper.StartUpdaterAndExit using the stored
    ''' updater path. Otherwise the click starts a new status check with True as the argument.
    ''' </summary>
    Private Sub UpdatePreviewIndicatorItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If UpdateStatusHasAvailableUpdate Then
            RestartHelper.StartUpdaterAndExit(UpdateStatusWyUpdatePath)
        Else
            BeginWyUpdateStatusCheck(True)
        End If
    End Sub

    ''' <summary>
    ''' The timer is created once, at 900 ms, so its Tick handler is attached only once. Calling
    ''' Start on a timer that is already running has no effect.
    ''' </summary>
    Private Sub StartUpdatePreviewPulse()
        If UpdatePreviewPulseTimer Is Nothing Then
            UpdatePreviewPulseTimer = New System.Windows.Forms.Timer()
            UpdatePreviewPulseTimer.Interval = 900
            AddHandler UpdatePreviewPulseTimer.Tick, AddressOf UpdatePreviewPulseTimer_Tick
        End If
        UpdatePreviewPulseTimer.Start()
    End Sub

    Private Sub StopUpdatePreviewPulse()
        ' If the pulse was never started there is no timer, and there is nothing to stop or reset.
        If UpdatePreviewPulseTimer Is Nothing Then Exit Sub
        UpdatePreviewPulseTimer.Stop()
        UpdatePreviewPulseOn = False
    End Sub
End Class
