''' <summary>
''' Records one cash payment per entry, in two phases tracked by the isNewEntry flag. yeni reloads the lookup
''' tables and Ayar, sets column defaults on hereketler (including the next expense number) and adds
''' a blank row through HereketlerBindingSource. The first save (saxla) validates the fields,
''' writes the movement row, then advances Ayar's mexaricno counter and writes Ayar, and switches
''' isNewEntry to False. Later saves of the same row go through deyisensaxla, which writes the row without
''' touching the counter. Both saves end in yukle, which refreshes and positions the receipts list
''' on the saved row; a row must have been added by yeni before any save.
''' </summary>
Public Class kassacixis
    ''' <summary>
    ''' True until the current row is first saved, so Save takes the counter-advancing path; False
    ''' afterwards, so Save only updates the row.
    ''' </summary>
    Public isNewEntry As Boolean = True
    Private Sub HereketlerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.HereketlerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setodemeler)

    End Sub
    Public Sub yeni()
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.TeyyinatlarTableAdapter.Fill(Me.Setodemeler.teyyinatlar)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)

            ' DataTable defaults apply when AddNew creates the row, so they must be set before the
            ' AddNew call below.
            Setodemeler.hereketler.tarix1Column.DefaultValue = Date.Today
            Setodemeler.hereketler.tarix2Column.DefaultValue = Date.Today
            Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1012
            Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Setodemeler.hereketler.saatColumn.DefaultValue = Now
            Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            ' Shows the number the row will get, e.g. mexaricno 41 gives 42; the stored counter is
            ' advanced only in saxla. If Ayar has no rows, Current is Nothing, the exception is
            ' swallowed and no row is added.
            Setodemeler.hereketler.nomreColumn.DefaultValue = AyarBindingSource.Current.Item("mexaricno") + 1
            ' New and Receipt stay disabled until this row has been saved.
            Button4.Enabled = False
            Button5.Enabled = False
            HereketlerBindingSource.AddNew()
            isNewEntry = True


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only fills lookups and Ayar; no row exists until yeni runs.
    ''' </summary>
    Private Sub medaxil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)

            Me.TeyyinatlarTableAdapter.Fill(Me.Setodemeler.teyyinatlar)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Chooses first save versus re-save of the same row.
            If isNewEntry = True Then
                saxla()
            ElseIf isNewEntry = False Then
                deyisensaxla()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order; the first failing one shows a message, focuses its editor and writes
    ''' nothing.
    ''' </summary>
    Public Sub saxla()
        Try
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix2DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix2DateEdit.Focus()
            ElseIf mexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ sıfır ola bilməz", "")
                mexaricSpinEdit.Focus()
            ElseIf mexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                mexaricSpinEdit.Focus()
            ElseIf IdteyinatSpinEdit.EditValue = 0 Then
                MessageBox.Show("Ödəişin təyyinatı qeyd olunmuyub", "")
                IdteyinatSpinEdit.Focus()

            Else
                ' gorunenmebleg mirrors the entered amount on every save.
                HereketlerBindingSource.Current.Item("gorunenmebleg") = mexaricSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Setodemeler.hereketler)

                ' The row is stored before the counter, so a saved row with nomre 42 leaves
                ' mexaricno at 42 and the next yeni proposes 43.
                AyarBindingSource.Current.Item("mexaricno") += 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setodemeler.Ayar)
                ' Marks rows unchanged, so a later deyisensaxla on the same row is sent as an
                ' update rather than a second insert.
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                Button5.Enabled = True
                ' Must run while the saved row is still current, since yukle reads its id.
                yukle()
                isNewEntry = False
            End If
        Catch ex As Exception
            ' Errors are shown to the user.
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Same checks as saxla except the category, and the counter is not advanced.
    ''' </summary>
    Public Sub deyisensaxla()
        Try
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix2DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix2DateEdit.Focus()
            ElseIf mexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ sıfır ola bilməz", "")
                mexaricSpinEdit.Focus()
            ElseIf mexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                mexaricSpinEdit.Focus()
            Else


                HereketlerBindingSource.Current.Item("gorunenmebleg") = mexaricSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Setodemeler.hereketler)
                Setodemeler.AcceptChanges()
                Button4.Enabled = True
                Button5.Enabled = True
                yukle()
                isNewEntry = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the receipts list, then moves it to the entry with the saved row's id; Find returns
    ''' -1 when no entry matches.
    ''' </summary>
    Public Sub yukle()
        Try
            Dim id As String
            id = HereketlerBindingSource.Current.item("id")
            Esasform.Qebzlercontrol1.yukle()
            Esasform.Qebzlercontrol1.QebzsiyahiBindingSource.Position = Esasform.Qebzlercontrol1.QebzsiyahiBindingSource.Find("id", id)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            teyinatkodlar.teyyinat = True

            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts a fresh entry and resets isNewEntry to first-save mode.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            yeni()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the category dialog modally and disposes it after it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
