Imports System.Data.SqlClient
Imports DbProcesses.GetData
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports FastReport
Imports FastReport.Utils
Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Quantity, price, discount percent and product id can each change which campaigns apply, so
    ''' they schedule a campaign refresh before the totals are synced. The edv column only feeds the
    ''' totals, so it resyncs without touching campaigns. Other columns trigger nothing here.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            If e.Column Is colmiqdar OrElse e.Column Is colqiymet OrElse e.Column Is colendirimfaiz OrElse e.Column Is colidmal Then
                ScheduleSatisKampaniyaRefresh()
                SyncSaleTotals(False)
            ElseIf e.Column Is coledv Then
                SyncSaleTotals(False)
            End If
        Catch
            ' The exception is swallowed and only logged, so a failing cell edit never interrupts
            ' the cashier with a dialog.
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(GridView1_CellValueChanged))
        End Try
    End Sub

    ''' <summary>
    ''' Fires once a row's edits are committed, so totals are synced again from the posted values.
    ''' No campaign refresh is needed here because the cell edits that led to the commit already
    ''' scheduled one.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            SyncSaleTotals(False)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(GridView1_RowUpdated))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every row added or removed, so campaigns are rescheduled whenever the line count
    ''' moves. For example, deleting the last line gives RowCount 0 and resets the sale.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As System.EventArgs) Handles GridView1.RowCountChanged
        Try
            ScheduleSatisKampaniyaRefresh()
            ' For an emptied sale, the discount percent goes back to 0, miqdaryoxla runs, and the
            ' entry box and both labels are cleared before focus returns to the entry box.
            If GridView1.RowCount = 0 Then
                EndirimfaizSpinEdit.EditValue = 0
                miqdaryoxla()
                TextEdit1.Text = ""
                TextEdit1.Focus()
                LabelControl3.Text = ""
                LabelControl11.Text = ""
            End If
            ' Runs whether or not the sale was emptied, so the totals are recomputed after the
            ' reset above as well. Invalidate then forces the grid to repaint.
            SyncSaleTotals(False)
            GridControl1.Invalidate()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(GridView1_RowCountChanged))
        End Try
    End Sub
    ''' <summary>
    ''' While the payment flow is active, the handler returns before touching the buttons, so
    ''' payment steps that change the type cannot toggle them.
    ''' </summary>
    Private Sub IdtipSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IdtipSpinEdit.EditValueChanged
        If PaymentFlowActive Then Exit Sub
        Try
            ' Type 5 hides LabelControl1, sets the invoice id to 0 and enables every function
            ' button. Any other type, such as 3, shows the label and disables all seven buttons
            ' together.
            If Me.IdtipSpinEdit.EditValue = 5 Then
                Me.LabelControl1.Visible = False
                Me.IdqaimeSpinEdit.EditValue = 0
                mehsulbutton.Enabled = True
                gozlebutton.Enabled = True
                sebetbutton.Enabled = True
                qaytarbutton.Enabled = True
                qiymetgorbutton.Enabled = True
                celdmenubutton.Enabled = True
                bonusbuton.Enabled = True
            Else
                Me.LabelControl1.Visible = True
                gozlebutton.Enabled = False
                mehsulbutton.Enabled = False
                sebetbutton.Enabled = False
                qaytarbutton.Enabled = False
                qiymetgorbutton.Enabled = False
                celdmenubutton.Enabled = False
                bonusbuton.Enabled = False
            End If

        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(IdtipSpinEdit_EditValueChanged))
        End Try
    End Sub
    ''' <summary>
    ''' Copies the current invoice's header onto every sale row: its id, number, dates, time,
    ''' customer and user. The type comes from IdtipSpinEdit and the warehouse from the terminal
    ''' settings row. Callers need a current invoice in QaimelerBindingSource before calling this.
    ''' </summary>
    Public Sub sonid()
        Dim handlesLocked As Boolean
        Try
            ' Current is returned as an untyped row and indexed by column name through late
            ' binding. With no sale rows, the loop never reads it.
            Dim qaimedeyer = Me.QaimelerBindingSource.Current
            Dim ilkdeyerayar = Me.TerminalayarBindingSource.Current
            ' The type is stored in idqaimetipi as the string form of the spin value. A missing
            ' value fails here, before the grid is locked.
            Dim qaimetip = Me.IdtipSpinEdit.EditValue.ToString

            ' BeginUpdate suspends repainting while many cells are set. handlesLocked is set only
            ' after BeginUpdate succeeds, so the Finally block calls EndUpdate only when there is
            ' an update to close, keeping the two balanced.
            GridView1.BeginUpdate()
            handlesLocked = True

            For Each handle As Integer In SaleRowHandles()
                GridView1.SetRowCellValue(handle, "idqaime", qaimedeyer("id"))
                GridView1.SetRowCellValue(handle, "idqaimetipi", qaimetip)
                GridView1.SetRowCellValue(handle, "nomre", qaimedeyer("nomre"))
                GridView1.SetRowCellValue(handle, "tarix1", qaimedeyer("tarix1"))
                GridView1.SetRowCellValue(handle, "tarix2", qaimedeyer("tarix2"))
                GridView1.SetRowCellValue(handle, "saat", qaimedeyer("saat"))
                GridView1.SetRowCellValue(handle, "idcari", qaimedeyer("idcari"))
                ' The warehouse comes from the terminal settings, not from the invoice, so every
                ' line is booked to this terminal's warehouse.
                GridView1.SetRowCellValue(handle, "idambar", ilkdeyerayar("idambar"))
                GridView1.SetRowCellValue(handle, "idistifadeci", qaimedeyer("idistifadeci"))
            Next

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(sonid))
            ' Unlike most handlers here, a failure is also shown to the user, because rows may
            ' have been only partly stamped.
            MessageBox.Show(ex.Message, "  mehsul hereket")
        Finally
            If handlesLocked Then
                Try
                    GridView1.EndUpdate()
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(sonid))
                End Try
            End If
        End Try
    End Sub
    Private Sub perakendesatis_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' When the shutdown coordinator says to bypass, the close goes ahead without the
            ' empty-sale check.
            If ApplicationShutdownCoordinator.ShouldBypassCloseGuard(e) Then
                Exit Sub
            End If

            If GridView1.RowCount = 0 Then
                Exit Sub
            Else
                ' The close is cancelled while any line remains, and the message tells the cashier
                ' the sale screen must be empty before leaving.
                CustomMessageError.Show("Satış ekranında məhsullar var çıxmaq üçün satış boş olmalıdır")
                e.Cancel = True
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(perakendesatis_FormClosing))
            MsgBox(ex.StackTrace & "    XƏTA 3007")
        End Try
    End Sub
    ''' <summary>
    ''' TextEdit1 is the entry box that most handlers clear and refocus, so the next keystrokes land
    ''' there.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)

        Try

            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton7_Click))
            MsgBox(ex.StackTrace & "    XƏTA 3008")
        End Try
    End Sub
    Private Sub TextEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' The default form instance is disposed after the modal dialog returns. The next
            ' reference to perakendecari then creates a fresh form, so no state carries over
            ' between openings.
            perakendecari.ShowDialog()
            perakendecari.Dispose()


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(TextEdit2_ButtonClick))
            MsgBox(ex.StackTrace & "    XƏTA 3009")
        End Try

    End Sub
    Private Sub ButtonEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' Uses the same show-then-dispose pattern as the customer dialog, so each opening
            ' starts from a new form.
            emekdaslar.ShowDialog()
            emekdaslar.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(ButtonEdit2_ButtonClick))
            MsgBox(ex.StackTrace & "    XƏTA 3010")
        End Try

    End Sub
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' Uses the same show-then-dispose pattern, giving each opening of the menu a fresh
            ' instance.
            celdmenu.ShowDialog()
            celdmenu.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton13_Click))

        End Try
    End Sub
    Private Sub perakendesatis_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The active filter and find text are cleared before the layout is saved, so the
            ' stored layout does not carry a leftover filter or search into the next session.
            Me.GridView1.ActiveFilter.Clear()
            Me.GridView1.FindFilterText = ""
            Me.GridView1.ClearDocument()
            Me.GridControl1.MainView.SaveLayoutToXml(celdsatis)
            ' After the sale screen closes, giris is shown again.
            giris.Show()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(perakendesatis_FormClosed))
            MsgBox(ex.StackTrace & "    XƏTA 3011")
        End Try

    End Sub
    Private Sub ƏlavəEtToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ' The flag is set before ShowDialog, so it is already in place while the dialog runs.
            perakendemehsul.forSale = False
            perakendemehsul.ShowDialog()
            perakendemehsul.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(ƏlavəEtToolStripMenuItem_Click))
            MsgBox(ex.StackTrace & "    XƏTA 3012")
        End Try


    End Sub
    ''' <summary>
    ''' qaliqcontrol runs only when the sale has lines and no cell editor is open. The periodic
    ''' check therefore never interrupts an edit in progress or reads a value that has not been
    ''' posted yet.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            If GridView1.IsEditing OrElse GridView1.ActiveEditor IsNot Nothing Then
                Exit Sub
            End If

            qaliqcontrol()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(Timer1_Tick))


        End Try
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton22_Click))
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the form is visible, when focus can actually move to the entry box. The shortcut
    ''' caption is refreshed first.
    ''' </summary>
    Private Sub perakendesatis_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            UpdateSaleShortcutCaption()
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(perakendesatis_Shown))
        End Try
    End Sub

    ''' <summary>
    ''' Moves a positive number typed in the entry box into SpinEdit2 and clears the box. For
    ''' example, "3" becomes SpinEdit2 = 3. Empty text or "0" leaves both unchanged, and "-2" stays
    ''' in the box.
    ''' </summary>
    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs)
        Try
            If TextEdit1.Text = "" Then
                Exit Sub
            End If

            ' Comparing the text with a number converts it to Double, so non-numeric input such as
            ' "abc" throws here and is only logged.
            If TextEdit1.Text = 0 Then
                Exit Sub
            End If

            If TextEdit1.Text > 0 Then
                SpinEdit2.Text = TextEdit1.Text
                TextEdit1.Text = ""
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton26_Click))
        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' RefreshData reloads the displayed values, and UpdateCurrentRow posts any pending
            ' edit of the focused row to the data source.
            GridView1.RefreshData()
            GridView1.UpdateCurrentRow()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(GridControl1_Click))
        End Try

    End Sub
    Private Sub PanelControl2_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(PanelControl2_Click))
        End Try
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            perakendecari.ShowDialog()
            perakendecari.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton6_Click))
        End Try
    End Sub
    Private Sub IdcariSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IdcariSpinEdit.EditValueChanged
        Try
            ' Customer id 1 gets the fixed retail-customer caption. Any other id leaves the label
            ' text as it was.
            If Me.IdcariSpinEdit.EditValue = 1 Then
                Me.Label6.Text = "Pərakəndə Müştəri"
            Else
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(IdcariSpinEdit_EditValueChanged))
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs)
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(GridControl2_DoubleClick))

        End Try
    End Sub
    Private Sub SimpleButton13_Click_1(sender As Object, e As EventArgs)
        Try
            ' Setting the key to 0 runs idkatSpinEdit_EditValueChanged, which hides the bonus
            ' panel and resets the card number and percent.
            idkatSpinEdit.EditValue = 0

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(SimpleButton13_Click_1))

        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            GridView1.RefreshData()
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(GridControl1_DoubleClick))
        End Try
    End Sub

    Private Sub idkatSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles idkatSpinEdit.EditValueChanged
        Try
            ' Convert.ToInt32 rounds a fractional value to the nearest whole number, with halves
            ' going to the even one. For example, 2.5 gives 2 and 3.5 gives 4.
            Dim myval As Integer = Convert.ToInt32(Val(idkatSpinEdit.EditValue))
            ' Panel visibility is set before the payment-flow check, so it still follows the key
            ' while the lookup is skipped.
            If myval = 0 Then
                Panel2.Visible = False
                bonusbarkodtxt.Text = "0"
                bonusfaiztxt.EditValue = 0
            Else
                Panel2.Visible = True
            End If

            ' PaymentFlowActive = true olanda bonus kart sorğusunu keç
            If PaymentFlowActive Then Exit Sub

            If myval = 0 Then
                ' A zero key still runs FillBy2 with 0. With the adapter's default
                ' ClearBeforeFill, this means the previous card's rows do not linger in the table.
                Me.KartbonusqaliqTableAdapter.FillBy2(Me.Setbonuskartlar.Kartbonusqaliq, 0)
            Else
                Me.KartbonusqaliqTableAdapter.FillBy2(Me.Setbonuskartlar.Kartbonusqaliq, myval)
                ' When a card row is found, its kartno and faiz are shown and the panel stays
                ' visible. When none is found, the fields fall back to "0" and 0 and the panel
                ' hides, the same as a zero key.
                If Me.KartbonusqaliqBindingSource.Current IsNot Nothing Then
                    bonusbarkodtxt.Text = Me.KartbonusqaliqBindingSource.Current("kartno").ToString()
                    bonusfaiztxt.EditValue = Me.KartbonusqaliqBindingSource.Current("faiz")
                    Panel2.Visible = True
                Else
                    bonusbarkodtxt.Text = "0"
                    bonusfaiztxt.EditValue = 0
                    Panel2.Visible = False
                End If

            End If

        Catch
            ' Any failure, such as a query error, leaves the screen in the same state as having no
            ' card: the panel is hidden and the card number and percent are reset.
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(idkatSpinEdit_EditValueChanged))
            Panel2.Visible = False
            bonusbarkodtxt.Text = "0"
            bonusfaiztxt.EditValue = 0
        End Try

    End Sub
    Public Sub silinmesaxla()
        Try

            ' silinmemiqdar runs first, then EndEdit commits the binding source's pending edit.
            ' EndEdit must come before Update, or the row still being edited would not be written.
            silinmemiqdar()
            PerakendemalhereketBindingSource.EndEdit()
            ' Update sends the table's inserted, changed and deleted rows to the database. If it
            ' fails, the error is only logged, and the rows not yet written keep their pending
            ' state in the dataset.
            Me.PerakendemalhereketTableAdapter.Update(Me.Setperakende.Perakendemalhereket)

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(silinmesaxla))

        End Try


    End Sub
    Public Sub silinmeteksaxla()
        Try

            silinmetek()
            ' Unlike silinmesaxla, this only commits the edit into the dataset and does not call
            ' Update, so the change reaches the database only when something later saves the
            ' table.
            PerakendemalhereketBindingSource.EndEdit()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", NameOf(silinmeteksaxla))

        End Try


    End Sub
End Class
