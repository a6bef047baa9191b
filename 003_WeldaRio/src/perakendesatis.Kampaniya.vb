Imports System.Data.SqlClient

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides both the panel and the grid column when there is no result, no lines, or no applied
    ''' campaign. Otherwise it fills the panel with the campaign names and the total discount.
    ''' </summary>
    Private Sub UpdateSatisKampaniyaPresentation(hesab As SatisKampaniyaHesabi)
        If hesab Is Nothing OrElse hesab.Setirler.Count = 0 Then
            _satisKampaniyaPanel.Visible = False
            _satisKampaniyaColumn.Visible = False
            Return
        End If

        If Not hesab.KampaniyaVar Then
            _satisKampaniyaPanel.Visible = False
            _satisKampaniyaColumn.Visible = False
            Return
        End If

        Dim adlar = String.Join(", ", hesab.KampaniyaAdlari)
        ' Keeps the joined names at 70 characters at most. For example, 85 characters become the
        ' first 67 plus "...", giving exactly 70.
        If adlar.Length > 70 Then adlar = adlar.Substring(0, 67) & "..."
        ' One campaign gives the plain title. Three campaigns give "★ 3 KAMPANİYA TƏTBİQ OLUNDU".
        _satisKampaniyaTitle.Text = If(hesab.KampaniyaAdlari.Count = 1, "★ KAMPANİYA TƏTBİQ OLUNDU", "★ " & hesab.KampaniyaAdlari.Count.ToString() & " KAMPANİYA TƏTBİQ OLUNDU")
        _satisKampaniyaTitle.Appearance.ForeColor = Color.FromArgb(18, 112, 70)
        _satisKampaniyaDetail.Appearance.ForeColor = Color.FromArgb(35, 67, 54)
        _satisKampaniyaPanel.Appearance.BackColor = Color.FromArgb(232, 248, 240)
        _satisKampaniyaPanel.Appearance.BorderColor = Color.FromArgb(53, 170, 111)
        _satisKampaniyaDetail.Text = adlar & Environment.NewLine &
                                    "Hər məhsula yalnız 1 kampaniya • " & hesab.KampaniyaEndirimi.ToString("0.00") & " ₼ endirim"
        _satisKampaniyaPanel.Visible = True
        _satisKampaniyaColumn.Visible = True
        ' Places the column at visible index 4, or after the last visible column when fewer than
        ' four are visible.
        _satisKampaniyaColumn.VisibleIndex = Math.Min(4, GridView1.VisibleColumns.Count)
    End Sub

    Private Function CariSatisKampaniyaQebzMetni() As String
        ' In return mode no campaign text is produced for the receipt.
        If IsSatisKampaniyaReturn() Then Return Nothing

        ' Passes every calculated line, whether it applies or not, to the receipt formatter.
        Return SatisKampaniyaCixisService.QebzMetni(_satisKampaniyaByRow.Values)
    End Function

    ''' <summary>
    ''' Unlike the error state, this leaves the column's visibility unchanged.
    ''' </summary>
    Private Sub ShowSatisKampaniyaChecking()
        _satisKampaniyaTitle.Text = "KAMPANİYA YOXLANIŞI"
        _satisKampaniyaDetail.Text = "Səbət üçün aktiv kampaniyalar hesablanır..."
        _satisKampaniyaTitle.Appearance.ForeColor = Color.FromArgb(33, 103, 163)
        _satisKampaniyaDetail.Appearance.ForeColor = Color.FromArgb(47, 75, 102)
        _satisKampaniyaPanel.Appearance.BackColor = Color.FromArgb(235, 245, 253)
        _satisKampaniyaPanel.Appearance.BorderColor = Color.FromArgb(90, 156, 211)
        _satisKampaniyaPanel.Visible = True
    End Sub

    Private Sub ShowSatisKampaniyaError()
        _satisKampaniyaTitle.Text = "KAMPANİYA YOXLANA BİLMƏDİ"
        _satisKampaniyaDetail.Text = "Satışdan əvvəl bağlantını yoxlayıb yenidən cəhd edin."
        _satisKampaniyaTitle.Appearance.ForeColor = Color.FromArgb(164, 80, 0)
        _satisKampaniyaDetail.Appearance.ForeColor = Color.FromArgb(111, 68, 24)
        _satisKampaniyaPanel.Appearance.BackColor = Color.FromArgb(255, 244, 224)
        _satisKampaniyaPanel.Appearance.BorderColor = Color.FromArgb(231, 155, 65)
        _satisKampaniyaPanel.Visible = True
        ' Hides the column so that stale campaign text is not shown beside an error.
        _satisKampaniyaColumn.Visible = False
    End Sub

    Private Sub SatisKampaniyaColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        ' Only value reads for the unbound campaign column are handled; all other requests keep
        ' their default value.
        If e.Column IsNot _satisKampaniyaColumn OrElse Not e.IsGetData Then Return
        If e.ListSourceRowIndex < 0 OrElse e.ListSourceRowIndex >= PerakendemalhereketBindingSource.Count Then Return

        Dim rowView = TryCast(PerakendemalhereketBindingSource.List(e.ListSourceRowIndex), DataRowView)
        If rowView Is Nothing Then Return

        Dim setir As SatisKampaniyaHesabSetri = Nothing
        ' Rows without a calculated line keep an empty cell. Applied lines read, for example,
        ' "Name • 2/3 kampaniyalı • 5 limit qalır"; lines that don't apply show their reason text.
        If _satisKampaniyaByRow.TryGetValue(rowView.Row, setir) Then
            If setir.TetbiqOlunur Then
                Dim mesaj = setir.KampaniyaliMiqdar.ToString("0.###") & "/" &
                            setir.Miqdar.ToString("0.###") & " kampaniyalı"
                Dim kalan = If(setir.KampaniyadanSonraQalanMiqdar.HasValue,
                              " • " & setir.KampaniyadanSonraQalanMiqdar.Value.ToString("0.###") & " limit qalır",
                              String.Empty)
                e.Value = setir.KampaniyaAdi & " • " & mesaj & kalan
            Else
                e.Value = setir.TetbiqOlunmamaSebebi
            End If
        End If
    End Sub

    ''' <summary>
    ''' Used by both pricing and styling, so campaign prices and colours appear only in sale mode,
    ''' and only on lines whose campaign applies.
    ''' </summary>
    Private Function TryGetSatisKampaniyaSetri(rowHandle As Integer, ByRef setir As SatisKampaniyaHesabSetri) As Boolean
        setir = Nothing
        If Not IsSatisKampaniyaSale() Then Return False

        Dim sourceRow As DataRow = SatisKampaniyaDataRow(rowHandle)
        Return sourceRow IsNot Nothing AndAlso
               _satisKampaniyaByRow.TryGetValue(sourceRow, setir) AndAlso
               setir.TetbiqOlunur
    End Function

    Private Sub ApplySatisKampaniyaPrice(rowHandle As Integer, ByRef amounts As SaleRowAmounts)
        Dim setir As SatisKampaniyaHesabSetri = Nothing
        If Not TryGetSatisKampaniyaSetri(rowHandle, setir) Then Return

        If amounts.Quantity > 0D Then
            amounts.NetUnitPrice = setir.NetSetirMeblegi / amounts.Quantity
            ' Keeps the line net as an exact total beside the unit price, which may not divide
            ' evenly (10.00 over 3 units).
            amounts.HasExactPayableTotal = True
            amounts.ExactPayableTotal = setir.NetSetirMeblegi
            If amounts.UnitPrice > 0D Then
                amounts.DiscountPercent = Math.Round(
                    (amounts.UnitPrice - amounts.NetUnitPrice) * 100D / amounts.UnitPrice,
                    6,
                    MidpointRounding.AwayFromZero)
            End If
        End If
    End Sub

    Private Sub ApplySatisKampaniyaRowStyle(rowHandle As Integer,
                                            appearance As DevExpress.Utils.AppearanceObject)
        Dim setir As SatisKampaniyaHesabSetri = Nothing
        If Not TryGetSatisKampaniyaSetri(rowHandle, setir) Then Return

        ' The focused row gets its own colours, so the selection stays visible on a campaign row.
        If rowHandle = GridView1.FocusedRowHandle Then
            appearance.BackColor = FocusedSaleRowBackColor
            appearance.ForeColor = FocusedSaleRowForeColor
        Else
            appearance.BackColor = KampaniyaRowBackColor
            appearance.ForeColor = KampaniyaRowForeColor
        End If
        appearance.Options.UseBackColor = True
        appearance.Options.UseForeColor = True
    End Sub

    Private Sub AssertSatisKampaniyaReadyForSave()
        If Not IsSatisKampaniyaSale() Then Return
        ' An empty basket needs no campaign check.
        If SaleRowHandles().Count = 0 Then Return

        ' Throws when the basket changed after the last applied calculation, or when that
        ' calculation failed.
        If _satisKampaniyaSnapshotVersion <> _satisKampaniyaVersion OrElse _satisKampaniyaLastError IsNot Nothing Then
            Throw New InvalidOperationException("Satış kampaniyaları son səbət üçün yoxlanmayıb. Ödənişi yenidən başladın.")
        End If
    End Sub

    ''' <summary>
    ''' Recalculates at once and waits on the async call on the calling thread. Stopping the timer
    ''' first keeps a pending timed recalculation from running as well.
    ''' </summary>
    Private Sub RefreshSatisKampaniyaAfterLimitConflict()
        _satisKampaniyaTimer.Stop()
        Try
            _satisKampaniyaVersion += 1
            Dim versiya = _satisKampaniyaVersion
            Dim snapshot = CreateSatisKampaniyaSnapshot(versiya)
            Dim hesab = _satisKampaniyaService.HesablaAsync(My.Settings.datamagazaConnectionString,
                                                            snapshot.Setirler).GetAwaiter().GetResult()
            ApplySatisKampaniyaResult(snapshot, hesab)
        Catch ex As Exception
            ' On failure the snapshot is marked invalid and the error is stored, so
            ' AssertSatisKampaniyaReadyForSave will throw until a later calculation succeeds.
            _satisKampaniyaSnapshotVersion = -1
            _satisKampaniyaLastError = ex
            ShowSatisKampaniyaError()
            PerakendeSatisLogger.Write(ex, "Limit dəyişdikdən sonra kampaniya hesabı yenilənmədi.")
        End Try
    End Sub

    ''' <summary>
    ''' Writes inside the caller's connection and transaction. Return mode is handled separately;
    ''' sale mode saves only lines whose campaign applies.
    ''' </summary>
    Private Sub SaveSatisKampaniyaApplication(connection As SqlConnection,
                                              transaction As SqlTransaction)
        If IsSatisKampaniyaReturn() Then
            SaveSatisKampaniyaReturnApplication(connection, transaction)
            Return
        End If

        If Not IsSatisKampaniyaSale() OrElse _satisKampaniyaByRow.Count = 0 Then Return

        ' Throws before anything is written if the campaign result is stale or failed.
        AssertSatisKampaniyaReadyForSave()
        Dim qaimeId = Convert.ToInt32(
            DecimalFromObject(QaimelerBindingSource.Current.item("id")))
        ' Stays Nothing when the logged-in user id does not parse as an integer.
        Dim istifadeciId As Integer?
        Dim istifadeciParsed As Integer
        If Integer.TryParse(giris.istifadeciid, istifadeciParsed) Then
            istifadeciId = istifadeciParsed
        End If

        Dim setirler As New List(Of SatisKampaniyaYaddaSaxlamaSetri)
        ' Only applied lines are saved, ordered by SetirNo, so the saved line numbers follow the
        ' basket order.
        For Each item In From pair In _satisKampaniyaByRow
                         Where pair.Value.TetbiqOlunur
                         Order By pair.Value.SetirNo
            Dim malHereketId As Integer? = Nothing
            ' The movement id is taken only when the row has an "id" column holding a positive
            ' integer; otherwise it is saved as null.
            If item.Key.Table.Columns.Contains("id") AndAlso Not item.Key.IsNull("id") Then
                Dim id As Integer
                If Integer.TryParse(Convert.ToString(item.Key("id")), id) AndAlso
                   id > 0 Then
                    malHereketId = id
                End If
            End If

            Dim setir = item.Value
            setirler.Add(New SatisKampaniyaYaddaSaxlamaSetri With {
                .SetirNo = setir.SetirNo,
                .MalHereketId = malHereketId,
                .KampaniyaId = setir.KampaniyaId.Value,
                .MehsulId = setir.MehsulId,
                .MehsulAdi = setir.MehsulAdi,
                .Barkod = setir.Barkod,
                .Miqdar = setir.KampaniyaliMiqdar,
                .EsasVahidQiymet = setir.EsasVahidQiymet,
                .KampaniyaliVahidQiymet = setir.KampaniyaliVahidQiymet,
                .EndirimMeblegi = setir.EndirimMeblegi
            })
        Next

        ' Operation type 1 is passed on the sale path; the return path passes 2.
        _satisKampaniyaService.TetbiqiYaddaSaxla(
            connection,
            transaction,
            _satisKampaniyaApplicationKey,
            qaimeId,
            1,
            istifadeciId,
            setirler)

        PerakendeSatisLogger.Info("SALE_CAMPAIGN_SAVE", "QaimeId=" & qaimeId.ToString() &
            "; Lines=" & setirler.Count.ToString() &
            "; Key=" & _satisKampaniyaApplicationKey.ToString())
    End Sub

    ''' <summary>
    ''' Matches each returned row to the campaign applications of the original sale line. It saves
    ''' the share of discounted quantity being returned, capped by what has not yet been returned.
    ''' </summary>
    Private Sub SaveSatisKampaniyaReturnApplication(connection As SqlConnection,
                                                    transaction As SqlTransaction)
        Dim qaytarmaSetirleri = _satisKampaniyaReturnSourceByRow _
            .Where(Function(pair) pair.Key IsNot Nothing AndAlso
                                  pair.Key.RowState <> DataRowState.Deleted AndAlso
                                  pair.Key.RowState <> DataRowState.Detached AndAlso
                                  pair.Value > 0) _
            .ToList()

        If qaytarmaSetirleri.Count = 0 Then Return

        ' Each original movement id is loaded once, however many return rows refer to it.
        Dim originalIds = qaytarmaSetirleri _
            .Select(Function(pair) pair.Value) _
            .Distinct() _
            .ToList()
        Dim menbeler = LoadSatisKampaniyaReturnSources(
            connection, transaction, originalIds)

        If menbeler.Count = 0 Then Return

        ' One original movement can carry several campaign applications, so the sources are
        ' grouped into a list per movement id.
        Dim menbeGroups = menbeler _
            .GroupBy(Function(item) item.MalHereketId) _
            .ToDictionary(Function(group) group.Key,
                          Function(group) group.ToList())

        ' Quantity assigned to each source application during this save, so two return rows for
        ' the same original line cannot together go past its remaining quantity.
        Dim istifadeEdilen As New Dictionary(Of Long, Decimal)
        Dim setirler As New List(Of SatisKampaniyaYaddaSaxlamaSetri)
        Dim setirNo = 0

        For Each pair In qaytarmaSetirleri
            Dim menbeSiyahisi As List(Of KampaniyaQaytarmaMenbeTetbiqi) = Nothing
            If Not menbeGroups.TryGetValue(pair.Value, menbeSiyahisi) Then Continue For
            ' Rows without a quantity column cannot be matched.
            If Not pair.Key.Table.Columns.Contains("miqdar") Then Continue For

            ' The absolute value is taken, so the sign of the stored return quantity does not
            ' matter.
            Dim qaytarmaMiqdari = Math.Abs(DecimalFromObject(pair.Key("miqdar")))
            If qaytarmaMiqdari <= 0D Then Continue For

            Dim malHereketId As Integer? = Nothing
            If pair.Key.Table.Columns.Contains("id") AndAlso Not pair.Key.IsNull("id") Then
                Dim id As Integer
                If Integer.TryParse(Convert.ToString(pair.Key("id")), id) AndAlso id > 0 Then
                    malHereketId = id
                End If
            End If

            For Each menbe In menbeSiyahisi
                ' Skips a zero base quantity, which the proportional share below divides by.
                If menbe.EsasSetirMiqdari <= 0D Then Continue For

                Dim artiq As Decimal = 0D
                istifadeEdilen.TryGetValue(menbe.Id, artiq)
                ' Remaining = discounted quantity − earlier returns − quantity used in this save,
                ' floored at zero. Example: 2 − 0.5 − 0 = 1.5.
                Dim qalan = Math.Max(0D, menbe.KampaniyaliMiqdar - menbe.EvvelQaytarilanMiqdar - artiq)
                If qalan <= 0D Then Continue For

                ' A partial return claims a proportional share, rounded to 3 decimals, with a
                ' 0.0005 tolerance. Example: returning 3 of a 4-unit line with 2 discounted gives
                ' 3*2/4 = 1.5. A full return claims the whole discounted quantity.
                Dim nisbi As Decimal = If(qaytarmaMiqdari < menbe.EsasSetirMiqdari - 0.0005D,
                    Math.Round(qaytarmaMiqdari * menbe.KampaniyaliMiqdar / menbe.EsasSetirMiqdari,
                               3, MidpointRounding.AwayFromZero),
                    menbe.KampaniyaliMiqdar)
                Dim miqdar = Math.Min(qalan, nisbi)
                If miqdar <= 0D Then Continue For

                ' Line numbers run in sequence across all saved return lines, not per return row.
                setirNo += 1
                istifadeEdilen(menbe.Id) = artiq + miqdar
                setirler.Add(New SatisKampaniyaYaddaSaxlamaSetri With {
                    .SetirNo = setirNo,
                    .MalHereketId = malHereketId,
                    .OriginalTetbiqId = menbe.Id,
                    .KampaniyaId = menbe.KampaniyaId,
                    .MehsulId = menbe.MehsulId,
                    .MehsulAdi = menbe.MehsulAdi,
                    .Barkod = menbe.Barkod,
                    .Miqdar = miqdar,
                    .EsasVahidQiymet = menbe.EsasVahidQiymet,
                    .KampaniyaliVahidQiymet = menbe.KampaniyaliVahidQiymet,
                    .EndirimMeblegi = Math.Round(
                        (menbe.EsasVahidQiymet - menbe.KampaniyaliVahidQiymet) * miqdar,
                        4,
                        MidpointRounding.AwayFromZero)
                })
            Next
        Next

        ' If no return row matched a source with remaining quantity, nothing is written.
        If setirler.Count = 0 Then Return

        Dim qaimeId = Convert.ToInt32(DecimalFromObject(QaimelerBindingSource.Current.item("id")))
        Dim istifadeciId As Integer?
        Dim istifadeciParsed As Integer
        If Integer.TryParse(giris.istifadeciid, istifadeciParsed) Then
            istifadeciId = istifadeciParsed
        End If

        _satisKampaniyaService.TetbiqiYaddaSaxla(
            connection, transaction, _satisKampaniyaApplicationKey,
            qaimeId, 2, istifadeciId, setirler)

        PerakendeSatisLogger.Info("RETURN_CAMPAIGN_SAVE", "QaimeId=" & qaimeId.ToString() &
            "; Lines=" & setirler.Count.ToString() &
            "; Key=" & _satisKampaniyaApplicationKey.ToString())
    End Sub

    ''' <summary>
    ''' Loads the original sale applications (operation type 1) for the given movement ids. Each row
    ''' carries its base line quantity and the quantity already recorded against it with operation
    ''' types 2 or 3.
    ''' </summary>
    Private Shared Function LoadSatisKampaniyaReturnSources(
        connection As SqlConnection,
        transaction As SqlTransaction,
        originalMovementIds As IReadOnlyCollection(Of Integer)) _
        As List(Of KampaniyaQaytarmaMenbeTetbiqi)

        Dim menbeler As New List(Of KampaniyaQaytarmaMenbeTetbiqi)
        If originalMovementIds Is Nothing OrElse originalMovementIds.Count = 0 Then
            Return menbeler
        End If

        Dim ids = originalMovementIds.Distinct().ToList()
        ' Ids are sent in chunks of 500, each as its own command, which keeps the parameter count
        ' per command well under SQL Server's limit of 2100.
        For offset = 0 To ids.Count - 1 Step 500
            Dim partIds = ids.Skip(offset).Take(500).ToList()
            ' Parameter names restart at index 0 in every chunk; this works because every chunk
            ' builds a new command.
            Dim parameterNames = partIds _
                .Select(Function(value, index) "@MalHereketId" & index.ToString()) _
                .ToList()

            Dim sql = "SELECT t.Id, t.MalHereketId, t.KampaniyaId, t.MehsulId, t.MehsulAdi, " &
                   "t.Barkod, t.Miqdar AS KampaniyaliMiqdar, CONVERT(decimal(18,3), " &
                   "ABS(m.miqdar)) AS EsasSetirMiqdari, t.EsasVahidQiymet, " &
                   "t.KampaniyaliVahidQiymet, CONVERT(decimal(18,3), " &
                   "ISNULL(q.QaytarilanMiqdar, 0)) AS QaytarilanMiqdar " &
                   "FROM dbo.SatisKampaniyaTetbiqi AS t " &
                   "INNER JOIN dbo.malhereket AS m ON m.id = t.MalHereketId " &
                   "OUTER APPLY (" &
                   "SELECT SUM(r.Miqdar) AS QaytarilanMiqdar " &
                   " FROM dbo.SatisKampaniyaTetbiqi AS r " &
                   " WHERE r.OriginalTetbiqId = t.Id AND r.EmeliyyatNovu IN (2, 3)" &
                   ") AS q " &
                   "WHERE t.EmeliyyatNovu = 1 AND t.MalHereketId IN (" &
                   String.Join(", ", parameterNames) & ") " &
                   "ORDER BY t.Id;"

            Using command As New SqlCommand(sql, connection, transaction)
                command.CommandTimeout = 15
                For index = 0 To partIds.Count - 1
                    command.Parameters.Add(parameterNames(index), SqlDbType.Int).Value =
                        partIds(index)
                Next

                Using reader = command.ExecuteReader()
                    While reader.Read()
                        menbeler.Add(New KampaniyaQaytarmaMenbeTetbiqi With {
                            .Id = Convert.ToInt64(reader("Id")),
                            .MalHereketId = Convert.ToInt32(reader("MalHereketId")),
                            .KampaniyaId = Convert.ToInt32(reader("KampaniyaId")),
                            .MehsulId = Convert.ToInt32(reader("MehsulId")),
                            .MehsulAdi = Convert.ToString(reader("MehsulAdi")).Trim(),
                            .Barkod = Convert.ToString(reader("Barkod")).Trim(),
                            .KampaniyaliMiqdar = Convert.ToDecimal(reader("KampaniyaliMiqdar")),
                            .EvvelQaytarilanMiqdar = Convert.ToDecimal(reader("QaytarilanMiqdar")),
                            .EsasSetirMiqdari = Convert.ToDecimal(reader("EsasSetirMiqdari")),
                            .EsasVahidQiymet = Convert.ToDecimal(reader("EsasVahidQiymet")),
                            .KampaniyaliVahidQiymet = Convert.ToDecimal(reader("KampaniyaliVahidQiymet"))
                        })
                    End While
                End Using
            End Using
        Next

        Return menbeler
    End Function

    ''' <summary>
    ''' Stops the timer and bumps the version. It sets the snapshot to -1, so a sale with lines
    ''' cannot be saved until a new result is applied, and gives the next save a fresh key.
    ''' </summary>
    Private Sub ResetSatisKampaniyaState()
        _satisKampaniyaTimer.Stop()
        _satisKampaniyaVersion += 1
        _satisKampaniyaSnapshotVersion = -1
        _satisKampaniyaLastError = Nothing
        _satisKampaniyaApplicationKey = Guid.NewGuid()
        _satisKampaniyaByRow.Clear()
        _satisKampaniyaReturnSourceByRow.Clear()
        ' The null checks allow this to run before the panel and column exist.
        If _satisKampaniyaPanel IsNot Nothing Then _satisKampaniyaPanel.Visible = False
        If _satisKampaniyaColumn IsNot Nothing Then _satisKampaniyaColumn.Visible = False
    End Sub

    Private ReadOnly Property SaleDateOverrideIsActive() As Boolean
        Get
            ' Only the date part is compared, so choosing today with any time counts as no
            ' override.
            Return _selectedSaleDate.HasValue AndAlso _selectedSaleDate.Value.Date <> Date.Today
        End Get
    End Property

End Class
