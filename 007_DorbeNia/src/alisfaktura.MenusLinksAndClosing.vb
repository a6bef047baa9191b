Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Menu
Imports Newtonsoft.Json
Imports SelviRo.PermissionCatalog
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The block runs only while IsNewInvoice is False and sets it to True before anything else, so a repeated
    ''' click skips it. Both buttons are disabled and the old invoice lines in malhereket are
    ''' cleared before the new header row is added.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If Not IsNewInvoice Then
                IsNewInvoice = True

                SimpleButton3.Enabled = False
                SimpleButton4.Enabled = False
                Me.Setalis.malhereket.Clear()
                Me.Setalis.Qaimeler.tarix1Column.DefaultValue = DateTime.Today
                Me.Setalis.Qaimeler.tarix2Column.DefaultValue = DateTime.Today
                Me.Setalis.Qaimeler.saatColumn.DefaultValue = DateTime.Now

                ' The number is built from the current settings row, and in VB + binds tighter
                ' than &. An alisno of 41 gives "AL" & 42, which is "AL42".
                Me.Setalis.Qaimeler.nomreColumn.DefaultValue = "AL" & Me.AyarBindingSource.Current("alisno") + 1
                Me.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
                Me.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 1
                ' AddNew creates the Qaimeler row from the column defaults set just above, so
                ' those defaults must be assigned before this call or the new header misses them.
                QaimelerBindingSource.AddNew()
                ' The supplier balance text is blanked because no supplier is chosen yet on the
                ' new header.
                Me.LabelControl12.Text = ""
                Me.UpdateSupplierProductsHintLink()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub alisfaktura_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Detaching here stops the notifier from calling back into this form once it is
            ' closed.
            RemoveHandler ProductIdentityChangeNotifier.ProductIdentityChanged, AddressOf ProductIdentityChangeNotifier_ProductIdentityChanged
            ' The filter and search text are cleared before the layout is saved, so the stored
            ' layout does not reopen with a hidden subset of lines.
            Me.GridView1.ActiveFilter.Clear()
            Me.GridView1.FindFilterText = ""
            Me.GridView1.ClearDocument()
            SafeGridLayoutManager.Save(Me.GridView1, Me.alisfakturasi, InvoiceLayoutSchemaVersion)
        Catch ex As Exception
        Finally
            ' The Finally block disposes the row-order controller even when saving the layout
            ' throws. The empty Catch lets closing finish regardless.
            If Me._rowOrderController IsNot Nothing Then
                Me._rowOrderController.Dispose()
                Me._rowOrderController = Nothing
            End If
        End Try
    End Sub

    Private Sub YeniMəhsulToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniMəhsulToolStripMenuItem.Click
        Try
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            ' The product form's defaults are set before AddNew, so the new product row starts
            ' with today's date and the sabitedv value from the settings row. Disposing the VB
            ' default form instance after the dialog means the next use gets a fresh one.
            yenistok.SimpleButton12.Visible = True
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = Me.AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SətirSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SətirSilToolStripMenuItem.Click
        Try


            ' Both branches clear and refocus TextEdit1. Only a non-empty grid has selected rows
            ' to delete, and DeleteSelectedRows removes them from the bound line table.
            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else
                Me.GridView1.DeleteSelectedRows()
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MəhsullarSiyahıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsullarSiyahıToolStripMenuItem.Click
        Try

            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            ' stoksecim is shown modally and then disposed, so each call opens a new default
            ' instance.
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MəhsulaBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsulaBaxToolStripMenuItem.Click
        Try
            ' With no rows there is no focused line to open, so the handler only resets TextEdit1.
            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                ' The focused row's idmal value picks the product whose card is opened.
                OpenProductCard(Me.GridView1.GetFocusedRow()("idmal"))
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

    Private Sub BütünMəhsullaraEndirimToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütünMəhsullaraEndirimToolStripMenuItem.Click
        Try


            ' The bulk discount and bulk VAT dialogs open only when the grid has lines. Otherwise
            ' the handler just resets TextEdit1.
            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else

                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                endirimalis.ShowDialog()
                endirimalis.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BütüMəhsullaraƏdvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BütüMəhsullaraƏdvToolStripMenuItem.Click
        Try


            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else

                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                edvalis.ShowDialog()
                edvalis.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EnsureSatisQiymetiMenuItem()
        Try
            ' The name check makes this method idempotent: calling it again finds the item by
            ' SatisQiymetiMenuItemName and returns without adding a duplicate.
            For Each menuItem As ToolStripItem In Me.ContextMenuStrip1.Items
                If menuItem.Name = SatisQiymetiMenuItemName Then
                    Return
                End If
            Next

            Dim satisQiymetiMenuItem As New ToolStripMenuItem("Satış qiymətini təyin et") With {
                .Name = SatisQiymetiMenuItemName
            }
            AddHandler satisQiymetiMenuItem.Click, AddressOf SatisQiymetiTeyinToolStripMenuItem_Click

            ' The new item goes right after the bulk VAT item when that item is in the strip, and
            ' at the end otherwise. Any error is swallowed, leaving the menu as it was.
            Dim buttonIndex As Integer = Me.ContextMenuStrip1.Items.IndexOf(Me.BütüMəhsullaraƏdvToolStripMenuItem)
            If buttonIndex >= 0 Then
                Me.ContextMenuStrip1.Items.Insert(buttonIndex + 1, satisQiymetiMenuItem)
            Else
                Me.ContextMenuStrip1.Items.Add(satisQiymetiMenuItem)
            End If
        Catch
        End Try
    End Sub

    Private Sub SatisQiymetiTeyinToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ' DataRowCount counts only data rows, not group or new-item rows, so a grid with no
            ' invoice lines never opens the price dialog.
            If Me.GridView1.DataRowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                Return
            End If

            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()

            ' The Using block disposes the dialog, and prices change only when it returns OK.
            Using dialog As New AlisSatisQiymetiTeyinForm()
                If dialog.ShowDialog(Me) <> DialogResult.OK Then
                    Return
                End If

                ApplySatisQiymetiTeyin(dialog.Ayar)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ApplySatisQiymetiTeyin(ayar As AlisSatisQiymetiTeyinAyar)
        If ayar Is Nothing Then
            Return
        End If

        ' The open cell editor is closed and its row committed first, so the loop reads values the
        ' user has just typed rather than stale ones.
        Me.GridView1.CloseEditor()
        Me.GridView1.UpdateCurrentRow()

        ' Data row handles run from 0 to DataRowCount - 1, so every line gets the same setting.
        ' SabitQiymetYaz writes Deyer as is. The other modes start from a base price: the
        ' GridColumn10 cell when EndirimliAlisQiymeti is chosen, otherwise qiymet.
        For rowIndex As Integer = 0 To Me.GridView1.DataRowCount - 1
            Dim yeniQiymet As Decimal
            If ayar.HesabNovu = AlisSatisQiymetiHesabNovu.SabitQiymetYaz Then
                yeniQiymet = ayar.Deyer
            Else
                Dim bazaQiymeti As Decimal
                If ayar.BazaSecimi = AlisSatisQiymetiBazaSecimi.EndirimliAlisQiymeti Then
                    bazaQiymeti = ParseDecSafe(Me.GridView1.GetRowCellValue(rowIndex, "GridColumn10"))
                Else
                    bazaQiymeti = ParseDecSafe(Me.GridView1.GetRowCellValue(rowIndex, "qiymet"))
                End If

                ' Percent mode adds Deyer percent of the base. A base of 12.50 with Deyer 20 gives
                ' 12.50 + 2.50 = 15.00. The other mode adds Deyer as an amount.
                If ayar.HesabNovu = AlisSatisQiymetiHesabNovu.FaizElaveEt Then
                    yeniQiymet = bazaQiymeti + (bazaQiymeti * ayar.Deyer / 100D)
                Else
                    yeniQiymet = bazaQiymeti + ayar.Deyer
                End If
            End If

            ' A negative result, for example a base of 3 with an added Deyer of -5 giving -2, is
            ' raised to 0 before rounding.
            If yeniQiymet < 0 Then
                yeniQiymet = 0D
            End If

            yeniQiymet = ApplySatisQiymetiYuvarlaqlasdirma(yeniQiymet, ayar)

            ' The value is rounded to three decimals, away from zero, after the chosen rounding
            ' mode has run. It is written to the satisqiymeti cell of that row.
            Me.GridView1.SetRowCellValue(rowIndex, "satisqiymeti", Decimal.Round(yeniQiymet, 3, MidpointRounding.AwayFromZero))
        Next

        ' Once all rows are set, the current row is committed and the view refreshed, and hesabla
        ' runs once on the updated lines.
        Me.GridView1.UpdateCurrentRow()
        Me.GridView1.RefreshData()
        Me.hesabla()
    End Sub

    Private Function ApplySatisQiymetiYuvarlaqlasdirma(qiymet As Decimal, ayar As AlisSatisQiymetiTeyinAyar) As Decimal
        If ayar Is Nothing Then
            Return qiymet
        End If

        ' TamReqem rounds to a whole number away from zero, so 14.5 becomes 15 and 14.49 becomes
        ' 14. Any other mode leaves the price unchanged.
        Select Case ayar.Yuvarlaqlasdirma
            Case AlisSatisQiymetiYuvarlaqlasdirma.TamReqem
                Return Decimal.Round(qiymet, 0, MidpointRounding.AwayFromZero)
            Case AlisSatisQiymetiYuvarlaqlasdirma.SecilmisSonluq
                ' A price of zero or below stays 0 rather than getting an ending.
                If qiymet <= 0D Then
                    Return 0D
                End If

                ' The ending is rounded to two decimals and held between 0 and 0.99, so a Sonluq
                ' of 1.2 becomes 0.99 and -0.3 becomes 0.
                Dim finalSonluq As Decimal = Decimal.Round(ayar.Sonluq, 2, MidpointRounding.AwayFromZero)
                If finalSonluq < 0D Then
                    finalSonluq = 0D
                End If

                If finalSonluq >= 1D Then
                    finalSonluq = 0.99D
                End If

                ' The whole part is kept and the ending replaces the fraction, so the result can
                ' be lower than the input. 15.37 with an ending of 0.90 gives 15.90, while 15.95
                ' with 0.49 gives 15.49.
                Return Math.Truncate(qiymet) + finalSonluq
            Case Else
                Return qiymet
        End Select
    End Function


    Private Sub alisfaktura_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Alt+Up and Alt+Down move the focused line one place through the row-order
            ' controller. The key is marked handled and suppressed either way, so the grid does
            ' not also move focus.
            If e.Alt AndAlso e.KeyCode = Keys.Up Then
                If Me._rowOrderController IsNot Nothing Then
                    Me._rowOrderController.MoveFocusedRow(-1)
                End If

                e.Handled = True
                e.SuppressKeyPress = True
            ElseIf e.Alt AndAlso e.KeyCode = Keys.Down Then
                If Me._rowOrderController IsNot Nothing Then
                    Me._rowOrderController.MoveFocusedRow(1)
                End If

                e.Handled = True
                e.SuppressKeyPress = True
            ElseIf e.KeyCode = Keys.F2 Then

                stoksecim.ShowDialog()
                stoksecim.Dispose()
            ElseIf e.KeyCode = Keys.F3 Then

                carilersecim.ShowDialog()
                carilersecim.Dispose()
            ElseIf e.KeyCode = Keys.F11 Then
                Me.SimpleButton2.PerformClick()
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CariHesablarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CariHesablarToolStripMenuItem.Click
        Try

            carilersecim.ShowDialog()

            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EtiketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EtiketToolStripMenuItem.Click
        Try
            ' With no focused row this lookup throws, and the empty Catch ends the handler
            ' quietly. The label name comes from the text the grid shows in the idmal cell, which
            ' can differ from the stored id.
            Dim Idmal As String = Me.GridView1.GetFocusedRow()("idmal")
            Dim Mehsulad As String = Me.GridView1.GetFocusedRowCellDisplayText("idmal")

            SingleProductLabelPrint.ShowSingleProductLabel(Me, Idmal, Mehsulad, False)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TədarükcüdənAlınanMəhsullarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TədarükcüdənAlınanMəhsullarToolStripMenuItem.Click
        OpenSelectedSupplierProducts()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                OpenProductCard(Me.GridView1.GetFocusedRow()("idmal"))
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub QalıqMiqdarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QalıqMiqdarToolStripMenuItem.Click
        Try
            If Me.GridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' The barcode goes into qiymetgore's search box, and axtar runs before ShowDialog, so
            ' the dialog opens already showing the results for that barcode.
            Dim Barkod As String = Me.GridView1.GetFocusedRow()("barkod")

            qiymetgore.TextEdit1.Text = Barkod

            qiymetgore.axtar()

            qiymetgore.ShowDialog()

            qiymetgore.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        OpenSelectedSupplierProducts()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            yenistok.SimpleButton12.Visible = True
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = Me.AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            If Me.GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim Barkod As String = Me.GridView1.GetFocusedRow()("barkod")

            qiymetgore.TextEdit1.Text = Barkod

            qiymetgore.axtar()

            qiymetgore.ShowDialog()

            qiymetgore.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try
            If Me.GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            Else
                Me.GridView1.DeleteSelectedRows()
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IdcariSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IdcariSpinEdit.EditValueChanged
        Try


            ' GetColumnValue reads the qaliq column of the row the editor currently has selected,
            ' and the result is appended to the balance label.
            Me.LabelControl12.Text = "Qalıq Hesab  " & Me.IdcariSpinEdit.GetColumnValue("qaliq")
            Me.UpdateSupplierProductsHintLink()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub alisfaktura_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The close is questioned only when ConfirmOnClose is True and HasUnsavedInvoiceChanges finds
            ' changes. Cancelling the dialog cancels the close.
            If ConfirmOnClose AndAlso Me.HasUnsavedInvoiceChanges() Then
                Using dialog As New UnsavedInvoiceCloseDialog()
                    If dialog.ShowDialog(Me) <> DialogResult.OK Then
                        e.Cancel = True
                        Return
                    End If

                    ' On SaveAndClose, saxla runs inside a wait scope given SimpleButton2 and
                    ' SimpleButton1. Success sets ConfirmOnClose to False and lets the form close, and failure
                    ' keeps it open. Any other OK action closes without saving.
                    If dialog.SelectedAction = UnsavedInvoiceCloseAction.SaveAndClose Then
                        Using FormWaitScope.Show(Me, "Alış fakturası saxlanılır", Me.SimpleButton2, Me.SimpleButton1)
                            If Me.saxla() Then
                                ConfirmOnClose = False
                            Else
                                e.Cancel = True
                            End If
                        End Using
                    End If
                End Using
            End If
        Catch ex As Exception
            ' If the check or the save throws, the same dialog is shown without testing ConfirmOnClose or
            ' changes, so the user still decides between closing and saving.
            Using dialog As New UnsavedInvoiceCloseDialog()
                If dialog.ShowDialog(Me) <> DialogResult.OK Then
                    e.Cancel = True
                    Return
                End If

                If dialog.SelectedAction = UnsavedInvoiceCloseAction.SaveAndClose Then
                    Using FormWaitScope.Show(Me, "Alış fakturası saxlanılır", Me.SimpleButton2, Me.SimpleButton1)
                        If Me.saxla() Then
                            ConfirmOnClose = False
                        Else
                            e.Cancel = True
                        End If
                    End Using
                End If
            End Using
        End Try
    End Sub

    Private Function HasUnsavedInvoiceChanges() As Boolean
        ' Pending edits are committed first, so a value still in a cell editor counts as a change.
        CommitPendingInvoiceEditsForClose()

        ' Any added, modified or deleted line counts as unsaved. Rows removed by the Clear call in
        ' SimpleButton3_Click are not tracked and do not count.
        Dim invoiceLinesTable As DataTable = Me.Setalis.malhereket.GetChanges()
        If invoiceLinesTable IsNot Nothing AndAlso invoiceLinesTable.Rows.Count > 0 Then
            Return True
        End If

        ' Header changes alone count only when the grid holds lines. A freshly added invoice
        ' header with no lines therefore closes without a prompt.
        Dim invoiceHeadersTable As DataTable = Me.Setalis.Qaimeler.GetChanges()
        If invoiceHeadersTable Is Nothing OrElse invoiceHeadersTable.Rows.Count = 0 Then
            Return False
        End If

        Return Me.GridView1.DataRowCount > 0
    End Function

    Private Sub CommitPendingInvoiceEditsForClose()
        ' Each commit has its own Try, so a failure in one step does not skip the others.
        Try
            Me.GridView1.CloseEditor()
            Me.GridView1.UpdateCurrentRow()
        Catch
        End Try

        Try
            Me.QaimelerBindingSource.EndEdit()
        Catch
        End Try

        Try
            Me.MalhereketBindingSource.EndEdit()
        Catch
        End Try
    End Sub

    Private Function GetCurrentSearchValue(columnName As String) As Object
        ' Nothing is returned when there is no current row or the column is missing. Otherwise the
        ' raw value is returned, which may be DBNull.
        Dim rowView As DataRowView = TryCast(Me.MehsulaxtarBindingSource.Current, DataRowView)
        If rowView Is Nothing OrElse Not rowView.Row.Table.Columns.Contains(columnName) Then
            Return Nothing
        End If

        Return rowView(columnName)
    End Function


    Public Sub qaliqgoster(Optional knownQaliq As Object = Nothing)
        Try
            If Me.GridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' Idmal and Mehsulad come from the focused line, and the method exits early when the
            ' grid is empty.
            Dim Idmal As String = Me.GridView1.GetFocusedRowCellValue("idmal")
            Dim Mehsulad As String = Me.GridView1.GetFocusedRowCellValue("mehsulad")
            Dim Qaliqmiqdar As String

            ' A non-null, non-DBNull knownQaliq is shown as is and skips the database. Otherwise
            ' mehsulaxtar is refilled for this idmal, and qaliq is read from its current row.
            If knownQaliq IsNot Nothing AndAlso Not TypeOf knownQaliq Is DBNull Then
                Qaliqmiqdar = Convert.ToString(knownQaliq)
            Else
                ' If the fill returns no row, reading Current throws and the message box shows the
                ' error instead of updating the label.
                MehsulaxtarTableAdapter.FillBy1(Me.Setalis.mehsulaxtar, Idmal)
                Qaliqmiqdar = Convert.ToString(Me.MehsulaxtarBindingSource.Current("qaliq"))
            End If

            Me.LabelControl13.Text = Mehsulad & "   Qalıq Miqdar  " & Qaliqmiqdar
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
