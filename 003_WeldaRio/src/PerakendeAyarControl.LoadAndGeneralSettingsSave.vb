Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen

Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private _activeFiscalProvider As FiscalRegisterProvider = FiscalRegisterProvider.None
    Private _credentialLayoutCaptured As Boolean = False
    ''' <summary>
    ''' True only while ReloadSettings copies the stored fiscal-provider flags into their check
    ''' boxes. It is lowered again before InitializeFiscalProviderProfile runs.
    ''' </summary>
    Private _loadingFiscalProvider As Boolean = False
    Private _switchingFiscalProvider As Boolean = False

    Private WithEvents ComboCashPaymentShortcut As DevExpress.XtraEditors.ComboBoxEdit
    Private WithEvents ComboReceiptPaymentShortcut As DevExpress.XtraEditors.ComboBoxEdit
    Private WithEvents ComboReceiptlessShortcut As DevExpress.XtraEditors.ComboBoxEdit
    Private WithEvents ComboReceiptlessPolicy As DevExpress.XtraEditors.ComboBoxEdit
    Private WithEvents SimpleButtonSatisTehlukesizlikSave As DevExpress.XtraEditors.SimpleButton
    Private WithEvents SimpleButtonSatisTehlukesizlikDefaults As DevExpress.XtraEditors.SimpleButton
    Private WithEvents SimpleButtonSatisTehlukesizlikClose As DevExpress.XtraEditors.SimpleButton
    Private WithEvents CheckEditDataPay As DevExpress.XtraEditors.CheckEdit
    Private WithEvents CheckEditOmnitech As DevExpress.XtraEditors.CheckEdit
    Private WithEvents CheckEditNba As DevExpress.XtraEditors.CheckEdit
    Private WithEvents CheckEditNbaLegacy As DevExpress.XtraEditors.CheckEdit

    Public Sub New()
        InitializeComponent()
        ' Removes any data bindings the designer attached to TextEdit2, right after the controls
        ' are created, so that editor is not tied to a data source.
        TextEdit2.DataBindings.Clear()
    End Sub

    ''' <summary>
    ''' ReloadSettings sets _settingsLoaded itself. If the owner already called ReloadSettings
    ''' before the control is shown, the Load event does not load a second time.
    ''' </summary>
    Private Sub PerakendeAyarControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not _settingsLoaded Then
            ReloadSettings()
        End If
    End Sub

    ''' <summary>
    ''' Repopulates every tab in a fixed order: central settings first, then terminal data,
    ''' printers, receipt output, company data, stock flags and local settings, then the fiscal,
    ''' log, sale-interaction and quick-menu tabs. An exception stops the remaining steps and is
    ''' shown in a message box, leaving later tabs unrefreshed. _applyingGeneralSettings stays True
    ''' for the whole run and is reset in Finally even when a step throws.
    ''' </summary>
    Public Sub ReloadSettings()
        _settingsLoaded = True
        ' Cleared before the central load so that if that load throws, a later save fails in
        ' CaptureGeneralSettings instead of writing stale central values.
        _centralSettings = Nothing
        _applyingGeneralSettings = True
        Try
            Try
                Dim centralRepository As New PerakendeCentralSettingsRepository(
                    My.MySettings.Default.datamagazaConnectionString)
                ApplyCentralSettings(centralRepository.Load())

                terminalyukle()
                ' Cleared before printerleryukle appends the installed printers, so reloading does
                ' not duplicate entries.
                ComboBox1.Items.Clear()
                printerleryukle()
                TerminalayarTableAdapter.Fill(TerminalDataSet.terminalayar)
                ' Loaded with 0 here, whereas a successful terminal save reloads receipt output
                ' with the saved terminal row's id.
                ApplyReceiptOutputSettings(ReceiptOutputSettingsRepository.Load(0))
                SirketTableAdapter.Fill(Setayar.sirket)
                Dim saleSettings = PerakendeSatisAyarRepository.Load()
                CheckEdit2.Checked = saleSettings.BitenMehsul
                CheckEdit5.Checked = My.MySettings.Default.barkodoxuyucu
                CheckEdit6.Checked = My.MySettings.Default.satissiyahiboyuk
                CheckEdit3.Checked = saleSettings.MiqdarQaliq
                qeydcheckedit.Checked = My.MySettings.Default.qeydaktiv
                CheckEdit9.Checked = My.MySettings.Default.backupsettings
                _legacyFiscalProfile = CurrentFiscalProviderProfile()
                EnsureFiscalProviderControls()
                ' The flag brackets only these five assignments. The profile is initialized after
                ' the flag is lowered.
                _loadingFiscalProvider = True
                CheckEdit10.Checked = My.MySettings.Default.cashpos
                CheckEdit11.Checked = My.MySettings.Default.wizarpos
                CheckEditDataPay.Checked = My.MySettings.Default.datapay
                CheckEditOmnitech.Checked = My.MySettings.Default.omnitech
                CheckEditNba.Checked = My.MySettings.Default.nba
                _loadingFiscalProvider = False
                InitializeFiscalProviderProfile()
                EnsureLogAyarTab()
                LogAyarlariYukle()
                EnsureSatisTehlukesizlikTab()
                SatisTehlukesizlikAyarlariYukle()
                EnsureQuickMenuSettingsTab()
                ' Uses _quickMenuSettingsEditor right after EnsureQuickMenuSettingsTab, so that
                ' call must leave the field set or a NullReferenceException ends the reload here.
                _quickMenuSettingsEditor.LoadData()
                EnsureReceiptTemplateLauncher()
                EnsureGeneralSettingsLayout()
                ' After a successful load the control always opens on TabPage2.
                TabControl1.SelectedTab = TabPage2
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            _applyingGeneralSettings = False
        End Try
    End Sub
    ''' <summary>
    ''' Assigns a fixed connection string for terminal.mdb to the termalayar setting, then fills
    ''' nbaayar. The database path is relative, so it resolves against the process working
    ''' directory. Errors are only shown, never rethrown, so ReloadSettings continues with its next
    ''' step.
    ''' </summary>
    Sub terminalyukle()
        Try
            My.MySettings.Default("termalayar") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"

            NbaayarTableAdapter.Fill(TerminalDataSet.nbaayar)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets acilisdaekranCheckEdit only when the trimmed file text is exactly "True" or "False",
    ''' compared case-sensitively. Any other content leaves the box unchanged, and a missing file or
    ''' read error is ignored without a message.
    ''' </summary>
    Sub fullyoxla()
        Try
            Dim srfull As StreamReader = My.Computer.FileSystem.OpenTextFileReader("ayarlar\fullekran.txt")
            Dim fullekran = srfull.ReadToEnd().Trim()

            srfull.Close()
            If fullekran = "False" Then
                acilisdaekranCheckEdit.Checked = False
            ElseIf fullekran = "True" Then
                acilisdaekranCheckEdit.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Appends each installed printer name to ComboBox1 in the order the system reports them. An
    ''' enumeration error is shown in a message box, and the outer handler discards anything else.
    ''' </summary>
    Sub printerleryukle()
        Try
            Dim defaultprinter As New Printing.PrinterSettings()
            Try
                For Each prn As String In Printing.PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(prn)
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Delegates entirely to SaveReceiptOutputSettings.
    ''' </summary>
    Sub cekprintersaxla()
        SaveReceiptOutputSettings()
    End Sub
    ''' <summary>
    ''' Overwrites ayarlar\fullekran.txt with a single True or False line taken from
    ''' acilisdaekranCheckEdit, the two values fullyoxla recognizes. Write errors are discarded, so
    ''' callers receive no signal of failure.
    ''' </summary>
    Sub fullsaxla()
        Try
            Dim srfull As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("ayarlar\fullekran.txt", False)

            If acilisdaekranCheckEdit.Checked Then
                srfull.WriteLine("True")
            ElseIf acilisdaekranCheckEdit.Checked = False Then
                srfull.WriteLine("False")
            End If
            srfull.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saving runs in two phases. First the form is captured into a snapshot and pushed through the
    ''' bindings, and any failure there aborts everything with one error. Then four independent
    ''' steps each write and read back their own store. A failing step is logged and listed but does
    ''' not stop the later steps. For example, a terminal database error still lets stock and local
    ''' settings save, and only the terminal line appears in the failure list.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim settingsSnapshot As GeneralSettingsSnapshot
        Try
            ' Captured before anything is written so every step works from the same values, even
            ' though the central step later resets CheckEdit4 and CheckEdit1 through
            ' ApplyCentralSettings.
            settingsSnapshot = CaptureGeneralSettings()
            WriteGeneralSettingsBindings(settingsSnapshot)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Ayarlar saxlanmağa hazırlanmadı.",
                                       "SimpleButton1_Click",
                                       "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\perakendeayar.vb",
                                       214)
            DevExpress.XtraEditors.XtraMessageBox.Show(
                "Ayarlar saxlanmağa hazırlanmadı:" & Environment.NewLine & ex.Message,
                "Ayarlar saxlanmadı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        Dim failures As New List(Of String)()
        ' Each step reads the snapshot rather than the controls, so the central step reapplying
        ' its result to the check boxes does not affect the steps after it.
        RunRequiredSaveStep(failures, "Mərkəzi satış ayarları", Sub() SaveAndVerifyCentralSettings(settingsSnapshot))
        RunRequiredSaveStep(failures, "Terminal ayarları", Sub() SaveAndVerifyTerminalSettings(settingsSnapshot))
        RunRequiredSaveStep(failures, "Stok və qalıq ayarları", Sub() SaveAndVerifySaleSettings(settingsSnapshot))
        RunRequiredSaveStep(failures, "Lokal proqram ayarları", Sub() SaveAndVerifyLocalSettings(settingsSnapshot))

        If failures.Count > 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(
                "Bəzi ayarlar saxlanmadı. Saxlanmayan hissələr:" & Environment.NewLine & Environment.NewLine &
                String.Join(Environment.NewLine, failures.ToArray()),
                "Ayarlar tam saxlanmadı", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show(
                "Bütün ayarlar saxlanıldı və saxlanılan yerlərdən geri oxunaraq yoxlanıldı.",
                "Ayarlar saxlanıldı", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Throws before building anything if central settings never loaded or no terminal row is
    ''' current. Log interval and retention are raised to at least 1, so a spin value of 0 or -5 is
    ''' stored as 1. CashRegisterId comes from the current row's idkassa column, not from an editor.
    ''' </summary>
    Private Function CaptureGeneralSettings() As GeneralSettingsSnapshot
        If _centralSettings Is Nothing Then
            Throw New InvalidOperationException("Mərkəzi satış ayarı yüklənməyib. Ayarları yenidən açın.")
        End If

        Dim terminalRowView = TryCast(TerminalayarBindingSource.Current, DataRowView)
        If terminalRowView Is Nothing Then
            Throw New InvalidOperationException("Aktiv terminal ayarı tapılmadı.")
        End If

        Dim warehouseId As Integer? = Nothing
        ' Blank or whitespace warehouse text yields a null WarehouseId, which the terminal save
        ' writes as DBNull. Non-numeric text makes Convert.ToInt32 throw, which aborts the save
        ' before any step runs.
        Dim warehouseText = Convert.ToString(TextEdit3.EditValue).Trim()
        If Not String.IsNullOrWhiteSpace(warehouseText) Then
            warehouseId = Convert.ToInt32(TextEdit3.EditValue)
        End If

        Return New GeneralSettingsSnapshot With {
            .OriginalCentralSettings = _centralSettings,
            .TerminalSettingsId = Convert.ToInt32(terminalRowView("id")),
            .WarehouseId = warehouseId,
            .CashRegisterId = ReadNullableInteger(terminalRowView.Row, "idkassa"),
            .CashRegisterName = Convert.ToString(TextEdit1.EditValue).Trim(),
            .SoundEnabled = barkodtapilmasaCheckEdit.Checked,
            .ReceiptEnabled = qebzcixsinCheckEdit.Checked,
            .FullScreen = acilisdaekranCheckEdit.Checked,
            .CombineProducts = CheckEdit4.Checked,
            .DifferentPaymentEnabled = CheckEdit1.Checked,
            .PreventOutOfStockSale = CheckEdit2.Checked,
            .ShowRemainingQuantity = CheckEdit3.Checked,
            .ShowNoteWindow = qeydcheckedit.Checked,
            .BarcodeReaderEnabled = CheckEdit5.Checked,
            .LargeProductNames = CheckEdit6.Checked,
            .BackupWarningEnabled = CheckEdit9.Checked,
            .InteractionSettings = ReadSatisTehlukesizlikSettingsFromUi(),
            .LogEnabled = CheckEditLogEnabled.Checked,
            .LogEmailEnabled = CheckEditLogEmailEnabled.Checked,
            .LogEmail = TextEditLogEmail.Text.Trim(),
            .LogIntervalHours = Math.Max(1, Convert.ToInt32(SpinEditLogIntervalHours.Value)),
            .LogRetentionDays = Math.Max(1, Convert.ToInt32(SpinEditLogRetentionDays.Value))
        }
    End Function

    ''' <summary>
    ''' Forces the five bound editors to push their values into the data source, then ends the
    ''' pending edit so the current DataRowView commits to its row. This only changes the in-memory
    ''' dataset; the database write happens in SaveAndVerifyTerminalSettings from the snapshot.
    ''' </summary>
    Private Sub WriteGeneralSettingsBindings(snapshot As GeneralSettingsSnapshot)
        Dim bindingControls() As Control = {TextEdit3, TextEdit1, barkodtapilmasaCheckEdit, qebzcixsinCheckEdit,
                                           acilisdaekranCheckEdit}
        For Each bindingControl In bindingControls
            For Each controlBinding As Binding In bindingControl.DataBindings
                controlBinding.WriteValue()
            Next
        Next

        Dim terminalRowView = TryCast(TerminalayarBindingSource.Current, DataRowView)
        If terminalRowView Is Nothing Then
            Throw New InvalidOperationException("Aktiv terminal ayarı tapılmadı.")
        End If

        TerminalayarBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Turns any exception from one save action into a log entry and a line of the form "• step:
    ''' message" in failures. It never rethrows, so the caller judges success only by whether the
    ''' list is empty.
    ''' </summary>
    Private Shared Sub RunRequiredSaveStep(failures As List(Of String), stepName As String, saveAction As Action)
        Try
            saveAction.Invoke()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, stepName & " saxlanmadı.",
                                       "RunRequiredSaveStep",
                                       "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\perakendeayar.vb",
                                       339)
            failures.Add("• " & stepName & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the originally loaded central settings plus the two new flags to the repository. The
    ''' check boxes then show the object Save returns, not the snapshot values.
    ''' </summary>
    Private Sub SaveAndVerifyCentralSettings(snapshot As GeneralSettingsSnapshot)
        Dim centralRepository As New PerakendeCentralSettingsRepository(
            My.MySettings.Default.datamagazaConnectionString)
        ApplyCentralSettings(centralRepository.Save(snapshot.OriginalCentralSettings,
                                                    snapshot.CombineProducts,
                                                    snapshot.DifferentPaymentEnabled))
    End Sub

    ''' <summary>
    ''' Restores the previous _applyingGeneralSettings value instead of forcing False. When called
    ''' inside ReloadSettings, the outer True therefore stays in place until ReloadSettings' own
    ''' Finally.
    ''' </summary>
    Private Sub ApplyCentralSettings(settings As PerakendeCentralSettings)
        Dim originalApplyingGeneralSettings = _applyingGeneralSettings
        _applyingGeneralSettings = True
        Try
            _centralSettings = settings
            CheckEdit4.Checked = settings.CombineProducts
            CheckEdit1.Checked = settings.DifferentPaymentEnabled
        Finally
            _applyingGeneralSettings = originalApplyingGeneralSettings
        End Try
    End Sub

    ''' <summary>
    ''' Writes the snapshot straight to the ayar table and requires exactly one affected row. It
    ''' then reads the table back through TerminalayarTableAdapter and compares each written column.
    ''' Only after that check passes are the bound dataset and the receipt output settings for this
    ''' terminal id reloaded.
    ''' </summary>
    Private Sub SaveAndVerifyTerminalSettings(snapshot As GeneralSettingsSnapshot)
        Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
            connection.Open()
            Using command As New OleDbCommand(
                "UPDATE ayar SET idkassa = ?, idambar = ?, kassaad = ?, ses = ?, qebzcixsin = ?, fulekran = ? WHERE id = ?",
                connection)
                ' OLE DB binds ? placeholders by position, not by name, so these Add calls must
                ' stay in the same order as the columns in the SQL text.
                command.Parameters.Add("@idkassa", OleDbType.Integer).Value =
                    If(snapshot.CashRegisterId.HasValue, CObj(snapshot.CashRegisterId.Value), DBNull.Value)
                command.Parameters.Add("@idambar", OleDbType.Integer).Value =
                    If(snapshot.WarehouseId.HasValue, CObj(snapshot.WarehouseId.Value), DBNull.Value)
                command.Parameters.Add("@kassaad", OleDbType.VarWChar, 255).Value = snapshot.CashRegisterName
                command.Parameters.Add("@ses", OleDbType.Boolean).Value = snapshot.SoundEnabled
                command.Parameters.Add("@qebzcixsin", OleDbType.Boolean).Value = snapshot.ReceiptEnabled
                command.Parameters.Add("@fulekran", OleDbType.Boolean).Value = snapshot.FullScreen
                command.Parameters.Add("@id", OleDbType.Integer).Value = snapshot.TerminalSettingsId

                ' Zero rows means no row has this id, and more than one means the id is not
                ' unique; both count as failure.
                If command.ExecuteNonQuery() <> 1 Then
                    Throw New InvalidOperationException("Lokal terminal ayarı saxlanmadı.")
                End If
            End Using
        End Using

        ' GetData returns a new table instead of touching the bound dataset, so the comparison
        ' uses what the adapter's query reads back.
        Dim terminalTable = TerminalayarTableAdapter.GetData()
        Dim savedRows = terminalTable.Select("id = " & snapshot.TerminalSettingsId.ToString())
        If savedRows.Length <> 1 Then
            Throw New InvalidOperationException("Saxlanmış terminal sətri geri oxunmadı.")
        End If

        Dim row = savedRows(0)
        Dim warehouseMatches = ReadNullableInteger(row, "idambar") = snapshot.WarehouseId
        Dim cashRegisterMatches = ReadNullableInteger(row, "idkassa") = snapshot.CashRegisterId
        Dim sameSelection = warehouseMatches AndAlso cashRegisterMatches AndAlso
                            String.Equals(ReadString(row, "kassaad"), snapshot.CashRegisterName, StringComparison.Ordinal) AndAlso
                            ReadBoolean(row, "ses") = snapshot.SoundEnabled AndAlso
                            ReadBoolean(row, "qebzcixsin") = snapshot.ReceiptEnabled
        Dim sameFullScreen = ReadBoolean(row, "fulekran") = snapshot.FullScreen
        If Not sameSelection OrElse Not sameFullScreen Then
            Throw New InvalidOperationException("Terminal seçimləri lokal fayldakı dəyərlə uyğun gəlmir.")
        End If

        ' Refilled only after verification passed. A failed check leaves the bound data as the
        ' bindings wrote it.
        TerminalayarTableAdapter.Fill(TerminalDataSet.terminalayar)
        ApplyReceiptOutputSettings(ReceiptOutputSettingsRepository.Load(snapshot.TerminalSettingsId))
    End Sub

    ''' <summary>
    ''' Compares both flags against a fresh Load. BitenMehsul and MiqdarQaliq are the stored
    ''' counterparts of PreventOutOfStockSale and ShowRemainingQuantity.
    ''' </summary>
    Private Sub SaveAndVerifySaleSettings(snapshot As GeneralSettingsSnapshot)
        PerakendeSatisAyarRepository.Save(snapshot.PreventOutOfStockSale, snapshot.ShowRemainingQuantity)
        Dim savedSettings = PerakendeSatisAyarRepository.Load()
        If savedSettings.BitenMehsul <> snapshot.PreventOutOfStockSale OrElse
           savedSettings.MiqdarQaliq <> snapshot.ShowRemainingQuantity Then
            Throw New InvalidOperationException("Stok və qalıq ayarları geri oxunarkən uyğun gəlmədi.")
        End If
    End Sub

    ''' <summary>
    ''' Saves the interaction settings through their service, assigns the My.Settings values and
    ''' calls Save. It then builds a new MySettings instance with the same SettingsKey, so values
    ''' are read from the settings store rather than from the Default instance just written.
    ''' Interaction settings match when their Describe texts are identical, compared ordinally.
    ''' </summary>
    Private Sub SaveAndVerifyLocalSettings(snapshot As GeneralSettingsSnapshot)
        PerakendeSatisInteractionSettingsService.Save(snapshot.InteractionSettings, False)
        My.MySettings.Default.qeydaktiv = snapshot.ShowNoteWindow
        My.MySettings.Default.barkodoxuyucu = snapshot.BarcodeReaderEnabled
        My.MySettings.Default.satissiyahiboyuk = snapshot.LargeProductNames
        My.MySettings.Default.backupsettings = snapshot.BackupWarningEnabled
        My.MySettings.Default.perakendeLogEnabled = snapshot.LogEnabled
        My.MySettings.Default.perakendeLogEmailEnabled = snapshot.LogEmailEnabled
        My.MySettings.Default.perakendeLogEmailTo = snapshot.LogEmail
        My.MySettings.Default.perakendeLogEmailIntervalHours = snapshot.LogIntervalHours
        My.MySettings.Default.perakendeLogRetentionDays = snapshot.LogRetentionDays
        My.MySettings.Default.Save()

        Dim savedSettings As New My.MySettings() With {
            .SettingsKey = My.MySettings.Default.SettingsKey
        }
        Dim savedInteractionSettings = PerakendeSatisInteractionSettingsService.LoadFrom(savedSettings)
        Dim settingsMatch = savedSettings.qeydaktiv = snapshot.ShowNoteWindow AndAlso
                            savedSettings.barkodoxuyucu = snapshot.BarcodeReaderEnabled AndAlso
                            savedSettings.satissiyahiboyuk = snapshot.LargeProductNames AndAlso
                            savedSettings.backupsettings = snapshot.BackupWarningEnabled AndAlso
                            savedSettings.perakendeLogEnabled = snapshot.LogEnabled AndAlso
                            savedSettings.perakendeLogEmailEnabled = snapshot.LogEmailEnabled AndAlso
                            String.Equals(savedSettings.perakendeLogEmailTo, snapshot.LogEmail, StringComparison.Ordinal) AndAlso
                            savedSettings.perakendeLogEmailIntervalHours = snapshot.LogIntervalHours AndAlso
                            savedSettings.perakendeLogRetentionDays = snapshot.LogRetentionDays
        Dim interactionMatch = String.Equals(
            PerakendeSatisInteractionSettingsService.Describe(savedInteractionSettings),
            PerakendeSatisInteractionSettingsService.Describe(snapshot.InteractionSettings),
            StringComparison.Ordinal)
        If Not settingsMatch OrElse Not interactionMatch Then
            Throw New InvalidOperationException("Lokal proqram ayarları fayldan geri oxunarkən uyğun gəlmədi.")
        End If

        ' Reached only when every read-back matched; a mismatch throws first and the service is
        ' not started.
        PerakendeLogEmailService.Start()
    End Sub

    ''' <summary>
    ''' A DBNull column reads as False. A null ses therefore matches a snapshot value of False but
    ''' not True.
    ''' </summary>
    Private Shared Function ReadBoolean(row As DataRow, columnName As String) As Boolean
        Return Not row.IsNull(columnName) AndAlso Convert.ToBoolean(row(columnName))
    End Function

End Class
