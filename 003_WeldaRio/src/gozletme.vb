Public Class gozletme
    Private Sub gozletme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Loads every parked-sale header row into the dataset; a load failure is swallowed and
            ' the form still opens.
            Me.PegozlemebasliqTableAdapter.Fill(Me.Setperakende.Pegozlemebasliq)
        Catch ex As Exception

        End Try

    End Sub
    Sub saxla()
        Try

            ' Defaults are set before AddNew so the new header row takes the date, time, customer
            ' id, note and customer name from them; they stay on the columns for any later AddNew.
            Me.Setperakende.Pegozlemebasliq.tarixColumn.DefaultValue = DateTime.Today
            Me.Setperakende.Pegozlemebasliq.saatColumn.DefaultValue = Now()
            Me.Setperakende.Pegozlemebasliq.idcariColumn.DefaultValue = perakendesatis.IdcariSpinEdit.EditValue
            Me.Setperakende.Pegozlemebasliq.qeydColumn.DefaultValue = Me.QeydTextBox.Text
            Me.Setperakende.Pegozlemebasliq.musteriadColumn.DefaultValue = perakendesatis.Label6.Text
            Me.PegozlemebasliqBindingSource.AddNew()


            Me.PegozlemebasliqBindingSource.EndEdit()
            ' The header must be inserted here, before sonidiniyaz reads its id from the current
            ' row.
            Me.PegozlemebasliqTableAdapter.Update(Me.Setperakende.Pegozlemebasliq)

            sonidiniyaz()
            Me.PerakendegozleyenmallarBindingSource.EndEdit()
            ' Item lines are saved only after each carries the header id.
            PerakendegozleyenmallarTableAdapter.Update(Me.Setperakende.Perakendegozleyenmallar)
            ' The main sale screen is cleared only after both saves succeed; any exception jumps
            ' to the catch and leaves the sale in place.
            perakendesatis.Setperakende.Perakendemalhereket.Clear()
            perakendesatis.Setsatisqaime.Qaimeler.Clear()


            perakendesatis.yeni()
            perakendesatis.Timer2.Start()
            Me.Close()
        Catch ex As Exception
            MsgBox("xeta saxla")
        End Try

    End Sub
    Public Sub sonidiniyaz()
        Try
            ' Every item row in the grid gets the same header id; an empty grid leaves the loop
            ' without running.
            For a = 0 To Me.GridView1.DataRowCount - 1
                Me.GridView1.SetRowCellValue(a, "idbasliq", Me.PegozlemebasliqBindingSource.Current("id"))
            Next

        Catch
            MsgBox("xeta12")
            Throw
        End Try

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' saxla catches its own errors, so this outer catch sees nothing from it.
            saxla()
        Catch
        End Try


    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch

        End Try
    End Sub

    Private Sub gozletme_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' KeyPreview lets the form get these keys before the focused control.
            If e.KeyCode = 120 Then 'F9 

                saxla()
            ElseIf e.KeyCode = 27 Then 'Esc
                Me.Close()
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Runs after both parking and cancelling, returning the main screen to scanning with the park
    ''' button enabled.
    ''' </summary>
    Private Sub gozletme_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            perakendesatis.TextEdit1.Text = ""
            perakendesatis.TextEdit1.Focus()
            perakendesatis.gozlebutton.Enabled = True
            perakendesatis.Timer2.Start()
        Catch

        End Try
    End Sub

    Private Sub gozletme_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
    End Sub
End Class
