Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting.Native.WebClientUIControl
Partial Public Class satisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    Private saxlaXetaBasVerdi As Boolean

    ''' <summary>
    ''' Validates and saves the current invoice, then refreshes everything that depends on it. The
    ''' header (Qaimeler) is written before the lines (malhereket) because sonid copies the header's
    ''' values into every line. Only after both updates are the buttons re-enabled and the lists
    ''' reloaded.
    ''' </summary>
    Public Sub saxla()
        saxlaXetaBasVerdi = False


        Try

            ' The checks run in order, so only the first failing one shows a message and nothing
            ' is saved. An invoice with no rows is rejected before the warehouse, account and date
            ' are looked at.
            If GridView1.RowCount = 0 Then

                MessageBox.Show("Boş faktura saxlanıla bilməz", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ElseIf String.IsNullOrWhiteSpace(IdambarSpinEdit.Text) Then
                MessageBox.Show("Ambar qeyd olunmuyub", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ElseIf String.IsNullOrWhiteSpace(IdcariSpinEdit.Text) Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf String.IsNullOrWhiteSpace(Tarix1DateEdit.Text) Then
                MessageBox.Show("Tarix qeyd olunmuyub", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' Runs before the grid is refreshed and before any table adapter update in this
                ' method.
                nomre()

                GridView1.RefreshData() 'göstərilənləri
                ' EndEdit pushes the pending edit on the current header row into the Qaimeler
                ' table, so the adapter's Update below sees it.
                QaimelerBindingSource.EndEdit() 'ekrandaki dəyişiklikləri müvəqqəti yaddaşa atıyor
                QaimelerTableAdapter.Update(Setalis.Qaimeler) 'asıl degi üzerinde deyiyikliği edir 
                ' The header row is updated first, so each line receives the id and other header
                ' values that the row holds at this point.
                sonid()
                'Birlikdə pozanda stokda qiymet elave edilir
                qiymetsaxla()

                MalhereketBindingSource.EndEdit()
                ' Line deletions made through the context menu are only written here, because
                ' Update sends the rows the DataTable has marked as deleted.
                MalhereketTableAdapter.Update(Setalis.malhereket)

                SimpleButton3.Enabled = True
                SimpleButton4.Enabled = True

                IsNewInvoice = False


                yukleme()
                ' Carisiyahi is refilled before the label is built, so the account lookup's qaliq
                ' column reflects this invoice.
                CarisiyahiTableAdapter.Fill(Setalis.Carisiyahi)

                LabelControl12.Text = "Qalıq Hesab  " + IdcariSpinEdit.GetColumnValue("qaliq").ToString

                ' Reloads the account and stock controls on the main form so they show the saved
                ' data.
                Esasform.Caricontrol1.yukle()
                Esasform.Stoklarcontrol1.Yukle(False, Nothing)

                ' The product search table is refilled after the movements are saved, so it is
                ' read from the updated database.
                MehsulaxtarTableAdapter.Fill(Setalis.mehsulaxtar)
                qaliqgoster()
            End If

        Catch ex As Exception
            saxlaXetaBasVerdi = True
            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Takes the id of the current invoice and reloads the sales list on the main form. It then
    ''' moves that list's binding source to the row with the same id, so the main form lands on the
    ''' invoice just saved.
    ''' </summary>
    Public Sub yukleme()
        Try


            Dim qaimeId As String = QaimelerBindingSource.Current("id").ToString

            Esasform.Satiscontrol1.yukle()

            Esasform.Satiscontrol1.SatissiyahiBindingSource.Position = Esasform.Satiscontrol1.SatissiyahiBindingSource.Find("id", qaimeId)
        Catch ex As Exception
            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the invoice header into every line row: its id, account, both dates, time, user,
    ''' warehouse and invoice type.
    ''' </summary>
    Public Sub sonid()
        Try
            'asagida menimsetdiyim gorunmeyen setir kodudur
            'bundan sonraki kimini asagidaki
            GridView1.UpdateCurrentRow()

            Dim qaimeId As Object = QaimelerBindingSource.Current("id")
            Dim cariId As Object = QaimelerBindingSource.Current("idcari")
            Dim tarix1 As Object = QaimelerBindingSource.Current("tarix1")
            Dim tarix2 As Object = QaimelerBindingSource.Current("tarix2")
            Dim saat As Object = QaimelerBindingSource.Current("saat")
            Dim isdifadeci As Object = QaimelerBindingSource.Current("idistifadeci")
            Dim ambar As Object = QaimelerBindingSource.Current("idambar")
            Dim qaime As Object = QaimelerBindingSource.Current("idqaimetip")
            ' Every line row in the binding source, including rows the grid's filters hide,
            ' gets the same header values.
            For Each drv As System.Data.DataRowView In MalhereketBindingSource.List
                drv.Row("idqaime") = qaimeId
                drv.Row("idcari") = cariId
                drv.Row("tarix1") = tarix1
                drv.Row("tarix2") = tarix2
                drv.Row("saat") = saat
                drv.Row("idistifadeci") = isdifadeci
                drv.Row("idambar") = ambar
                drv.Row("idqaimetipi") = qaime


            Next
            GridView1.RefreshData()
        Catch ex As Exception
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' Does nothing when the grid is empty; otherwise it hands off to saxla. F11 reaches this
    ''' method through PerformClick. Any exception raised here is discarded without a message.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            saxla()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For every data row it copies three computed grid values into stored fields: endirimmeblegi
    ''' into endirimmebleg, edvtoplam into edvmebleg, and the GridColumn15 value into
    ''' endrimsonracixanqiymet.
    ''' </summary>
    Public Sub qiymetsaxla()
        Try

            ' BeginUpdate suspends repainting while many cells change. This keeps RowCellStyle,
            ' and the hesabla it calls, from running for every single write.
            GridView1.BeginUpdate()
            Try

            For i = 0 To GridView1.DataRowCount - 1

                Dim endirimmeblegi As Object = GridView1.GetRowCellValue(i, "endirimmeblegi")
                Dim edvtoplam As Object = GridView1.GetRowCellValue(i, "edvtoplam")
                Dim GridColumn15 As Object = GridView1.GetRowCellValue(i, "GridColumn15") 'endirimdən sonars
                Dim GridColumn16 As Object = GridView1.GetRowCellValue(i, "GridColumn16") 'endirimdəv sonrasaxanaqiyi

                GridView1.SetRowCellValue(i, "endirimmebleg", endirimmeblegi)

                GridView1.SetRowCellValue(i, "edvmebleg", edvtoplam)
                GridView1.SetRowCellValue(i, "endrimsonracixanqiymet", GridColumn15)
            Next
            Finally
                GridView1.EndUpdate()
            End Try
            GridView1.RefreshData()
        Catch ex As Exception
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' Reads the footer summary values of the toplama, Umumitoplam and GridColumn13 columns and
    ''' shows them in the total editors. The grand total goes to both GorunenmeblegSpinEdit and
    ''' SpinEdit4; for example, a footer sum of 250 sets both to 250.
    ''' </summary>
    Public Sub hesabla()
        Try

            Dim toplama As Decimal = Convert.ToDecimal(GridView1.Columns("toplama").SummaryItem.SummaryValue)
            Dim umumitoplam As Decimal = Convert.ToDecimal(GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue)
            ' Convert.ToDecimal turns a missing summary value into 0, so an empty grid shows zero
            ' totals rather than failing.
            Dim GridColumn13 As Decimal = Convert.ToDecimal(GridView1.Columns("GridColumn13").SummaryItem.SummaryValue) 'her bir mehsulun edv * miqdarini verir
            SpinEdit2.EditValue = GridColumn13
            SpinEdit1.EditValue = toplama
            GorunenmeblegSpinEdit.EditValue = umumitoplam
            SpinEdit4.EditValue = umumitoplam
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            If (e.RowHandle >= 0) Then
                ' Shows a one-based row number: the row handle 0 is displayed as 1. Negative
                ' handles, such as group or new-item rows, are left unchanged.
                e.Info.DisplayText = e.RowHandle + 1.ToString()


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Try

            If GridView1.RowCount = 0 Then

                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Dim id As String
                id = GridView1.GetFocusedRow()("idmal")
                yenistok.LoadProductForExternalEdit(id)
                yenistok.ShowDialog()
                yenistok.Dispose()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' RowCellStyle fires for each cell as it is painted, so the totals are recalculated on every
    ''' redraw and stay current after any edit.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try
            hesabla()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new purchase invoice. Column defaults are set before AddNew so the new header row
    ''' picks them up. The IsNewInvoice flag and the disabled buttons stop a second new row until saxla
    ''' finishes.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            'menimsedir
            If IsNewInvoice = False Then
                IsNewInvoice = True
                SimpleButton3.Enabled = False
                SimpleButton4.Enabled = False
                ' Clears the line table so the new invoice starts with no lines.
                Setalis.malhereket.Clear()
                Setalis.Qaimeler.tarix1Column.DefaultValue = DateTime.Today
                Setalis.Qaimeler.tarix2Column.DefaultValue = DateTime.Today
                Setalis.Qaimeler.saatColumn.DefaultValue = DateTime.Now
                ' Addition binds tighter than &, so the number is computed before it is joined: an
                ' alisno of 41 gives "AL42".
                Setalis.Qaimeler.nomreColumn.DefaultValue = "AL" & AyarBindingSource.Current("alisno") + 1
                Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
                ' Every invoice created here gets invoice type 1.
                Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 1
                QaimelerBindingSource.AddNew()
                LabelControl12.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Before the layout is saved, the active filter and the find-panel text are cleared, so
    ''' neither is stored with the layout and both start empty next time.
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
    ''' Opens the product form on a new record. The registration date defaults to today and the VAT
    ''' to the sabitedv setting. Disposing the default instance afterwards means the next access
    ''' creates a fresh form.
    ''' </summary>
    Private Sub YeniMəhsulToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniMəhsulToolStripMenuItem.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

            yenistok.SimpleButton12.Visible = True
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = DateTime.Today
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the selected rows from the grid's data source. The database is only changed by the
    ''' next saxla, through the malhereket update.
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

    ''' <summary>
    ''' Opens the stock selection dialog, then disposes it so the next opening starts from a new
    ''' default instance.
    ''' </summary>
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
    ''' Loads the focused line's product into the product form by its idmal value and enables three
    ''' of its buttons before showing it. Nothing happens on an empty grid.
    ''' </summary>
    Private Sub MəhsulaBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsulaBaxToolStripMenuItem.Click
        Try

            If GridView1.RowCount = 0 Then

                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()

                yenistok.SimpleButton6.Enabled = True
                yenistok.SimpleButton7.Enabled = True
                yenistok.SimpleButton10.Enabled = True

                Dim id As String
                id = GridView1.GetFocusedRow()("idmal")
                yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, id)
                yenistok.ShowDialog()
                yenistok.Dispose()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs)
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
    ''' Opens the discount dialog only when the grid has rows; otherwise it just clears and focuses
    ''' the text box.
    ''' </summary>
    Private Sub BütünMəhsullaraEndirimToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütünMəhsullaraEndirimToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then

                TextEdit1.Text = ""
                TextEdit1.Focus()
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
    ''' Opens the VAT dialog under the same condition, only when the grid has rows.
    ''' </summary>
    Private Sub BütüMəhsullaraƏdvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütüMəhsullaraƏdvToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then

                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                edvalis.ShowDialog()
                edvalis.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: F2 opens stock selection, F3 opens account selection, and F11 saves
    ''' through SimpleButton2 and then returns focus to the text box.
    ''' </summary>
    Private Sub alisfaktura_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then

                stoksecim.ShowDialog()
                stoksecim.Dispose()

            ElseIf e.KeyCode = Keys.F3 Then

                carilersecim.ShowDialog()
                carilersecim.Dispose()
            ElseIf e.KeyCode = Keys.F11 Then
                SimpleButton2.PerformClick()
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the account selection dialog from the menu, the same dialog as a double-click on the
    ''' account editor or F3.
    ''' </summary>
    Private Sub CariHesablarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CariHesablarToolStripMenuItem.Click
        Try

            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the raw idmal of the focused row, plus the display text of that cell (what the grid
    ''' shows for it, not the id), and passes both to the label printer.
    ''' </summary>
    Private Sub EtiketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EtiketToolStripMenuItem.Click
        Try


            Dim idmal As String = GridView1.GetFocusedRow()("idmal")
            Dim mehsulAdi As String = GridView1.GetFocusedRowCellDisplayText("idmal")

            ' Bir etiket kodu - yalnız bir nüsxə çap etmək üçün
            SingleProductLabelPrint.ShowSingleProductLabel(Me, idmal, mehsulAdi, False)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TədarükcüdənAlınanMəhsullarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TədarükcüdənAlınanMəhsullarToolStripMenuItem.Click
        Try

            ' In this late-bound comparison Nothing is treated as 0. So both "no account selected"
            ' and an account value of 0 show the message.
            If IdcariSpinEdit.EditValue = 0 Then
                MessageBox.Show("Lütfən məhsul aldığınız cari hesabı seçim edin", "")
            Else

                Dim idcari As String = IdcariSpinEdit.EditValue
                ' The supplier product list is filled for the selected account before the dialog
                ' is shown, so it opens already showing only that account's rows.
                Tedarukcumehsullar.MehsultedarukcuTableAdapter.Fill(Tedarukcumehsullar.Setmehsul.Mehsultedarukcu, idcari)
                Tedarukcumehsullar.ShowDialog()
                Tedarukcumehsullar.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
