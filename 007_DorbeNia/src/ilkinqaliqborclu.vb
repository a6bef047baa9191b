''' <summary>
''' Dialog for one account's opening debt. On load it either shows the account's existing entry or
''' starts a new row, and after a save or delete it refreshes the main account list.
''' </summary>
Public Class ilkinqaliqborclu
    ''' <summary>
    ''' The caller sets the account id as text before showing the form; it is converted with CInt
    ''' for the query and the delete, and passed to Find to reposition the main list.
    ''' </summary>
    Public idcari As String
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub IlkinqaliqBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.IlkinqaliqBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setcariilkinqaliq)
    End Sub

    Private Sub ilkinqaliqborclu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The fill loads this account's entries into the bound table and returns the row
            ' count, so nonzero means an entry exists and Delete is enabled.
            If IlkinqaliqTableAdapter.ilkinborcludur(Setcariilkinqaliq.ilkinqaliq, CInt(idcari)) <> 0 Then
                SimpleButton2.Enabled = True
                Label1.Text = "Cari hesaba öncədən borc daxil edilib"
            Else
                ' Defaults must be set before AddNew so that the new row picks them up; every new
                ' entry gets type 1013.
                Setcariilkinqaliq.ilkinqaliq.tarix1Column.DefaultValue = Date.Today
                Setcariilkinqaliq.ilkinqaliq.idcariColumn.DefaultValue = idcari
                Setcariilkinqaliq.ilkinqaliq.tarix2Column.DefaultValue = Date.Today
                Setcariilkinqaliq.ilkinqaliq.idherekettipColumn.DefaultValue = 1013
                Setcariilkinqaliq.ilkinqaliq.saatColumn.DefaultValue = Now
                Setcariilkinqaliq.ilkinqaliq.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue

                ' The editors bind to this new row; nothing reaches the database until Save.
                IlkinqaliqBindingSource.AddNew()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' EditValue is an Object, so these comparisons are late-bound; zero and negative
            ' amounts stop the save and return focus.
            If SpinEdit1.EditValue = 0 Then MessageBox.Show("Məbləğ sıfır ola bilməz", "") : SpinEdit1.Focus() : Exit Sub
            If SpinEdit1.EditValue < 0 Then MessageBox.Show("Məbləğ sıfırdan əksik ola bilməz", "") : SpinEdit1.Focus() : Exit Sub

            ' No editor binds this column, so it is filled from the amount.
            IlkinqaliqBindingSource.Current("gorunenmebleg") = SpinEdit1.EditValue

            ' EndEdit commits the row to the table first; otherwise Update would not send it.
            IlkinqaliqBindingSource.EndEdit()
            IlkinqaliqTableAdapter.Update(Setcariilkinqaliq.ilkinqaliq)

            ' Reloading the list loses its position, so it is moved back to this account.
            Esasform.Caricontrol1.yukle()
            Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", idcari)
            SimpleButton2.Enabled = True


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Dim id As String
            ' With no current id there is nothing to delete.
            id = IlkinqaliqBindingSource.Current("id") : If id = Nothing Then Exit Sub
            If MessageBox.Show("Silmək İstədiyinizdən Əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' Deletes straight in the database by id, bypassing the DataTable.
                IlkinqaliqTableAdapter.DeleteQuery(CInt(id))
                Esasform.Caricontrol1.yukle()
                Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", idcari)
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
