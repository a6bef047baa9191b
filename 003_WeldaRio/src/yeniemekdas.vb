Imports DevExpress.XtraEditors
Public Class yeniemekdas
    Private Sub EmekdasliqBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.EmekdasliqBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setperakende)

    End Sub

    Private Sub yeniemekdas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Only the name is required; a name of only spaces is not "" and so passes this check.
            If AdsoyadTextEdit.Text = "" Then
                MessageBox.Show("Ad soyad qeyd olunmuyub", "")
                Exit Sub
            End If

            ' EndEdit commits the values typed into the bound editors to the current Emekdasliq
            ' row, so that Update sends them to the database.
            EmekdasliqBindingSource.EndEdit()
            Me.EmekdasliqTableAdapter.Update(Me.Setperakende.Emekdasliq)
            ' The emekdaslar form's list is refilled from the database so that it shows the new
            ' row.
            emekdaslar.EmekdasliqTableAdapter.Fill(emekdaslar.Setperakende.Emekdasliq)
            Dim tapid As String
            ' The id of the row just saved is looked up in the refilled list, and the list's
            ' current position is moved onto it.
            tapid = EmekdasliqBindingSource.Current("id")
            emekdaslar.EmekdasliqBindingSource.Position = emekdaslar.EmekdasliqBindingSource.Find("id", tapid)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub
End Class
