Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D

Public Class tarixce
    Public thisRegisterOnly As Boolean
    Dim tarixcesatislar As String = "xml\tarixcesatislar.xml"
    Dim cashRegister As wizarpos_cashregister
    Dim kasInfo As KasInfoData
    Public Sub terminalyukle()
        Try
            ' Overwrites the terminal connection setting with a Jet OLEDB string pointing at
            ' terminal.mdb, a relative path. tarixce_Load calls this before any adapter Fill.
            My.Settings("termalayar") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Used when thisRegisterOnly is True. Unlike butunkasayukle, it fetches every receipt of one register and
    ''' narrows it down afterwards, so the amount of data fetched does not depend on the date range.
    ''' </summary>
    Public Sub bukassayukle()
        Try


            ' Loads the receipts of a single register: the register id comes from the current
            ' terminalayar row. The date range is then applied on the client by filtering the
            ' binding source. The invariant culture keeps the month-first, slash-separated literal
            ' inside the # delimiters the same on any Windows locale, and the range includes both
            ' end days.
            Dim cariho As String = TerminalayarBindingSource.Current("idkassa")
            QebzbasliqTableAdapter.bukassa(Settarixce.Qebzbasliq, CType(cariho, Integer?))
            QebzbasliqBindingSource.Filter = String.Format(System.Globalization.CultureInfo.InvariantCulture, "tarix1 >= #{0:M/dd/yyyy}# AND tarix1 <= #{1:M/dd/yyyy}#", DateEdit1.EditValue, DateEdit2.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub butunkasayukle()
        Try


            ' Passes both DateEdit values to the query, so the range is applied by the database
            ' and covers every register. ClearBeforeFill is True, so each call replaces the grid
            ' rows instead of appending to them.
            QebzbasliqTableAdapter.FillBy(Settarixce.Qebzbasliq, DateEdit1.EditValue, DateEdit2.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tarixce_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            thisRegisterOnly = True
            terminalyukle()
            ' Both terminal tables are filled before any receipt is loaded, because the notes,
            ' register and cash register handlers read the Current rows of these binding sources.
            Me.TerminalayarTableAdapter.Fill(Me.TerminalDataSet.terminalayar)
            Me.NbaayarTableAdapter.Fill(Me.TerminalDataSet.nbaayar)
            ' The grid view must exist before a saved layout can be applied to it (none is saved
            ' before the first closing). If the XML file is unreadable, the exception jumps to the
            ' catch, and the default dates and the first load below are skipped.
            GridControl1.ForceInitialize()

            If IO.File.Exists(tarixcesatislar) Then GridControl1.MainView.RestoreLayoutFromXml(tarixcesatislar)
            ' Opens on today only. Because both ends are the same date, the query returns a single
            ' day.
            Dim tarix1 As Date = Date.Today
            Dim tarix2 As Date = Date.Today
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2

            butunkasayukle()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
    Private Sub tarixce_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Dim strFilename As String = "xml\tarixcesatislar.xml"

            ' Clears the filter, search text and grouping before saving, so the stored layout
            ' reopens unfiltered. Only columns, order and format rules carry over to the next
            ' session.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearGrouping()
            GridControl1.MainView.SaveLayoutToXml(strFilename)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try

            ' Drives the grid's built-in find filter from the custom search box. The find panel
            ' itself is hidden in the designer, so this is the only way to search, and any error
            ' is ignored.
            GridView1.FindFilterText = TextEdit1.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' Moves to the single day before the current start. For example, a range of day 10 to
            ' day 14 becomes day 9 to day 9. DateEdit2 must be copied first, because DateEdit1
            ' changes on the next line.
            DateEdit2.EditValue = DateEdit1.EditValue
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(-1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddDays(-1)
            butunkasayukle()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' Mirror of Button3: moves to the single day after the current end. A range of day 10
            ' to day 14 becomes day 15 to day 15.
            DateEdit1.EditValue = DateEdit2.EditValue
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(+1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddDays(+1)
            butunkasayukle()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim tarix1 As Date = Date.Today
            Dim tarix2 As Date = Date.Today
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2
            butunkasayukle()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' Reloads with whatever range the user typed into the two date editors.
            butunkasayukle()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tarixce_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Focus is set in Shown rather than Load, because the form is only visible at this
            ' point, so typed input lands in the search box straight away.
            TextEdit1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        Try
            thisRegisterOnly = False
            butunkasayukle()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Try
            thisRegisterOnly = True
            bukassayukle()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
        ShowSelectedReceipt()

    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintCheque()

        Try
            ' A negative row handle means no data row is focused, for example when the grid is
            ' empty. In that case nothing is printed.
            If GridView1.FocusedRowHandle < 0 Then
                Exit Sub
            End If

            Using receiptReport As New qebzreport()
                ' The report is built from the receipt id and the loyalty card of the focused row.
                ' Using disposes the report after printing, even when printing throws.
                receiptReport.LoadSaleReceipt(Convert.ToInt32(GridView1.GetFocusedRowCellValue("id")), SelectedCardId(), Nothing)
                receiptReport.PrintLocalReceipt()
            End Using
        Catch ex As Exception
            ' Failures are written to the sales log before the user sees the message, so the
            ' exception details are kept.
            PerakendeSatisLogger.Write(ex, "Tarixçədən qəbz çap edilmədi.")

            CustomMessageError.Show("Qəbz çap edilmədi: " & ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs)
        Try
            GridView1.MoveNext()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)
        Try
            GridView1.MovePrev()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ShowSelectedReceipt()

    End Sub
    Private Function SelectedCardId() As Integer
        ' Returns 0 when the row has no card, whether the cell is Nothing or DBNull, so the report
        ' always receives an integer.
        Dim fieldValue As Object = GridView1.GetFocusedRowCellValue("idkart")

        If fieldValue Is Nothing OrElse Convert.IsDBNull(fieldValue) Then
            Return 0
        End If

        Return Convert.ToInt32(fieldValue)
    End Function

    Private Sub ShowSelectedReceipt()
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Try
            ' Opens a modal preview for the focused receipt. Using disposes it once the dialog
            ' closes.
            Using receiptReport As New qebzreport()
                receiptReport.LoadSaleReceipt(Convert.ToInt32(GridView1.GetFocusedRowCellValue("id")), SelectedCardId(), Nothing)
                receiptReport.ShowDialog(Me)
            End Using
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Tarixçədə qəbz önizləmə açıla bilmədi.")

            CustomMessageError.Show("Qəbz önizləmə açıla bilmədi: " & ex.Message)
        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridView1_Click(sender As Object, e As EventArgs) Handles GridView1.Click
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tarixce_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Key code 27 is Escape. KeyPreview is on, so this fires even while the grid or search
            ' box has focus.
            If e.KeyCode = 27 Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ShowSelectedReceipt()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Try
            Dim countrow As Integer
            ' With no rows, QebzbasliqBindingSource.Current would have nothing to read from, so
            ' the notes dialog is skipped.
            countrow = GridView1.RowCount
            If countrow = 0 Then
                Exit Sub
            Else
                ' The binding source and the grid share the same data, so Current is the receipt
                ' whose notes are shown.
                qeydlerebax.TextEdit1.Text = QebzbasliqBindingSource.Current("qeydler").ToString
                qeydlerebax.ShowDialog()
                qeydlerebax.Dispose()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim frm As New FrmPendingSales()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Async Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try

            Dim countrow As Integer
            countrow = GridView1.RowCount
            If countrow = 0 Then
                Exit Sub
            Else
                ' The cash register is chosen from the settings flags in this fixed order. The
                ' first true flag wins, and a local print is the fallback when none is set.
                If My.Settings.cashpos Then

                    Await HandleCashPosAsync()

                ElseIf My.Settings.wizarpos Then
                    ' The connection details come from the current nbaayar row. Integer.Parse
                    ' throws on a non-numeric port, which ends in the error box below.
                    Dim ip As String = NbaayarBindingSource.Current("ip").ToString()
                    Dim port As Integer = Integer.Parse(NbaayarBindingSource.Current("port").ToString())
                    Dim pinCode As String = NbaayarBindingSource.Current("userpin").ToString()

                    Dim documentId As String = QebzbasliqBindingSource.Current("documentid").ToString()



                    ' Asks the register for a copy of the fiscal receipt identified by documentid.
                    Dim cashRegister As wizarpos_cashregister = wizarpos_cashregister.GetInstance(ip, port, pinCode)

                    Dim request As New KasReceiptCopyRequest() With {
                      .FiscalId = documentId
                    }

                    Dim f As KasReceiptCopyResponse = Await cashRegister.KasReceiptCopyAsync(request)


                ElseIf My.Settings.omnitech Then
                    Await HandleOmnitechAsync()
                ElseIf My.Settings.nba Then
                    Await HandleNbaAsync()
                Else
                    PrintCheque()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Async Function HandleCashPosAsync() As Task
        Try
            ' CStr fails on a DBNull ip or port, and that error lands in this method's own catch
            ' rather than in the caller's.
            Dim ip As String = CStr(NbaayarBindingSource.Current("ip"))
            Dim port As String = CStr(NbaayarBindingSource.Current("port"))

            ' Builds the register command "printCheque" with documentType 0, carrying the
            ' receipt's documentid.
            Dim cashRegisterCommand As New CashRegisterCommand(Of RecieptCopyParameters)("printCheque", ip, port, False)
            cashRegisterCommand.Data = New RecieptCopyParameters() With {
                .documentId = CStr(QebzbasliqBindingSource.Current("documentid")),
                .documentType = 0
            }

            Dim cashRegisterResult As ResponseModel(Of RecieptCopyResponseData) = Await cashRegisterCommand.ExecuteAsync(Of RecieptCopyResponseData)(10)
            ' A non-zero Code is treated as a failure reported by the register. Its message and
            ' code are shown, and no exception is thrown.
            If cashRegisterResult.Code <> 0 Then
                MessageBox.Show(cashRegisterResult.Message & Environment.NewLine & "Code : " & cashRegisterResult.Code, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Async Function HandleOmnitechAsync() As Task
        ' Host and username are trimmed but the password is passed as stored. Errors are not
        ' caught here and propagate to SimpleButton8_Click.
        Dim host As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad")).Trim()
        Dim password As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))
        Dim documentId As String = Convert.ToString(QebzbasliqBindingSource.Current("documentid")).Trim()
        Dim omnitechCashRegister As New OmnitechCashRegister(host, port, username, password)

        Await omnitechCashRegister.PrintReceiptCopyAsync(documentId)
    End Function

    Private Async Function HandleNbaAsync() As Task
        Dim host As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As Integer

        ' Accepts only a numeric port from 1 to 65535. For example, "0", "70000" or "abc" throw
        ' before any connection is attempted, and the message reaches the user through
        ' SimpleButton8_Click.
        If Not Integer.TryParse(Convert.ToString(NbaayarBindingSource.Current("port")), port) OrElse port <= 0 OrElse port > 65535 Then
            Throw New InvalidOperationException("NBA portu düzgün qeyd edilməyib.")
        End If

        Dim nbaCashRegister As New NbaCashRegisterClient(host, port)
        ' The NBA copy request receives three identifiers from the current row: documentid,
        ' documentnumber and shortdocumentid.
        Await nbaCashRegister.PrintReceiptCopyAsync(
            Convert.ToString(QebzbasliqBindingSource.Current("documentid")),
            Convert.ToString(QebzbasliqBindingSource.Current("documentnumber")),
            Convert.ToString(QebzbasliqBindingSource.Current("shortdocumentid")))
    End Function

End Class
