Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DorbeNia.setalisTableAdapters
Partial Public Class alisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    Private saxlaXetaBasVerdi As Boolean


    ''' <summary>
    ''' Advances the purchase-return counter (the alisqaytar field of the current Ayar row) and
    ''' writes it back, but only for a new document, so saving an edited document leaves the counter
    ''' alone. Example: with the counter at 41, SimpleButton3 gave the new header the default number
    ''' ALQ42; saving here stores 42, so the next new document defaults to ALQ43.
    ''' </summary>
    Sub nomre()
        Try
            If IsNewInvoice = True Then
                AyarBindingSource.Current("alisqaytar") = AyarBindingSource.Current("alisqaytar") + 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setalis.Ayar)


                ' Cleared here so that a second save of the same document does not advance the
                ' counter again.
                IsNewInvoice = False
            Else
                IsNewInvoice = False
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Saves the current return in a fixed order: the checks, numbering, the header row, then the
    ''' movement rows, and finally a refresh of the main form's lists. Any exception is reported in
    ''' a message box.
    ''' </summary>
    Sub saxla()
        saxlaXetaBasVerdi = False
        Try
            ' Each check exits before anything is written, so a rejected attempt uses no document
            ' number.
            If GridView1.RowCount = 0 Then
                MessageBox.Show("Boş faktura saxlanıla bilməz", "")
                Exit Sub
            End If
            If IdambarSpinEdit.Text = "" Then
                MessageBox.Show("Ambar qeyd olunmuyub", "")
                Exit Sub
            End If
            If IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                Exit Sub
            End If
            If Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Exit Sub
            End If

            nomre()

            ' Pending edits in the header row are committed first, so the adapter writes what the
            ' user typed.
            QaimelerBindingSource.EndEdit()

            QaimelerTableAdapter.Update(Setalis.Qaimeler)
            ' sonid reads the header's id and other fields from the current header row, so it runs
            ' only after the header update. qiymetsaxla then fills the stored price, discount and
            ' VAT columns, and only after both steps are the movement rows committed and written.
            sonid()
            qiymetsaxla()
            MalhereketBindingSource.EndEdit()
            MalhereketTableAdapter.Update(Setalis.malhereket)
            ' Re-enables the buttons once the document has been stored.
            SimpleButton3.Enabled = True
            SimpleButton4.Enabled = True
            SimpleButton5.Enabled = True

            IsNewInvoice = False
            ' Reloads the purchase list, accounts and stock in the main form, so their balances
            ' include this return.
            yukleme()
            Esasform.Caricontrol1.yukle()
            Esasform.Stoklarcontrol1.Yukle(False, Nothing)

            qaliqgoster()


        Catch ex As Exception
            saxlaXetaBasVerdi = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the main form's purchase list and moves its binding position to the document just
    ''' saved, found by the current header's id. Errors are swallowed, so a failed lookup leaves the
    ''' position where it was.
    ''' </summary>
    Sub yukleme()
        Try
            Dim duzenleid As String = QaimelerBindingSource.Current("id")

            Esasform.Alislarcontrol1.yukle(Nothing)

            Esasform.Alislarcontrol1.AlissiyahiBindingSource.Position = Esasform.Alislarcontrol1.AlissiyahiBindingSource.Find("id", duzenleid)


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the header's id, account, dates, time, user, warehouse and document type onto every
    ''' movement row in the grid, so each movement carries its header's values. The header field
    ''' idqaimetip is written into the row column idqaimetipi.
    ''' </summary>
    Sub sonid()
        Try
            ' The row still being edited is committed first, so it receives the header values.
            GridView1.UpdateCurrentRow()

            ' Every line row in the binding source, also rows the grid's filters hide.
            For Each drv As System.Data.DataRowView In MalhereketBindingSource.List
                drv.Row("idqaime") = QaimelerBindingSource.Current("id")

                drv.Row("idcari") = QaimelerBindingSource.Current("idcari")
                drv.Row("tarix1") = QaimelerBindingSource.Current("tarix1")
                drv.Row("tarix2") = QaimelerBindingSource.Current("tarix2")
                drv.Row("saat") = QaimelerBindingSource.Current("saat")
                drv.Row("idistifadeci") = QaimelerBindingSource.Current("idistifadeci")
                drv.Row("idambar") = QaimelerBindingSource.Current("idambar")
                drv.Row("idqaimetipi") = QaimelerBindingSource.Current("idqaimetip")
            Next
        Catch ex As Exception
            Throw
        End Try


    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            saxla()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' For each grid row, copies values the grid computed into the stored movement columns. The
    ''' quantity goes into cixan, the GridColumn10 value goes into both cixanqiymet and
    ''' endrimsonracixanqiymet, and the endirimtoplam and edvtoplam values go into endirimmebleg and
    ''' edvmebleg. Each value passes through ToString, so a null cell raises an exception and the
    ''' loop stops at that row.
    ''' </summary>
    Sub qiymetsaxla()
        Try
            For i As Integer = 0 To GridView1.DataRowCount - 1
                GridView1.SelectAll()
                Dim cixan
                Dim cixanqiymet
                Dim endirimmebleg
                Dim edvmebleg
                Dim enrimsonracixan

                cixan = GridView1.GetRowCellValue(i, colmiqdar).ToString()
                cixanqiymet = GridView1.GetRowCellValue(i, colqiymet).ToString()
                endirimmebleg = GridView1.GetRowCellValue(i, "endirimtoplam").ToString()
                edvmebleg = GridView1.GetRowCellValue(i, "edvtoplam").ToString()
                enrimsonracixan = GridView1.GetRowCellValue(i, "GridColumn10").ToString()

                GridView1.SetRowCellValue(i, "cixan", cixan)
                GridView1.SetRowCellValue(i, "cixanqiymet", enrimsonracixan)
                GridView1.SetRowCellValue(i, "endirimmebleg", endirimmebleg)
                GridView1.SetRowCellValue(i, "edvmebleg", edvmebleg)
                GridView1.SetRowCellValue(i, "endrimsonracixanqiymet", enrimsonracixan)


                ' The row is committed and the view refreshed after each row, so the summaries
                ' reflect the values just written.
                GridView1.UpdateCurrentRow()
                GridView1.RefreshData()
            Next
        Catch ex As Exception
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' Copies the grid footer summaries into the totals editors. The toplama sum goes into
    ''' SpinEdit1, the GridColumn13 sum into SpinEdit2 and the edvtoplam sum into SpinEdit3. The
    ''' Umumitoplam sum goes into both GorunenmeblegSpinEdit and SpinEdit4. A column without a
    ''' summary item throws, and the error is shown in a message box.
    ''' </summary>
    Sub hesabla()
        Try


            Dim toplama As String

            Dim umumi As String
            Dim endirim As String
            Dim edv As String
            toplama = GridView1.Columns("toplama").SummaryItem.SummaryValue.ToString
            umumi = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue.ToString

            endirim = GridView1.Columns("GridColumn13").SummaryItem.SummaryValue.ToString

            edv = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue.ToString
            SpinEdit2.EditValue = endirim
            SpinEdit1.EditValue = toplama
            SpinEdit3.EditValue = edv
            GorunenmeblegSpinEdit.EditValue = umumi
            SpinEdit4.EditValue = umumi

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Numbers the data rows from one in the row indicator. Negative handles, such as group rows or
    ''' the new-item row, keep their default text.
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try

            If (e.RowHandle >= 0) Then
                ' The + operator turns the string "1" back into a number, so handle 0 shows 1 and
                ' handle 4 shows 5.
                e.Info.DisplayText = (e.RowHandle + 1.ToString)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    End Sub

    ''' <summary>
    ''' Carries no Handles clause, so it runs only if wired elsewhere. It clears the search box and
    ''' opens the product picker.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the product editor on the focused row's idmal. An empty grid only clears and refocuses
    ''' the search box.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Exit Sub
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()

                Dim sirayn As String
                sirayn = GridView1.GetFocusedRow()("idmal")

                yenistok.LoadProductForExternalEdit(sirayn)
                yenistok.ShowDialog()
                yenistok.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the same editors as hesabla, but takes the discount total from the endirimtoplam
    ''' summary instead of GridColumn13.
    ''' </summary>
    Sub hesabla1()
        Try

            Dim toplama As String

            Dim umumi As String
            Dim endirim As String
            Dim edv As String
            toplama = GridView1.Columns("toplama").SummaryItem.SummaryValue.ToString
            umumi = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue.ToString

            endirim = GridView1.Columns("endirimtoplam").SummaryItem.SummaryValue.ToString

            edv = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue.ToString
            SpinEdit1.EditValue = toplama
            SpinEdit2.EditValue = endirim
            SpinEdit3.EditValue = edv
            SpinEdit4.EditValue = umumi
            GorunenmeblegSpinEdit.EditValue = umumi

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the totals whenever the grid asks for a cell style, so the totals editors follow
    ''' every repaint of the grid.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try


            hesabla()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts a new return document. While one is already open (IsNewInvoice True), a click does nothing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Try
            If IsNewInvoice = False Then
                IsNewInvoice = True

                SimpleButton3.Enabled = False
                SimpleButton4.Enabled = False

                ' Movement rows from the previous document are cleared, so the new document starts
                ' with no lines.
                Setalis.malhereket.Clear()
                ' These defaults are set before AddNew so the new header row picks them up:
                ' today's date for both dates, the current time, a number of ALQ followed by
                ' counter+1 (counter 41 gives ALQ42), the user chosen on the login form, and
                ' document type 2.
                Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
                Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
                Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
                Setalis.Qaimeler.nomreColumn.DefaultValue = "ALQ" & AyarBindingSource.Current("alisqaytar") + 1
                Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
                Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 2
                QaimelerBindingSource.AddNew()



            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The column filter and search text are cleared before the layout is saved, so they are not
    ''' stored with it and reapplied on the next opening.
    ''' </summary>
    Private Sub alisfaktura_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try

            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""

            GridView1.ClearDocument()
            SafeGridLayoutManager.Save(GridView1, gridLayoutPath, InvoiceLayoutSchemaVersion)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The registration date default is set before AddNew, so the new product row starts dated
    ''' today.
    ''' </summary>
    Private Sub YeniMəhsulToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniMəhsulToolStripMenuItem.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected grid rows. The search box is cleared and focused either way.
    ''' </summary>
    Private Sub SətirSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SətirSilToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()

            Else
                GridView1.DeleteSelectedRows()
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MəhsullarSiyahıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsullarSiyahıToolStripMenuItem.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the focused row's product into yenistok by idmal converted with CInt, and enables
    ''' three of its buttons before showing it. With no rows, it only resets the search box.
    ''' </summary>
    Private Sub MəhsulaBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsulaBaxToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()

                Exit Sub

            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Dim sirayn As String

                yenistok.SimpleButton6.Enabled = True
                yenistok.SimpleButton7.Enabled = True
                yenistok.SimpleButton10.Enabled = True

                sirayn = GridView1.GetFocusedRow()("idmal")
                yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, CInt(sirayn))
                yenistok.ShowDialog()
                yenistok.Dispose()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Carries no Handles clause. It opens the account picker the same way a double-click on the
    ''' account editor does.
    ''' </summary>
    Private Sub ButtonEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IdcariSpinEdit_DoubleClick(sender As Object, e As EventArgs) Handles IdcariSpinEdit.DoubleClick
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The discount-for-all dialog opens only when the grid has rows.
    ''' </summary>
    Private Sub BütünMəhsullaraEndirimToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütünMəhsullaraEndirimToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()

                Exit Sub
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                endirimalis.ShowDialog()
                endirimalis.Dispose()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The VAT-for-all dialog follows the same empty-grid guard as the discount dialog.
    ''' </summary>
    Private Sub BütüMəhsullaraƏdvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütüMəhsullaraƏdvToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()

                Exit Sub
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                edvalis.ShowDialog()
                edvalis.Dispose()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GorunenmeblegSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles GorunenmeblegSpinEdit.EditValueChanged

    End Sub

    ''' <summary>
    ''' F2 opens the product picker, F3 opens the account picker, and F10 clears the search box and
    ''' puts focus in it.
    ''' </summary>
    Private Sub alisfaktura_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then

                stoksecim.ShowDialog()
                stoksecim.Dispose()

            ElseIf e.KeyCode = Keys.F3 Then

                carilersecim.ShowDialog()
                carilersecim.Dispose()
            ElseIf e.KeyCode = Keys.F10 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CariHesablarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CariHesablarToolStripMenuItem.Click
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes the idmal value as the product id and the idmal cell's display text as the name. A
    ''' lookup column therefore supplies its shown text rather than the raw id.
    ''' </summary>
    Private Sub SeçilənMəhsulÜçünEtiketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeçilənMəhsulÜçünEtiketToolStripMenuItem.Click
        Try
            Dim sirayn As String = CStr(GridView1.GetFocusedRow()("idmal"))
            Dim mehsulad As String = GridView1.GetFocusedRowCellDisplayText("idmal")
            SingleProductLabelPrint.ShowSingleProductLabel(Me, sirayn, mehsulad, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the products tied to the chosen account, filled by the account id converted with CInt.
    ''' An account editor value of 0 stops with a prompt, and an unset value compares equal to 0
    ''' here, so it stops too.
    ''' </summary>
    Private Sub TedarukcuMehsullariniAc()
        Try

            If IsDBNull(IdcariSpinEdit.EditValue) OrElse IdcariSpinEdit.EditValue = 0 Then
                MessageBox.Show("Lütfən məhsul aldığınız cari hesabı seçim edin", "")
                Exit Sub
            End If

            Dim idcari As String = CStr(IdcariSpinEdit.EditValue)

            Tedarukcumehsullar.MehsultedarukcuTableAdapter.Fill(Tedarukcumehsullar.Setmehsul.Mehsultedarukcu, CInt(idcari))
            Tedarukcumehsullar.ShowDialog()
            Tedarukcumehsullar.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Tedarukcumehsullar.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The menu item and the link below share the same routine.
    ''' </summary>
    Private Sub TədarükcüdənAlınanMəhsullarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TədarükcüdənAlınanMəhsullarToolStripMenuItem.Click
        TedarukcuMehsullariniAc()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        TedarukcuMehsullariniAc()
    End Sub

End Class
