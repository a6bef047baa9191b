Imports System.Net.Http
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraWaitForm
Imports System.Drawing.Imaging
Imports System.Text.Json
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Svg
Imports DevExpress.Utils


Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    Sub ededaxtar()

        Try
            Dim barkod As String = TextEdit1.EditValue
            Dim barkod1 As String
            Dim barkod2 As String

            ' The first seven characters are the product code: they are used for the product
            ' lookup, the stock lookup and the search for an existing grid line.
            barkod1 = Strings.Left(barkod, 7)
            barkod2 = Strings.Right(barkod, 6).ToString
            Dim edededeyer = Strings.Left(barkod2, 5).Insert(barkod2.Length - 1, ",")
            ' A seven-character entry is a plain product code, so it always sells one unit; a
            ' longer weighed-item code takes its quantity from its trailing digits.
            If Me.TextEdit1.Text.Length = 7 Then
                SpinEdit2.EditValue = 1

            Else
                SpinEdit2.EditValue = edededeyer
            End If

            ' TryGetQaliq runs before the product lookup and fills the mehsulqaliq table on its
            ' own; qaligiBilindi is True only when a stock row was actually found.
            Dim qaligiBilindi As Boolean = False
            Dim qaliq As Decimal = TryGetQaliq(barkod1, qaligiBilindi)

            ' Fill returns the number of rows loaded. Zero rejects the scan; a count other than
            ' zero or one adds nothing to the grid and shows no message.
            Dim rowno = Me.MehsulaxtarTableAdapter.Fill(Me.Setperakende.mehsulaxtar, barkod1)

            If rowno = 0 Then
                ses()

                TextEdit1.Text = ""
                TextEdit1.Focus()

                xeberdarliq.LabelControl1.Text = barkod1 & "  Barkod tapılmadı"
                xeberdarliq.LabelControl2.Text = ""
                xeberdarliq.ShowDialog()
                xeberdarliq.Dispose()
                Exit Sub
            End If

            If rowno = 1 Then
                ' A product whose sale price is zero is rejected before any grid line is created
                ' or changed.
                If Convert.ToDecimal(MehsulaxtarBindingSource.Current("sqiymet")) = 0 Then
                    ses()

                    TextEdit1.Text = ""
                    TextEdit1.Focus()

                    xeberdarliq.LabelControl1.Text = "Satış Qiyməti Yoxdur"
                    xeberdarliq.LabelControl2.Text = ""
                    xeberdarliq.ShowDialog()
                    xeberdarliq.Dispose()
                    Exit Sub
                End If
            End If






            If rowno = 1 Then
                ' The out-of-stock block applies only when the stock is known, the no-stock-sale
                ' setting is on and IdtipSpinEdit is 5. An unknown stock never blocks the sale,
                ' but a found stock row with a null quantity counts as zero and does.
                If qaligiBilindi AndAlso QaligiOlmayanMehsulSatilmasin() AndAlso Val(IdtipSpinEdit.EditValue) = 5 Then
                    If qaliq <= 0 Then
                        ses()
                        TextEdit1.Text = ""
                        TextEdit1.Focus()

                        xeberdarliq.LabelControl1.Text = "Məhsul sayı bitmişdir"
                        xeberdarliq.LabelControl2.Text = ""
                        xeberdarliq.ShowDialog()
                        xeberdarliq.Dispose()
                        Exit Sub
                    End If
                End If
                Dim miqdar As Decimal = Convert.ToDecimal(SpinEdit2.EditValue)
                ' Find returns -1 when no grid line has this product code yet, so a repeated scan
                ' adds to the existing line instead of creating a duplicate.
                If PerakendemalhereketBindingSource.Find("barkod", barkod1) = -1 Then
                    AddNewRowToGrid()
                    GridView1.SetFocusedRowCellValue("qaliq", qaliq)
                    ' A new line's quantity is capped at the known positive stock; for example,
                    ' 2.5 scanned against a stock of 2 becomes 2.
                    If qaligiBilindi AndAlso qaliq > 0 AndAlso miqdar > qaliq AndAlso Val(IdtipSpinEdit.EditValue) = 5 Then
                        miqdar = qaliq
                    End If
                    GridView1.SetFocusedRowCellValue("miqdar", miqdar)
                    SpinEdit2.EditValue = 1

                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                    ' Line totals are recalculated before the editor is closed and the row
                    ' committed, so the committed row already carries the new amounts.
                    Hesapla_Setir_Qiymet()
                    GridView1.CloseEditor()
                    GridView1.UpdateCurrentRow()
                Else

                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                    PerakendemalhereketBindingSource.Position = PerakendemalhereketBindingSource.Find("barkod", barkod1).ToString
                    GridView1.SetFocusedRowCellValue("qaliq", qaliq)


                    Dim eski_miqdar As Decimal = 0
                    Dim yeni_miqdar As Decimal
                    Try
                        eski_miqdar = Convert.ToDecimal(GridView1.GetFocusedRowCellValue("miqdar"))

                    Catch
                        eski_miqdar = 0
                    End Try


                    ' Repeated scans add up and are then capped: an existing 3 plus a scanned 2
                    ' against a stock of 4 gives 5, which is stored as 4.
                    yeni_miqdar = eski_miqdar + miqdar
                    If qaligiBilindi AndAlso qaliq > 0 AndAlso yeni_miqdar > qaliq AndAlso Val(IdtipSpinEdit.EditValue) = 5 Then
                        yeni_miqdar = qaliq
                    End If
                    GridView1.SetFocusedRowCellValue("miqdar", (yeni_miqdar))

                    SpinEdit2.EditValue = 1
                    Hesapla_Setir_Qiymet()
                    GridView1.CloseEditor()
                    GridView1.UpdateCurrentRow()

                End If

            End If


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace & "    0085")
        End Try

    End Sub

    ''' <summary>
    ''' Returns False when the same key was let through less than the given number of seconds ago. A
    ''' rejected call does not move the timestamp, so the window counts from the last accepted call:
    ''' with the default 2, key A at 0 s gives True, at 1 s False and at 2.5 s True.
    ''' </summary>
    Private Function ThrottleWarn(key As String, Optional seconds As Integer = 2) As Boolean
        If key = _lastWarnKey AndAlso (DateTime.Now - _lastWarnAt).TotalSeconds < seconds Then
            Return False
        End If
        _lastWarnKey = key
        _lastWarnAt = DateTime.Now
        Return True
    End Function

    ''' <summary>
    ''' Returns the stock for a product code and sets hasInfo only when a stock row was read. Codes
    ''' whose lookup finds nothing are kept in _unknownQaliq and removed again once a lookup is
    ''' skipped or succeeds.
    ''' </summary>
    Private Function TryGetQaliq(kod As String, ByRef hasInfo As Boolean) As Decimal
        hasInfo = False
        If String.IsNullOrWhiteSpace(kod) Then Return 0D

        ' When no setting needs stock, no query is made and the code is treated as neither known
        ' nor unknown.
        If Not NeedQaliqSql() Then
            _unknownQaliq.Remove(kod)
            Return 0D
        End If

        Dim c As Integer
        Try
            c = Me.MehsulqaliqTableAdapter.Fill(Me.Setperakende.mehsulqaliq, kod)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            c = 0
        End Try

        If c <= 0 OrElse MehsulqaliqBindingSource Is Nothing OrElse MehsulqaliqBindingSource.Current Is Nothing Then
            _unknownQaliq.Add(kod)
            Return 0D
        End If

        _unknownQaliq.Remove(kod)
        Try
            Dim value As Object = MehsulqaliqBindingSource.Current("qaliq")
            ' hasInfo is set before the conversion, so a null or unconvertible stock value still
            ' reports known stock of 0.
            hasInfo = True
            If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
            Return Convert.ToDecimal(value)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            hasInfo = True
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' The stock query is needed only when IdtipSpinEdit is 5 and at least one of the two stock
    ''' settings is on. If those checks throw, it returns True so stock is still queried.
    ''' </summary>
    Private Function NeedQaliqSql() As Boolean
        Try
            If Val(IdtipSpinEdit.EditValue) <> 5 Then Return False
            If QaligiOlmayanMehsulSatilmasin() Then Return True
            If SatisdaMiqdarQaligiGorunsun() Then Return True
            Return False
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return True
        End Try
    End Function

    Sub saticiaxtar()
        Try
            ' With an empty grid there is no line to assign, so the typed text is just discarded.
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
            Else
                Dim saticiad As String = TextEdit1.Text
                ' The typed text is used as the seller lookup value. On a match, the first
                ' matching seller's id and full name are written into the focused sale line, and
                ' the input box is cleared in every branch.
                Dim rowno1 As Integer = Me.SaticilarTableAdapter.FillBy(Me.Setperakende.Saticilar, saticiad)
                If rowno1 = 0 Then
                    TextEdit1.Text = ""
                Else
                    TextEdit1.Text = ""
                    GridView1.GetFocusedRow()("idsatici") = SaticilarBindingSource.Current("id")
                    GridView1.GetFocusedRow()("satici") = SaticilarBindingSource.Current("saticiadsoyad")
                    GridView1.UpdateCurrentRow()
                End If
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show("Xeta 26985 " & ex.Message)
        End Try
    End Sub


    Sub ses()
        Try
            ' Sound is played only when the terminal setting ses is on. Playback is in the
            ' background, so scanning is not held up.
            If TerminalayarBindingSource.Current("ses") = True Then
                My.Computer.Audio.Play("ses.wav", AudioPlayMode.Background)

            Else

            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.Message & "    0084")
        End Try
    End Sub

    Sub qebzno()
        Try
            ' Numbering runs only when qebznomre is set. The number is reserved in the database
            ' first, and the local Ayar copy is updated only afterwards.
            If qebznomre Then
                Dim reservedQebzNo As Decimal = ReserveNextPerakendeQebzNo()

                Try
                    Me.AyarTableAdapter.Fill(Me.Setayar.Ayar)
                Catch stateEx As Exception
                    ' A failed refresh is only logged. The reserved number is still written into
                    ' whatever Ayar row is current, so the local value can differ from the
                    ' database until the next successful fill.
                    PerakendeSatisLogger.Write(stateEx, "Qəbz nömrəsi alındı, amma AyarTableAdapter.Fill uğursuz oldu.")
                End Try

                If AyarBindingSource.Current IsNot Nothing Then
                    AyarBindingSource.Current("perakendeqebzno") = reservedQebzNo
                End If
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            ' Every failure is rethrown wrapped, so callers must handle a missing receipt number
            ' themselves.
            Throw New Exception("Qəbz nömrəsi alınmadı: " & ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Atomically increments and returns the receipt counter stored on the Ayar row with the lowest
    ''' id.
    ''' </summary>
    Private Function ReserveNextPerakendeQebzNo() As Decimal
        Using baglanti As New SqlConnection(My.MySettings.Default.datamagazaConnectionString)
            baglanti.Open()

            ' With Serializable isolation and UPDLOCK/HOLDLOCK, concurrent terminals queue on the
            ' same row, so two desks never receive the same number.
            Using trn As SqlTransaction = baglanti.BeginTransaction(IsolationLevel.Serializable)
                Try
                    Using cmd As New SqlCommand("
DECLARE @targetId int;

SELECT TOP (1) @targetId = id
FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK)
ORDER BY id;

IF @targetId IS NULL
BEGIN
    INSERT INTO dbo.Ayar (perakendeqebzno) VALUES (0);
    SET @targetId = SCOPE_IDENTITY();
END;

UPDATE dbo.Ayar
SET perakendeqebzno = ISNULL(perakendeqebzno, 0) + 1
OUTPUT INSERTED.perakendeqebzno
WHERE id = @targetId;", baglanti, trn)
                        ' OUTPUT returns the incremented value. A stored 41 yields 42; a NULL or a
                        ' freshly inserted row yields 1 because ISNULL treats it as 0.
                        Dim reservedQebzNo As Decimal = Convert.ToDecimal(cmd.ExecuteScalar())
                        trn.Commit()
                        Return reservedQebzNo
                    End Using
                Catch ex As Exception
                    PerakendeSatisLogger.Write(ex, "ReserveNextPerakendeQebzNo failed; rollback will be attempted.")
                    Try
                        ' A failed rollback is only logged, so the original exception is the one
                        ' rethrown.
                        trn.Rollback()
                    Catch rollbackEx As Exception
                        PerakendeSatisLogger.Write(rollbackEx, "ReserveNextPerakendeQebzNo rollback failed.")
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function

    Sub layotyukle()
        Try

            GridControl1.ForceInitialize()
            ' The saved grid layout is restored, and sorting is cleared afterwards so a stored
            ' sort never reorders the sale lines.
            GridControl1.MainView.RestoreLayoutFromXml(celdsatis)
            GridView1.ClearSorting()
            GridView1.ClearDocument()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearSorting()
            GridView1.ClearDocument()

            ' After a failed restore the grid is reset and that reset layout is saved over
            ' celdsatis, so the next load reads a layout that was just written.
            GridControl1.MainView.SaveLayoutToXml(celdsatis)
        Finally

        End Try
    End Sub

    Private Sub perakendesatis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The Timer2 polling is started only when the barcode-reader setting is on.
            If My.Settings.barkodoxuyucu = True Then
                Timer2.Interval = Interval
                Timer2.Start()
            Else

            End If

            If My.Settings.satissiyahiboyuk = True Then
                GridView1.OptionsView.ShowPreview = True
            Else
                GridView1.OptionsView.ShowPreview = False
            End If

            full()
            giris.Hide()
            PanelControl4.Hide()
            Panel2.Visible = False
            ' AyarBindingSource and TerminalayarBindingSource must already have a current row at
            ' this point; otherwise the read throws and the rest of the setup, including yeni(),
            ' is skipped.
            If AyarBindingSource.Current("ferqliodemeaktiv") = True Then
                ferqliButton.Enabled = True
            End If

            If My.Settings.qeydaktiv = True Then

                txtqeyd.Visible = True
            Else
                txtqeyd.Visible = False

            End If

            BarStaticItem6.Text = TerminalayarBindingSource.Current("kassaad")
            BarStaticItem2.Text = giris.istifadeci


            yeni()
            InitializeEmbeddedQuickMenu()
            LogStartupEnvironment()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace & "    XƏTA 2789")
        End Try

    End Sub

    Private Sub DateEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            TextEdit1.Focus()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Sub qiymetsaxla()
        Dim beginUpdateActive As Boolean = False
        Dim totalColumn As String
        Try
            ' BeginUpdate batches all the cell writes into one repaint. The flag makes sure
            ' EndUpdate is called only if BeginUpdate succeeded.
            GridView1.BeginUpdate()
            beginUpdateActive = True

            ' When IdtipSpinEdit is 5, the payable amount goes to setirtoplam; otherwise it goes
            ' to iadesetirtoplam.
            totalColumn = If(IdtipSpinEdit.EditValue = 5, "setirtoplam", "iadesetirtoplam")
            For Each rowHandle As Integer In SaleRowHandles()
                ' CalculateSaleRowAmounts derives all four stored amounts of a line, so discount,
                ' VAT, net unit price and total always come from one calculation.
                Dim rowAmounts As SaleRowAmounts = CalculateSaleRowAmounts(rowHandle)
                GridView1.SetRowCellValue(rowHandle, "endirimmebleg", rowAmounts.DiscountTotal)
                GridView1.SetRowCellValue(rowHandle, "edvmebleg", rowAmounts.VatTotal)
                GridView1.SetRowCellValue(rowHandle, "endrimsonracixanqiymet", rowAmounts.NetUnitPrice)
                GridView1.SetRowCellValue(rowHandle, totalColumn, rowAmounts.PayableTotal)
            Next
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.Message, , "2025")
        Finally
            If beginUpdateActive Then
                Try
                    GridView1.EndUpdate()
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch")
                End Try
            End If
            GridControl1.Invalidate()
            ' The sale totals are resynced in Finally, so they match the grid even when a row
            ' calculation failed partway.
            SyncSaleTotals(False)
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

            Dim qiymet As Object
            If GridView1.RowCount = 0 Then
                Exit Sub
            Else

                ' Each sale line's qiymet is overwritten with the value of its colSatisqiymet
                ' column.
                For Each rowHandle As Integer In SaleRowHandles()
                    GridView1.SelectAll()
                    qiymet = GridView1.GetRowCellValue(rowHandle, Me.colSatisqiymet).ToString()
                    GridView1.SetRowCellValue(rowHandle, "qiymet", qiymet)
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()

                Next
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace & "    XƏTA 2793")
        End Try

    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try
            ' This event fires for every painted cell. Besides the campaign colouring, it keeps
            ' the two labels in step with the focused line's product name and stock.
            ApplySatisKampaniyaRowStyle(e.RowHandle, e.Appearance)
            LabelControl3.Text = GridView1.GetFocusedRowCellDisplayText("mehsulad")
            LabelControl11.Text = " Qalıq Miqdar  " & GridView1.GetFocusedRowCellDisplayText("qaliq")

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace & "    XƏTA 73")
        End Try
    End Sub

    Private Sub GridView1_CustomDrawEmptyForeground(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomDrawEventArgs) Handles GridView1.CustomDrawEmptyForeground
        ' The hint is drawn only when the grid has no data rows and the empty area is at least 260
        ' by 150, so it is not clipped.
        If GridView1.DataRowCount <> 0 OrElse e.Bounds.Width < 260 OrElse e.Bounds.Height < 150 Then
            Return
        End If

        Dim centerX As Single = e.Bounds.Left + e.Bounds.Width / 2
        Dim centerY As Single = e.Bounds.Top + e.Bounds.Height / 2 - 18

        Dim borderColor As Color = Color.FromArgb(203, 213, 225)
        Dim titleColor As Color = Color.FromArgb(148, 163, 184)
        Dim subtitleColor As Color = Color.FromArgb(180, 190, 204)

        ' A 68 by 46 rounded outline of a barcode is centred horizontally and placed above the
        ' title text.
        Dim outlineRect As New RectangleF(centerX - 34, centerY - 42 - 30, 68, 46)

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Global.System.Drawing.Text.TextRenderingHint.ClearTypeGridFit

        Using outlinePath As GraphicsPath = SplashSurfacePanel.CreateRoundedPath(outlineRect, 10)
            Using borderPen As New Pen(borderColor, 1.6F)
                e.Graphics.DrawPath(borderPen, outlinePath)

                ' These values are used as extra gaps between strokes, not as stroke heights: each
                ' stroke spans the outline minus 12 on both ends. The first stroke is at Left + 15
                ' and the second at Left + 19.5 (1.5 + 3).
                Dim barHeights() As Single = {1.5F, 2.5F, 1.5F, 3.0F, 1.5F, 2.0F, 3.0F, 1.5F}
                Dim barX As Single = outlineRect.Left + 15
                For Each barHeight As Single In barHeights
                    e.Graphics.DrawLine(borderPen, barX, outlineRect.Top + 12, barX, outlineRect.Bottom - 12)
                    barX += barHeight + 3
                Next
            End Using
        End Using

        Using primaryFont As New Font("Segoe UI", 13, FontStyle.Bold)
            Using secondaryFont As New Font("Segoe UI", 10, FontStyle.Regular)
                Using titleBrush As New SolidBrush(titleColor)
                    Using subtitleBrush As New SolidBrush(subtitleColor)
                        Using format As New StringFormat() With {
                            .Alignment = StringAlignment.Center,
                            .LineAlignment = StringAlignment.Center
                        }

                            ' The title and subtitle boxes keep a 20-pixel margin on both sides
                            ' and sit just below the icon, with StringFormat centring the text in
                            ' each box.
                            Dim titleRect As New RectangleF(e.Bounds.Left + 20, centerY - 13, e.Bounds.Width - 40, 30)
                            Dim subtitleRect As New RectangleF(e.Bounds.Left + 20, centerY + 18, e.Bounds.Width - 40, 26)

                            e.Graphics.DrawString("Satışa başlamaq üçün barkodu oxudun", primaryFont, titleBrush, titleRect, format)
                            e.Graphics.DrawString("Məhsul seçmək üçün F2 düyməsini basa bilərsiniz",
                                secondaryFont,
                                subtitleBrush,
                                subtitleRect,
                                format)
                        End Using
                    End Using
                End Using
            End Using
        End Using

        ' Marking the event handled keeps the grid from painting its own empty-area content over
        ' the hint.
        e.Handled = True

    End Sub
End Class
