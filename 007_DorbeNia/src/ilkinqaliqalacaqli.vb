Public Class ilkinqaliqalacaqli

    ''' <summary>
    ''' Account id. It must be set before the form is shown, because Load uses it to query for an
    ''' existing entry and as the new row's default.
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

            ' The fill returns the number of rows loaded. Non-zero means an entry already exists
            ' and is shown for editing, with delete enabled.
            If IlkinqaliqTableAdapter.ilkinalacaqli(Setcariilkinqaliq.ilkinqaliq, idcari) <> 0 Then
                SimpleButton2.Enabled = True
                Label1.Text = "Cari hesaba öncədən alacaqlı məbləği təyyin edilib"
            Else
                ' Column defaults are set before AddNew because the DataTable copies them into the
                ' row it creates.
                Setcariilkinqaliq.ilkinqaliq.tarix1Column.DefaultValue = Date.Today
                Setcariilkinqaliq.ilkinqaliq.idcariColumn.DefaultValue = idcari

                Setcariilkinqaliq.ilkinqaliq.idherekettipColumn.DefaultValue = 1014

                Setcariilkinqaliq.ilkinqaliq.tarix2Column.DefaultValue = Date.Today
                Setcariilkinqaliq.ilkinqaliq.saatColumn.DefaultValue = Now

                Setcariilkinqaliq.ilkinqaliq.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue

                IlkinqaliqBindingSource.AddNew()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Zero and negative amounts are rejected and focus returns to the amount field, with
            ' nothing written.
            If SpinEdit1.EditValue = 0 Then
                MessageBox.Show("Məbləğ sıfır ola bilməz", "")
                SpinEdit1.Focus()
            ElseIf SpinEdit1.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan əksik ola bilməz", "")
                SpinEdit1.Focus()
            Else
                ' The checked amount is copied into gorunenmebleg before EndEdit so both columns
                ' are committed in the same row.
                IlkinqaliqBindingSource.Current("gorunenmebleg") = SpinEdit1.EditValue
                IlkinqaliqBindingSource.EndEdit()
                ' Update inserts or updates by row state, so saving again after a first save
                ' updates the same row.
                IlkinqaliqTableAdapter.Update(Setcariilkinqaliq.ilkinqaliq)

                ' Reloading the main list resets its position, so the next line moves it back to
                ' this account.
                Esasform.Caricontrol1.yukle()
                Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", idcari)
                SimpleButton2.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Dim idilkinqaliq As String = IlkinqaliqBindingSource.Current("id")
            If idilkinqaliq = Nothing Then
            Else
                If MessageBox.Show("Silmək İstədiyinizdən Əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' Deletes by id directly in the database rather than through the DataSet, then
                    ' the form closes.
                    IlkinqaliqTableAdapter.DeleteQuery(idilkinqaliq)
                    Esasform.Caricontrol1.yukle()
                    Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", idcari)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
