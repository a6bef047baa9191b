Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Net.Mail

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    Private Async Sub bankbutoon_Click(sender As Object, e As EventArgs) Handles bankbutoon.Click
        Try
            LogSaleAction("Bank payment button clicked", "", False)
            ' Only the sale path (type 5) waits for promotions, and the refund path (type 6) skips
            ' the check. EnsureSatisKampaniyaReadyAsync shows its own warning when it fails, so
            ' this handler simply returns.
            If IdtipSpinEdit.EditValue = 5 AndAlso Not Await EnsureSatisKampaniyaReadyAsync() Then Return

            ' The total is read after the promotion check, so any promotion result just applied is
            ' already included.
            Dim saleTotal As Decimal = SyncedPayableTotal()
            If HasZeroPricedSaleItem() Then
                CustomMessageError.Show("Satış qiyməti 0 olan məhsullar sistemdə qeydə alınıb. Satışa davam etmək üçün əvvəlcə bu məhsullara qiymət təyin edin.")
                Return
            End If
            ' An empty basket does not start a payment. The input box is cleared and focused so
            ' the cashier can scan again.
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Return
            ElseIf IdtipSpinEdit.EditValue = 5 Then
                ' On the fiscal sale path, failures are only written to the log and no message box
                ' is shown. As on the other paths, the third amount passed to ApplyPaymentAmounts
                ' is the sale total, but WizarPOS is sent only the cash part as paid (as in
                ' nagdodenis), which is 0 here.
                If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                    idodeme = 2
                    ApplyPaymentAmounts(0, saleTotal, If(FiscalRegisterSettings.CurrentProvider() = FiscalRegisterProvider.WizarPOS, 0D, saleTotal), 0, 0)
                    Try
                        Await ExecuteSelectedFiscalSaleAsync()
                    Catch ex As Exception
                        PerakendeSatisLogger.Write(ex, FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None) & " bank satışı dayandı.")
                    End Try
                Else
                    ' The handler awaits before reaching this point, so a second click can arrive
                    ' while a save is running. The flag blocks that second entry. It is cleared in
                    ' Finally so that a failed save still allows a retry.
                    If _isCompletingSale Then Return
                    _isCompletingSale = True
                    Try
                        LockSaleUi()
                        idodeme = 2
                        ApplyPaymentAmounts(0, saleTotal, saleTotal, 0, 0)
                        nbqaimeasaxla()
                    Catch ex As Exception
                        PerakendeSatisLogger.Write(ex)
                        XtraMessageBox.Show("Satış tamamlanmadı." & Environment.NewLine & "Səbəb: " & ex.Message & Environment.NewLine & "OK basıb yenidən cəhd edin.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Finally
                        UnlockSaleUi()
                        _isCompletingSale = False
                    End Try
                End If
            ElseIf IdtipSpinEdit.EditValue = 6 Then
                If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                    idodeme = 2
                    ApplyPaymentAmounts(0, saleTotal, saleTotal, 0, 0)
                    Try
                        Await ExecuteSelectedFiscalReturnAsync()
                    Catch ex As Exception
                        PerakendeSatisLogger.Write(ex, FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None) & " bank qaytarma dayandı.")
                    End Try
                Else
                    ' The local refund sets the same amounts as the fiscal refund path, then saves
                    ' through nbiadesaxla.
                    idodeme = 2
                    ApplyPaymentAmounts(0, saleTotal, saleTotal, 0, 0)
                    nbiadesaxla()
                End If
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Async Sub SatisKampaniyaTimer_Tick(sender As Object, e As EventArgs)
        ' The timer is stopped first so it cannot tick again while the awaited refresh is still
        ' running.
        _satisKampaniyaTimer.Stop()
        Await RefreshSatisKampaniyaAsync()
    End Sub

    Private Async Function RefreshSatisKampaniyaAsync() As Task(Of Boolean)
        ' The gate lets only one refresh run at a time. It is released in Finally, so an exception
        ' cannot leave later refreshes waiting forever.
        Await _satisKampaniyaRefreshGate.WaitAsync()
        Try
            ' If the last applied snapshot matches the current version and no error is stored, the
            ' result is still valid. For example, version 7 with snapshot 7 returns at once, while
            ' snapshot 6 forces a new calculation.
            If _satisKampaniyaSnapshotVersion = _satisKampaniyaVersion AndAlso _satisKampaniyaLastError Is Nothing Then
                Return True
            End If

            If Not IsSatisKampaniyaSale() OrElse SaleRowHandles().Count = 0 Then
                ' When there is nothing to calculate, an empty result stamped with the current
                ' version is applied. Later calls then treat the basket as up to date.
                ApplySatisKampaniyaResult(New KampaniyaSebetSnapshot With {.Version = _satisKampaniyaVersion, .Setirler = New List(Of SatisKampaniyaSebetSetri)(), .DataRows = New Dictionary(Of Integer, DataRow)()}, New SatisKampaniyaHesabi())
                Return True
            End If

            ' The version is captured before the snapshot is built. This lets a basket change made
            ' during HesablaAsync be detected afterwards.
            Dim snapshotVersion = _satisKampaniyaVersion
            Dim snapshot = CreateSatisKampaniyaSnapshot(snapshotVersion)
            Dim hesab = Await _satisKampaniyaService.HesablaAsync(My.Settings.datamagazaConnectionString, snapshot.Setirler)

            ' If the version moved during the await (for example captured 7, now 8) or the form
            ' was closed, the result is dropped. The call returns False so the caller can try
            ' again.
            If snapshotVersion <> _satisKampaniyaVersion OrElse IsDisposed Then
                Return False
            End If

            ApplySatisKampaniyaResult(snapshot, hesab)
            Return True
        Catch ex As Exception
            ' The stored error alone makes the next call recalculate. Per-row results are cleared,
            ' and the totals are resynced and repainted without promotions.
            _satisKampaniyaByRow.Clear()
            _satisKampaniyaSnapshotVersion = -1
            _satisKampaniyaLastError = ex
            ShowSatisKampaniyaError()
            GridControl1.Invalidate()
            SyncSaleTotals(False)
            PerakendeSatisLogger.Write(ex, "Satış kampaniyası hesablanmadı.")
            Return False
        Finally
            _satisKampaniyaRefreshGate.Release()
        End Try
    End Function

    Private Async Function EnsureSatisKampaniyaReadyAsync(Optional showMessage As Boolean = True) As Task(Of Boolean)
        ' This uses the same no-work condition as RefreshSatisKampaniyaAsync, so there is nothing
        ' to wait for.
        If Not IsSatisKampaniyaSale() OrElse SaleRowHandles().Count = 0 Then Return True

        If SaleDateOverrideIsActive Then
            Dim overrideMessage As String = Nothing
            If Not TryEnsureSaleDateOverrideAllowed(overrideMessage) Then
                overrideMessage = ClearSaleDateOverrideForCampaign(overrideMessage)
                If showMessage Then XtraMessageBox.Show(overrideMessage, "Satış tarixi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If

        ' Stopping the pending timer means the refresh below is the one that runs now, and no
        ' duplicate tick follows right after.
        _satisKampaniyaTimer.Stop()

        ' Two attempts allow for the basket changing during the first calculation. Success also
        ' requires the applied snapshot to be current and error-free.
        For attempt As Integer = 1 To 2
            Dim isReady = Await RefreshSatisKampaniyaAsync()
            If isReady AndAlso _satisKampaniyaSnapshotVersion = _satisKampaniyaVersion AndAlso _satisKampaniyaLastError Is Nothing Then
                Return True
            End If
        Next

        ' If no error is stored, the attempts ran out because the basket kept changing, and this
        ' message says so.
        Dim message = If(_satisKampaniyaLastError Is Nothing,
                         "Səbət dəyişdiyi üçün kampaniya hesabı tamamlanmadı.",
                         _satisKampaniyaLastError.Message)
        If showMessage Then XtraMessageBox.Show("Kampaniyalar yoxlanmadan satış davam etdirilmədi." & Environment.NewLine & message, "Kampaniya yoxlanışı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function

End Class
