Public Class bonsuduzelis
    Private Sub KartlarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub bonsuduzelis_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Only an empty barcode blocks the save, so a barcode of spaces still passes.
            If KartnoTextEdit.Text = "" Then
                MessageBox.Show("Kart barkodu qeyd olunmuyub")
                Exit Sub
            End If
            ' Validate and EndEdit must run first to push the editors' values into the current
            ' Kartlar row, or UpdateAll would not write the last edit.
            Me.Validate()
            KartlarBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.Setbonuskart)
            ' The main list is reloaded first, and then its position is moved to the row whose id
            ' matches the saved card.
            My.Forms.Esasform.BonsuXtraUserControl1.kartsiyahiyukle()
            Dim kartid As String = KartlarBindingSource.Current!id
            My.Forms.Esasform.BonsuXtraUserControl1.KartlarsiyahiBindingSource.Position = My.Forms.Esasform.BonsuXtraUserControl1.KartlarsiyahiBindingSource.Find("id", kartid)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
