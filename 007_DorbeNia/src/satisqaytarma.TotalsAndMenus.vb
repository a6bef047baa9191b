Partial Public Class satisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Stamps every line with the current header's invoice id, customer, both dates, time, user,
    ''' warehouse and invoice type. If QaimelerBindingSource has no current row, the indexer call
    ''' raises an error and the message box shows it.
    ''' </summary>
    Public Sub sonid()
        Try
            ' Posts any pending edit in the focused row before the loop writes to the rows.
            GridView1.UpdateCurrentRow()
            ' Every line row in the binding source, including rows the grid's filters hide, is
            ' stamped.
            For Each drv As System.Data.DataRowView In MalhereketBindingSource.List
                drv.Row("idqaime") = QaimelerBindingSource.Current("id")
                drv.Row("idcari") = QaimelerBindingSource.Current("idcari")
                drv.Row("tarix1") = QaimelerBindingSource.Current("tarix1")
                drv.Row("tarix2") = QaimelerBindingSource.Current("tarix2")
                drv.Row("saat") = QaimelerBindingSource.Current("saat")
                drv.Row("idistifadeci") = QaimelerBindingSource.Current("idistifadeci")
                drv.Row("idambar") = QaimelerBindingSource.Current("idambar")
                ' The header column is named idqaimetip while the line column is idqaimetipi, so
                ' the names differ on purpose of mapping here.
                drv.Row("idqaimetipi") = QaimelerBindingSource.Current("idqaimetip")

            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Calls saxla directly, without the empty-grid and customer checks that SimpleButton3 makes,
    ''' and any error is dropped without a message.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

            saxla()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies each line's quantity into giren and its amount columns into the incoming price,
    ''' discount, VAT and after-discount price fields. A cell holding Nothing makes ToString throw,
    ''' which ends the loop at that row and leaves later rows unchanged.
    ''' </summary>
    Public Sub qiymetsaxla()
        Try

            Dim i As Integer
            For i = 0 To GridView1.DataRowCount - 1
                GridView1.SelectAll()

                ' Values are read as strings. A quantity of 5 is written back to giren as "5", and
                ' the grid converts it to the column's type.
                Dim miqdar = GridView1.GetRowCellValue(i, colmiqdar).ToString
                Dim alisqiymet = GridView1.GetRowCellValue(i, GridColumn10).ToString
                Dim endirim = GridView1.GetRowCellValue(i, "endirimtoplam").ToString
                Dim edv = GridView1.GetRowCellValue(i, "edvtoplam").ToString
                Dim umumitoplama = GridView1.GetRowCellValue(i, "GridColumn10").ToString

                GridView1.SetRowCellValue(i, "giren", miqdar)
                ' girenqiymet and endrimsonracixanqiymet both receive the same value read here.
                GridView1.SetRowCellValue(i, "girenqiymet", umumitoplama)

                GridView1.SetRowCellValue(i, "endirimmebleg", endirim)
                GridView1.SetRowCellValue(i, "edvmebleg", edv)
                GridView1.SetRowCellValue(i, "endrimsonracixanqiymet", umumitoplama)

                ' Each row is posted and the view refreshed before moving to the next handle.
                GridView1.UpdateCurrentRow()
                GridView1.RefreshData()
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Copies the footer summaries into the total editors: GridColumn13 goes to SpinEdit2, toplama
    ''' to SpinEdit1, edvtoplam to SpinEdit3, and Umumitoplam to both grand-total editors. A missing
    ''' column or an empty summary raises an error, and the message box shows it.
    ''' </summary>
    Public Sub hesabla()
        Try
            Dim toplama = GridView1.Columns("toplama").SummaryItem.SummaryValue.ToString
            Dim umumitoplam = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue.ToString
            Dim girenqiymet = GridView1.Columns("GridColumn13").SummaryItem.SummaryValue.ToString
            Dim edvtoplam = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue.ToString

            SpinEdit2.EditValue = girenqiymet
            SpinEdit1.EditValue = toplama
            SpinEdit3.EditValue = edvtoplam
            GorunenmeblegSpinEdit.EditValue = umumitoplam
            SpinEdit4.EditValue = umumitoplam
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Numbers the lines from one, so handle 0 shows "1" and handle 4 shows "5"; negative handles
    ''' such as group or new-item rows keep their default text.
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            If e.RowHandle >= 0 Then

                e.Info.DisplayText = e.RowHandle + 1.ToString
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub


    ''' <summary>
    ''' Not bound by Handles; it does the same work as the product-list menu item.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' The dialog is modal, and it is disposed as soon as it closes.
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the product editor for the focused line's idmal. A DBNull idmal or no focused row
    ''' throws, and the error is ignored silently.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Dim idmal As String = CStr(GridView1.GetFocusedRow()("idmal"))
                yenistok.LoadProductForExternalEdit(idmal)
                yenistok.ShowDialog()
                yenistok.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as hesabla, except that SpinEdit2 shows the discount summary endirimtoplam instead of
    ''' GridColumn13.
    ''' </summary>
    Public Sub hesabla1()
        Try
            Dim toplama = GridView1.Columns("toplama").SummaryItem.SummaryValue.ToString
            Dim umumitoplam = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue.ToString
            Dim endirimtoplam = GridView1.Columns("endirimtoplam").SummaryItem.SummaryValue.ToString
            Dim edvtoplam = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue.ToString

            SpinEdit1.EditValue = toplama
            SpinEdit2.EditValue = endirimtoplam
            SpinEdit3.EditValue = edvtoplam
            SpinEdit4.EditValue = umumitoplam
            GorunenmeblegSpinEdit.EditValue = umumitoplam
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' RowCellStyle fires for every painted cell, so the totals are recomputed on each redraw and
    ''' follow whatever the grid currently shows.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle

        Try

            hesabla()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves and closes only when there is at least one line and a customer has been entered. If
    ''' the save fails, saxla shows why and the form stays open.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView1.DataRowCount = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Qaime boş saxlanıla bilməz", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' Whitespace-only text counts as empty after Trim.
            Dim cariHesab As String = Convert.ToString(IdcariSpinEdit.Text).Trim()
            If String.IsNullOrEmpty(cariHesab) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Cari hesab seçilməyib", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            saxla()
            If saxlaXetaBasVerdi Then Return
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the filter and search text before saving, so they are not stored with the layout.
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

    Private Sub YeniMəhsulToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniMəhsulToolStripMenuItem.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' Sets the default before AddNew, so the new product row starts with today's date as
            ' its registration date.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = DateTime.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected lines. With no rows it only resets the search box, which is cleared and
    ''' focused in both branches so typing resumes there.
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
    ''' Same behavior as SimpleButton10: opens the product editor for the focused line.
    ''' </summary>
    Private Sub MəhsulaBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsulaBaxToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Dim idmal As String = CStr(GridView1.GetFocusedRow()("idmal"))
                yenistok.LoadProductForExternalEdit(idmal)
                yenistok.ShowDialog()
                yenistok.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Not bound by Handles; it opens the same customer picker as the double-click and menu
    ''' handlers.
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
    ''' Opens the bulk discount dialog only when the grid has lines.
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
    ''' Opens the bulk VAT dialog only when the grid has lines.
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

    Private Sub GorunenmeblegSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles GorunenmeblegSpinEdit.EditValueChanged


    End Sub


    ''' <summary>
    ''' F2 opens the product picker and F3 the customer picker. As a Windows Forms rule, the form
    ''' sees keys pressed inside child controls only when KeyPreview is on.
    ''' </summary>
    Private Sub alisfaktura_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then

                stoksecim.ShowDialog()
                stoksecim.Dispose()
            ElseIf e.KeyCode = Keys.F3 Then
                carilersecim.ShowDialog()
                carilersecim.Dispose()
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
    ''' Link shortcut to the product picker.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try

            TextEdit1.Text = ""
            TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Link shortcut that does the same as the delete-line menu item.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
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
    ''' Shows stock movements for the focused line. With an empty grid it does nothing; otherwise it
    ''' sets the product id and name on malhereketler before calling filtir and opening the dialog.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
            Else
                GridView1.GetFocusedRow()

                malhereketler.idmal = CType(GridView1.GetFocusedRow()("idmal"), String)
                malhereketler.LabelControl4.Text = CType(GridView1.GetFocusedRow()("mehsulad"), String)

                malhereketler.filtir()


                ' The remaining quantity comes from MehsulaxtarBindingSource's current row, not
                ' from the focused grid line.
                malhereketler.qaliqSpinEdit2.EditValue = MehsulaxtarBindingSource.Current("qaliq")
                malhereketler.ShowDialog()
                malhereketler.Dispose()

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
