Imports System.IO.Ports
Imports DbProcesses
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Globalization
Imports System.Management
Imports System.Drawing.Printing
Imports Size = System.Drawing.Size
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    Private Declare Function Wow64RevertWow64FsRedirection Lib "kernel32" (ByVal OldValue As IntPtr) As Boolean

    Public Sub silinmetek()
        Try
            Dim simdi As DateTime = DateTime.Now
            Dim miqdar As String
            Dim qiymet As String
            Dim barkod As String
            Dim mehsuladi As String
            Dim idmal As String
            Dim idolcu As String
            Dim edv As String
            ' Every value of the focused line is copied into strings before the row is changed,
            ' because the next steps zero miqdar and set barkod to 0. InsertQuery below still
            ' needs the original quantity, price and barcode. A DBNull cell makes CStr throw, and
            ' the Catch then shows the message.
            miqdar = CStr(GridView1.GetFocusedRow()("miqdar"))
            qiymet = CStr(GridView1.GetFocusedRow()("qiymet"))
            barkod = CStr(GridView1.GetFocusedRow()("barkod"))
            mehsuladi = CStr(GridView1.GetFocusedRow()("mehsulad"))
            idmal = CStr(GridView1.GetFocusedRow()("idmal"))
            idolcu = CStr(GridView1.GetFocusedRow()("idolcu"))
            edv = CStr(GridView1.GetFocusedRow()("edv"))


            Dim shkid As String
            Dim kassaid As String
            shkid = CStr(QaimelerBindingSource.Current("idistifadeci"))
            kassaid = CStr(QaimelerBindingSource.Current("idkassa"))
            LogSaleAction("Delete focused row persisted", "Barkod=" & barkod & "; Mal=" & ShortLogText(mehsuladi, 120) & "; Qty=" & miqdar & "; Price=" & qiymet & "; IdMal=" & idmal)
            ' "silinme" keeps the voided quantity while giren, cixan and miqdar are zeroed, so the
            ' line adds nothing to the sale but its row shows how much was removed.
            GridView1.GetFocusedRow()("silinme") = miqdar
            GridView1.GetFocusedRow()("giren") = 0


            GridView1.GetFocusedRow()("cixan") = 0

            GridView1.GetFocusedRow()("miqdar") = 0
            GridView1.GetFocusedRow()("idqaime") = 0
            GridView1.GetFocusedRow()("idqaimetipi") = 0
            GridView1.GetFocusedRow()("barkod") = 0
            GridView1.GetFocusedRow()("qeydler") = "Kassa satış ekranından silinme"
            ' User and dates are taken from the current receipt record, so the void is stamped
            ' with the open receipt's context rather than the line's own values.
            GridView1.GetFocusedRow()("idistifadeci") = QaimelerBindingSource.Current("idistifadeci")
            GridView1.GetFocusedRow()("tarix1") = QaimelerBindingSource.Current("tarix1")
            GridView1.GetFocusedRow()("tarix2") = QaimelerBindingSource.Current("tarix2")
            GridView1.GetFocusedRow()("saat") = simdi

            GridView1.UpdateCurrentRow()
            GridView1.RefreshData()

            ' The void is written as a separate movement record, and its arguments are positional,
            ' so their order must match the adapter's parameter list. The record carries the
            ' original quantity, price, barcode and VAT, the note "Kassa satış imtina", the user
            ' id and the till id. If the CInt or CDec conversions fail, nothing is inserted, but
            ' the grid row has already been changed.
            PerakendemalhereketTableAdapter.InsertQuery(idmal,
                QaimelerBindingSource.Current("tarix1"),
                QaimelerBindingSource.Current("tarix2"),
                simdi,
                0,
                0,
                CDec(edv),   ' edv
                0,
                CInt(shkid),
                0,
                0,
                CDec(qiymet),
                barkod,                     ' barkod
                mehsuladi,                    ' mehsulad
                CDec(miqdar), ' miqdar
                "Kassa satış imtina",   ' qeydler
                CInt(idolcu), CDec(kassaid)
            )
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Voids every sale line in the grid in place. Unlike silinmetek, it writes no InsertQuery
    ''' record; only the log entry and the row values record the void.
    ''' </summary>
    Public Sub silinmemiqdar()
        Try
            Dim simdi As DateTime = DateTime.Now
            LogSaleAction("Delete all sale rows persisted", "Rows=" & SaleRowHandles().Count.ToString)

            For Each rowIndex As Integer In SaleRowHandles()

                GridView1.SelectAll()
                ' The quantity is read before "miqdar" is zeroed, so that "silinme" gets the
                ' original amount. For example, a line of 3 ends with silinme 3 and miqdar 0.
                Dim giren As Object = GridView1.GetRowCellValue(rowIndex, colmiqdar).ToString
                Dim cixan As Object = GridView1.GetRowCellValue(rowIndex, colqiymet).ToString
                GridView1.SetRowCellValue(rowIndex, "silinme", giren)
                GridView1.SetRowCellValue(rowIndex, "miqdar", 0)

                GridView1.SetRowCellValue(rowIndex, "cixan", 0)

                GridView1.SetRowCellValue(rowIndex, "giren", 0)

                GridView1.SetRowCellValue(rowIndex, "idqaime", 0)
                GridView1.SetRowCellValue(rowIndex, "idqaimetipi", 0)
                GridView1.SetRowCellValue(rowIndex, "qeydler", "Kassa satış imtina")
                GridView1.SetRowCellValue(rowIndex, "idistifadeci", QaimelerBindingSource.Current("idistifadeci"))
                ' This variant also stamps "idkassasilinme" with the till id, which the
                ' single-line void does not set.
                GridView1.SetRowCellValue(rowIndex, "idkassasilinme", QaimelerBindingSource.Current("idkassa"))
                GridView1.SetRowCellValue(rowIndex, "tarix1", QaimelerBindingSource.Current("tarix1"))
                GridView1.SetRowCellValue(rowIndex, "tarix2", QaimelerBindingSource.Current("tarix2"))

                GridView1.SetRowCellValue(rowIndex, "saat", simdi)
                GridView1.UpdateCurrentRow()
                GridView1.RefreshData()
            Next
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub perakendesatis_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Key presses are logged before the shortcut checks, so the audit trail includes keys
            ' that trigger an action.
            If e.Control = False AndAlso e.Alt = False OrElse e.Shift = True Then
                LogSaleAction("Form keydown", "Key=" & e.KeyCode.ToString & "; Modifiers=" & e.Modifiers.ToString)
            End If

            ' Ctrl+Enter and Alt+C raise the same Click events as the bank and employee buttons,
            ' so the shortcuts follow the buttons' own logic.
            If e.Control And e.KeyCode = Keys.Enter Then
                bankbutoon.PerformClick()
            ElseIf e.Alt And e.KeyCode = Keys.C Then
                emekdasbutton.PerformClick()
            ElseIf e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.O Then

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)

        End Try

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
        Try
            WindowState = FormWindowState.Minimized
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Numbers the row indicator from 1, so handle 0 shows "1". Negative handles are skipped and
    ''' keep their default text.
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            If e.RowHandle >= 0 Then
                e.Info.DisplayText = e.RowHandle + 1.ToString
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the entry box and returns focus to it, so the next typed or scanned input starts
    ''' empty. The other panel click handlers below do the same.
    ''' </summary>
    Private Sub Panel2_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)

        End Try

    End Sub

    Private Sub Panel1_Click(sender As Object, e As EventArgs)
        TextEdit1.Text = ""
        TextEdit1.Focus()

    End Sub

    Private Sub Panel4_Click(sender As Object, e As EventArgs)
        TextEdit1.Text = ""
        TextEdit1.Focus()

    End Sub

    Private Sub TableLayoutPanel4_Click(sender As Object, e As EventArgs) Handles TableLayoutPanel4.Click
        TextEdit1.Text = ""
        TextEdit1.Focus()

    End Sub

    Private Sub FotoyaBaxmaqToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FotoyaBaxmaqToolStripMenuItem.Click
        Try
            Dim idmal As String


            ' An empty grid has no focused row to read, so the photo dialog only opens when at
            ' least one line exists.
            If GridView1.RowCount = 0 Then
            Else
                idmal = CStr(GridView1.GetFocusedRow()("idmal"))
                ' The product id is handed to the dialog before it is shown modally. The dialog is
                ' disposed once it closes.
                fotoyabax.id = idmal
                fotoyabax.ShowDialog()
                fotoyabax.Dispose()

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message, " Xeta 532989")
        End Try


    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            Dim indi As DateTime = DateTime.Now
            ' 24-hour time without seconds, refreshed on every timer tick.
            Label2.Text = indi.ToString("HH:mm")

            ' The date uses the Azerbaijani Latin culture, so month and weekday names appear in
            ' that language. The day number has no leading zero.
            Label3.Text = indi.ToString("d MMMM, dddd", New CultureInfo("az-Latn-AZ"))

        Catch ex As Exception

            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Try
            Dim OldValue As Long = 0
            ' Turns off WOW64 file system redirection for this thread before the path in osk is
            ' started, so a 32-bit process can reach the 64-bit system location, and restores it afterwards.
            Wow64DisableWow64FsRedirection(OldValue)

            Try
                Process.Start(osk)
            Finally
                Wow64RevertWow64FsRedirection(New IntPtr(OldValue))
            End Try
            ' Focus goes back to the entry box so that the on-screen keyboard types into it.
            TextEdit1.Focus()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub

    Private Sub SatışQiymət2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SatışQiymət2ToolStripMenuItem.Click
        Try
            ' The level is stored before recalculating, so later single-line recalculations keep
            ' using price level 2.
            Satisqiymetler = 2

            HesaplaQiymet()


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Reprices every sale line for the active level. Each target method checks the level again and
    ''' does nothing if it does not match.
    ''' </summary>
    Public Sub HesaplaQiymet()

        Select Case Satisqiymetler

            Case 1
                Qiymet_Bir_Hesabla()


            Case 2
                Qiymet_iki_Hesabla()


            Case Else
                MessageBox.Show("Satış Qiymətlər Bilinmir.")
        End Select

    End Sub
    ''' <summary>
    ''' Single-line counterpart of HesaplaQiymet, dispatching on the same Satisqiymetler value.
    ''' </summary>
    Public Sub Hesapla_Setir_Qiymet()

        Select Case Satisqiymetler

            Case 1
                Qiymet_Bir_Setir_Hesabla()


            Case 2
                Qiymet_iki_Setir_Hesabla()


            Case Else
                MessageBox.Show("Satış Qiymətlər Bilinmir.")
        End Select

    End Sub
    ''' <summary>
    ''' Moving focus to -1 and back to the same handle raises the grid's focus-change handling,
    ''' which forces dependent values to recalculate. BeginUpdate stops repainting in between. There
    ''' is no Catch here, so exceptions reach the callers' handlers.
    ''' </summary>
    Public Sub TriggerGridViewCalculations()
        Dim beginUpdateCalled As Boolean = False
        Try
            If GridView1.RowCount > 0 Then
                Dim currentHandle As Integer = GridView1.FocusedRowHandle
                GridView1.BeginUpdate()
                beginUpdateCalled = True

                GridView1.FocusedRowHandle = -1
                GridView1.FocusedRowHandle = currentHandle
            End If
        Finally
            ' EndUpdate is called only if BeginUpdate actually ran, so an empty grid never
            ' unbalances the update count.
            If beginUpdateCalled Then
                Try
                    GridView1.EndUpdate()
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch")
                End Try
            End If

            ' Totals are resynchronised in Finally, so they refresh even when the grid is empty or
            ' the refocus fails.
            SyncSaleTotals(False)
        End Try
    End Sub
    Public Sub Qiymet_Bir_Setir_Hesabla()
        Try
            If Satisqiymetler = 1 Then
                ' Uses the first selected row handle. If nothing is selected, the index fails and
                ' the Catch shows the error.
                Dim RowIndex As Integer = GridView1.GetSelectedRows(0)
                ' The nullable comparison gives Nothing for a null price, which If treats as
                ' False. For example, Satisqiymet 4.50 replaces qiymet with 4.50, while a null or
                ' 0 price leaves the current qiymet in place.
                If CType(GridView1.GetRowCellValue(RowIndex, "Satisqiymet"), Decimal?) > 0 Then
                    GridView1.SetRowCellValue(RowIndex, "qiymet", CType(GridView1.GetRowCellValue(RowIndex, "Satisqiymet"), Decimal))
                End If
                LabelControl12.Text = "Satış Qiyməti 1"

                TriggerGridViewCalculations()
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Applies price level 1 to every sale line, then recalculates once after the loop instead of
    ''' once per row.
    ''' </summary>
    Public Sub Qiymet_Bir_Hesabla()
        Try
            If Satisqiymetler = 1 Then

                For Each RowIndex As Integer In SaleRowHandles()

                    If CType(GridView1.GetRowCellValue(RowIndex, "Satisqiymet"), Decimal?) > 0 Then
                        GridView1.SetRowCellValue(RowIndex, "qiymet", CType(GridView1.GetRowCellValue(RowIndex, "Satisqiymet"), Decimal))
                    End If
                Next

                TriggerGridViewCalculations()

                LabelControl12.Text = "Satış Qiyməti 1"
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same flow as Qiymet_Bir_Setir_Hesabla, but it takes the price from "sqiymet2" and only runs
    ''' at level 2.
    ''' </summary>
    Public Sub Qiymet_iki_Setir_Hesabla()
        Try
            If Satisqiymetler = 2 Then

                Dim RowIndex As Integer = GridView1.GetSelectedRows(0)
                If CType(GridView1.GetRowCellValue(RowIndex, "sqiymet2"), Decimal?) > 0 Then
                    GridView1.SetRowCellValue(RowIndex, "qiymet", CType(GridView1.GetRowCellValue(RowIndex, "sqiymet2"), Decimal))
                End If


                TriggerGridViewCalculations()

                LabelControl12.Text = "Satış Qiyməti 2"
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message, "Xeta  2051")
        End Try

    End Sub
    Public Sub Qiymet_iki_Hesabla()

        Try
            If Satisqiymetler = 2 Then

                For Each RowIndex As Integer In SaleRowHandles()
                    ' Rows with a null or non-positive second price keep their current qiymet, so
                    ' a sale can mix level-2 and earlier prices.
                    If CType(GridView1.GetRowCellValue(RowIndex, "sqiymet2"), Decimal?) > 0 Then
                        GridView1.SetRowCellValue(RowIndex, "qiymet", CType(GridView1.GetRowCellValue(RowIndex, "sqiymet2"), Decimal))
                    End If
                Next

                LabelControl12.Text = "Satış Qiyməti 2"


                TriggerGridViewCalculations()
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message, "Xeta  2052")
        End Try

    End Sub


    Private Sub SatışQiymət1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SatışQiymət1ToolStripMenuItem.Click
        Try
            ' Setting level 1 here makes both HesaplaQiymet now and later single-line
            ' recalculations use "Satisqiymet".
            Satisqiymetler = 1

            HesaplaQiymet()


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub
End Class
