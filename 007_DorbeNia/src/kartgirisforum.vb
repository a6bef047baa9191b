''' <summary>
''' Collects new bonus cards before saving them. Pressing Enter in the barcode box runs yukle, which
''' rejects a barcode already in the main form's card list or among this form's unsaved Kartlar
''' rows, and otherwise adds a row with the spin editor's value and today's date. The save button
''' writes the whole Kartlar table through the table adapter and then reloads the main form's card
''' list.
''' </summary>
Public Class kartgirisforum

    Private Sub kartgirisforum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
        Catch ex As Exception

        End Try
    End Sub
    Sub yukle()
        Try
            ' A blank barcode adds nothing, so pressing Enter on an empty box is harmless.
            If TextEdit1.Text = "" Then
                Exit Sub
            End If

            Dim kartpos As String
            kartpos = TextEdit1.Text
            If Esasform.BonsuXtraUserControl1.KartlarsiyahiBindingSource.Find("kartno", kartpos) > -1 Then
                MessageBox.Show("Bu kart sistemdə mövcuddur", "")
                TextEdit1.Text = ""
                Exit Sub
            End If

            ' This catches a barcode scanned twice before saving, which the main list cannot hold
            ' yet.
            If KartlarBindingSource.Find("kartno", kartpos) > -1 Then
                MessageBox.Show("Bu kart sistemdə mövcuddur", "")
                TextEdit1.Text = ""
                Exit Sub
            End If
            ' AddNew makes the new row Current, so the next assignments fill it, and EndEdit
            ' commits it so the next Find sees it.
            KartlarBindingSource.AddNew()
            KartlarBindingSource.Current("kartno") = TextEdit1.Text
            KartlarBindingSource.Current("faiz") = SpinEdit1.EditValue
            KartlarBindingSource.Current("qeydtari") = Date.Today
            KartlarBindingSource.Current("aktiv") = True

            KartlarBindingSource.EndEdit()
            GridView1.UpdateCurrentRow()
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            KartlarBindingSource.CancelEdit()
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                yukle()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' Commit any pending row first so Update sends it as an insert.
            KartlarBindingSource.EndEdit()
            KartlarTableAdapter.Update(Setbonuskart.Kartlar)
            ' Reloading the main list lets later duplicate checks in yukle see the saved cards.
            Esasform.BonsuXtraUserControl1.kartsiyahiyukle()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
