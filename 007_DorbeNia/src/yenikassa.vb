Imports DevExpress.LookAndFeel

Public Class yenikassa
    Private Sub KassalarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.KassalarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setkassa)

    End Sub

    Private Sub yenikassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If KassaadTextEdit.Text = "" Then
                MessageBox.Show("Kassa ad qeyd olunmuyub", "")
            Else
                ' Commits the edit held by the bound text boxes into the current kassalar row, so
                ' the Update call below sees the entered values.
                KassalarBindingSource.EndEdit()
                ' Update writes only the kassalar rows whose state is added, modified or deleted.
                KassalarTableAdapter.Update(Setkassa.kassalar)
                yukle()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "")

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the register list in the kassasiyahi form, then moves that list to the row whose id
    ''' matches this dialog's current row.
    ''' </summary>
    Public Sub yukle()
        Try


            ' The list is reloaded before the search so the lookup below runs against the
            ' refreshed data.
            kassasiyahi.KassalarTableAdapter.Fill(kassasiyahi.Setkassa.kassalar)
            ' The id is taken from this dialog's current row, the one just saved.
            Dim bookmarkList As String = CStr(KassalarBindingSource.Current("id"))
            kassasiyahi.KassalarBindingSource.Position = kassasiyahi.KassalarBindingSource.Find("id", bookmarkList)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")

        End Try
    End Sub
End Class
