Imports DevExpress.XtraEditors

Public Class mexaric1
    ''' <summary>
    ''' True while the bound row is a new receipt, so Save goes to saxla; a successful save sets it
    ''' to False, and later Saves go to deyisen for the same row until yeni sets it back to True.
    ''' </summary>
    Public isNewEntry As Boolean = True

    ''' <summary>
    ''' Prepares a blank receipt. The column defaults are set before AddNew because a DataTable
    ''' applies them when the row is created, so the new row arrives prefilled. For example, if
    ''' mexaricno in the current Ayar row is 41, the new row's nomre is 42.
    ''' </summary>
    Sub yeni()
        Try
            KassalarTableAdapter.Fill(Setodemeler.kassalar)
            CarilerTableAdapter.Fill(Setodemeler.cariler)

            OdemetiplerTableAdapter.Fill(Setodemeler.odemetipler)
            AyarTableAdapter.Fill(Setodemeler.Ayar)

            ' tarix1, tarix2 and saat all take the moment yeni runs, not the moment of saving.
            Setodemeler.hereketler.tarix1Column.DefaultValue = Now
            Setodemeler.hereketler.tarix2Column.DefaultValue = Now
            Setodemeler.hereketler.saatColumn.DefaultValue = Now
            Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1010

            Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            ' This relies on AyarTableAdapter.Fill just above, which gives AyarBindingSource a
            ' current row to read.
            Setodemeler.hereketler.nomreColumn.DefaultValue = AyarBindingSource.Current("mexaricno") + 1
            LabelControl1.Text = ""
            ' Yeni stays disabled until saxla or deyisen succeeds and enables it again.
            Button4.Enabled = False
            HereketlerBindingSource.AddNew()
            isNewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' While isNewEntry is False, the comparison with 0 is true, so an already saved receipt is
            ' saved again through deyisen.
            If isNewEntry Then
                saxla()
            ElseIf isNewEntry = 0 Then
                deyisen()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order: cash desk, date, account, zero amount, then negative
    ''' amount. The first failing check shows its message, moves focus to that field and returns
    ''' without writing anything.
    ''' </summary>
    Sub saxla()
        Try
            If Me.IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                Me.IdkassaSpinEdit.Focus()
                Exit Sub
            ElseIf Me.Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Me.Tarix1DateEdit.Focus()
                Exit Sub
            ElseIf Me.IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                Me.IdcariSpinEdit.Focus()
                Exit Sub
            ElseIf Me.MexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                Me.MexaricSpinEdit.Focus()
                Exit Sub
            ElseIf Me.MexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                Me.MexaricSpinEdit.Focus()
                Exit Sub
            Else
                ' gorunenmebleg always receives the same value as the amount field.
                HereketlerBindingSource.Current("gorunenmebleg") = MexaricSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Setodemeler.hereketler)
                ' The counter is written after the receipt, so it moves on only once the receipt
                ' is stored. Continuing the example, mexaricno goes from 41 to 42, which matches
                ' the nomre that yeni gave the row.
                AyarBindingSource.Current("mexaricno") += 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setodemeler.Ayar)
                ' AcceptChanges marks the saved rows unchanged, so a later Update sends only new
                ' edits.
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                yukle()
                LabelControl1.Text = "Uğurlu əməliyyat"
                ' This is reached only after both updates succeed, so a failed save still leaves
                ' the form in insert mode.
                isNewEntry = False
            End If
        Catch ex As Exception
            MsgBox("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same checks as saxla but writes only the receipt row and leaves the counter as it
    ''' is. Exceptions are caught and their message is shown.
    ''' </summary>
    Sub deyisen()
        Try
            If Me.IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                Me.IdkassaSpinEdit.Focus()
                Exit Sub
            ElseIf Me.Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Me.Tarix1DateEdit.Focus()
                Exit Sub
            ElseIf Me.IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                Me.IdcariSpinEdit.Focus()
                Exit Sub
            ElseIf Me.MexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                Me.MexaricSpinEdit.Focus()
                Exit Sub
            ElseIf Me.MexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                Me.MexaricSpinEdit.Focus()
                Exit Sub
            Else
                HereketlerBindingSource.Current("gorunenmebleg") = MexaricSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Setodemeler.hereketler)
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                LabelControl1.Text = "Uğurlu əməliyyat"
                yukle()
                isNewEntry = False
            End If
        Catch ex As Exception
            MsgBox("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the main form's account list and selects the account of the receipt just written. It
    ''' is called after the update so that the reloaded list includes this receipt. Exceptions are
    ''' ignored.
    ''' </summary>
    Sub yukle()
        Try
            Dim satir As String
            satir = HereketlerBindingSource.Current("idcari")
            Esasform.Caricontrol1.yukle()
            Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", satir)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Try
            teyinatkodlar.teyyinat = True
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the next receipt through yeni, which resets isNewEntry so that the next Save inserts.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            yeni()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills every lookup table, including teyyinatlar, which yeni does not refill. A fill error is
    ''' swallowed, and the affected lookup is left empty.
    ''' </summary>
    Private Sub medaxil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            KassalarTableAdapter.Fill(Setodemeler.kassalar)
            CarilerTableAdapter.Fill(Setodemeler.cariler)
            OdemetiplerTableAdapter.Fill(Setodemeler.odemetipler)
            TeyyinatlarTableAdapter.Fill(Setodemeler.teyyinatlar)
            AyarTableAdapter.Fill(Setodemeler.Ayar)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The account lookup is disabled in the designer, so this dialog is the only way the user
    ''' chooses an account here. The form is disposed after it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
