Public Class kassagiris
    ''' <summary>
    ''' True while the bound row is a new, unsaved entry, so Button3 goes to saxla; both save
    ''' routines set it to False afterwards, so later presses go to deyisensaxla and re-save the
    ''' same row.
    ''' </summary>
    Public isNewEntry As Boolean = True
    Private Sub HereketlerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.HereketlerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setodemeler)
    End Sub
    ''' <summary>
    ''' Prepares a blank entry: reloads the lookup tables and the Ayar row, then sets hereketler
    ''' column defaults before AddNew, because the DataTable applies DefaultValue only when the row
    ''' is created. With medaxilno 41 the new row gets nomre 42.
    ''' </summary>
    Sub yeni()
        Try
            KassalarTableAdapter.Fill(Setodemeler.kassalar)
            OdemetiplerTableAdapter.Fill(Setodemeler.odemetipler)
            TeyyinatlarTableAdapter.Fill(Setodemeler.teyyinatlar)
            AyarTableAdapter.Fill(Setodemeler.Ayar)
            Setodemeler.hereketler.tarix1Column.DefaultValue = Date.Today
            Setodemeler.hereketler.tarix2Column.DefaultValue = Date.Today
            Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1011
            Setodemeler.hereketler.saatColumn.DefaultValue = Now()
            Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            Setodemeler.hereketler.nomreColumn.DefaultValue = AyarBindingSource.Current("medaxilno") + 1
            ' Yeni and Qəbz stay disabled until this entry has been saved.
            Button4.Enabled = False
            Button5.Enabled = False
            HereketlerBindingSource.AddNew()
            isNewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Fills the lookup tables so the three LookUpEdits can show names for their ids, and fills
    ''' Ayar so yeni and saxla can read medaxilno; no entry row is added here.
    ''' </summary>
    Private Sub medaxil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            KassalarTableAdapter.Fill(Setodemeler.kassalar)
            OdemetiplerTableAdapter.Fill(Setodemeler.odemetipler)
            TeyyinatlarTableAdapter.Fill(Setodemeler.teyyinatlar)
            AyarTableAdapter.Fill(Setodemeler.Ayar)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The save routines show their own errors; anything else is swallowed here, so the form stays
    ''' open with the row unchanged.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            If isNewEntry = True Then
                saxla()
            ElseIf isNewEntry = False Then
                deyisensaxla()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub saxla()
        Try

            ' Checks run in order and stop at the first failure, which shows a message and focuses
            ' that editor without saving anything.
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix2DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix2DateEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ sıfır ola bilməz", "")
                MedaxilSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MedaxilSpinEdit.Focus()
            Else
                ' gorunenmebleg is copied from the amount editor so both amount columns hold the
                ' same value.
                Me.HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)
                ' The counter is advanced and written after the hereketler row, so a failed row
                ' update leaves it as it was; for example 41 becomes 42, the same value yeni gave
                ' as nomre.
                AyarBindingSource.Current("medaxilno") = AyarBindingSource.Current("medaxilno") + 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setodemeler.Ayar)
                ' Marks all rows unchanged so a later Update does not send this row again.
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                Button5.Enabled = True
                ' Refreshes the receipt list, then switches later saves to the edit path.
                Me.yukle()
                isNewEntry = False
            End If
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same checks as saxla, but it only updates the current row and never advances the Ayar
    ''' counter.
    ''' </summary>
    Sub deyisensaxla()
        Try
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix2DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix2DateEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ sıfır ola bilməz", "")
                MedaxilSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MedaxilSpinEdit.Focus()
            Else

                Me.HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                Button5.Enabled = True
                Me.yukle()
                isNewEntry = False
            End If
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the saved row's id, reloads the receipt list on Esasform, then moves that list's
    ''' selection to the row with the same id.
    ''' </summary>
    Sub yukle()
        Try
            Dim ID As String = HereketlerBindingSource.Current("id")
            Esasform.Qebzlercontrol1.yukle()
            Esasform.Qebzlercontrol1.QebzsiyahiBindingSource.Position = Esasform.Qebzlercontrol1.QebzsiyahiBindingSource.Find("id", ID)
        Catch exc As Exception
        End Try
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Me.Close()
        Catch exc As Exception
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Try
            teyinatkodlar.teyyinat = True
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch exc As Exception
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch exc As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Starts the next entry; the button is enabled only after a successful save.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            yeni()
        Catch exc As Exception
        End Try
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Opens the teyinatkodlar dialog modally and disposes the default instance, so the next click
    ''' creates a fresh form.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch exc As Exception
        End Try

    End Sub
End Class
