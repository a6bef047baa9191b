Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class yeniteyinat
    Private Sub TeyyinatlarBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TeyyinatlarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setodemeler)

    End Sub
    Private Sub yeniteyinat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            saxla()


        Catch ex As Exception

        End Try
    End Sub
    Sub saxla()
        Try
            ' A name of only spaces is not blank here, so it passes and gets saved.
            If TeyinatadTextEdit.Text = "" Then
                MessageBox.Show("Təyyinat adı qeyd olunmuyub", "")
            Else

                ' EndEdit commits the bound editors' values into the current row; without it
                ' Update would skip the pending edit and nothing would be written.
                TeyyinatlarBindingSource.EndEdit()
                TeyyinatlarTableAdapter.Update(Setodemeler.teyyinatlar)
                ' The form's default instance reloads its own purpose table, then moves to the row
                ' whose id matches the one just saved.
                teyinatkodlar.TeyyinatlarTableAdapter.Fill(teyinatkodlar.Setodemeler.teyyinatlar)
                teyinatkodlar.TeyyinatlarBindingSource.Position = teyinatkodlar.TeyyinatlarBindingSource.Find("id", TeyyinatlarBindingSource.Current("id"))
                ' These four forms each hold their own copy of the table, so each must refill to
                ' list the new purpose.
                medaxil.TeyyinatlarTableAdapter.Fill(medaxil.Setodemeler.teyyinatlar)
                mexaric1.TeyyinatlarTableAdapter.Fill(mexaric1.Setodemeler.teyyinatlar)
                kassacixis.TeyyinatlarTableAdapter.Fill(kassacixis.Setodemeler.teyyinatlar)
                kassagiris.TeyyinatlarTableAdapter.Fill(kassagiris.Setodemeler.teyyinatlar)
                ' Reached only after the save and every refresh succeed.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")
        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
End Class
