Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
''' <summary>
''' Code-behind for the receipt form: yeni reloads the lookup tables, sets column defaults and adds
''' a blank movement row that the bound editors show. Button3 sends the first save of that row to
''' saxla, which also advances the receipt counter kept in Ayar, and later saves of the same row to
''' deyisen, which only rewrites it. The flag isNewEntry shared by these methods decides which path runs.
''' After either save, yukle reloads the account list on Esasform and moves it to the saved account.
''' </summary>
Public Class medaxil
    ''' <summary>
    ''' True while the current row has never been stored; saxla and deyisen set it False after a
    ''' successful save, and yeni sets it True again.
    ''' </summary>
    Public isNewEntry As Boolean = True
    Public Sub yeni()
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)

            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)

            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)

            ' Now is read when yeni runs, so a new row carries the time the entry was started
            ' rather than the time it was saved.
            Me.Setodemeler.hereketler.tarix1Column.DefaultValue = Now
            Me.Setodemeler.hereketler.tarix2Column.DefaultValue = Now
            Me.Setodemeler.hereketler.saatColumn.DefaultValue = Now

            ' Every row added here gets idherekettip 1009 and starts with payment type id 1 and
            ' cash desk id 1 selected.
            Me.Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1009
            Me.Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Me.Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Me.Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            ' Shows the number the row would get without changing Ayar; for example, a stored
            ' medaxilno of 41 gives the new row 42.
            Me.Setodemeler.hereketler.nomreColumn.DefaultValue = AyarBindingSource.Current("medaxilno") + 1
            LabelControl1.Text = ""
            Me.Button4.Enabled = False
            ' AddNew runs after the defaults are set so that the new row picks them up.
            Me.HereketlerBindingSource.AddNew()
            isNewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            If isNewEntry = True Then
                saxla()
            ElseIf isNewEntry = False Then

                deyisen()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Source)
        End Try
    End Sub
    Public Sub saxla()
        Try
            ' The checks run in this order; the first one that fails shows its message, focuses
            ' that editor and stores nothing.
            If Me.IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                Me.IdkassaSpinEdit.Focus()
            ElseIf Me.Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Me.Tarix1DateEdit.Focus()
            ElseIf Me.IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                Me.IdcariSpinEdit.Focus()
            ElseIf Me.MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                Me.MedaxilSpinEdit.Focus()
            ElseIf Me.MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                Me.MedaxilSpinEdit.Focus()
            Else
                ' gorunenmebleg always gets the same value as the entered amount.
                HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)
                ' The movement row is written before Ayar, so the counter advances only after the
                ' row has been stored.
                AyarBindingSource.Current("medaxilno") = AyarBindingSource.Current("medaxilno") + 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Me.Setodemeler.Ayar)
                ' Marks every row unchanged so that a later Update does not send the same changes
                ' again.
                Setodemeler.AcceptChanges()
                Me.Button4.Enabled = True
                yukle()
                Me.LabelControl1.Text = "Uğurlu əməliyyat"
                isNewEntry = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same checks as saxla but leaves the receipt counter alone, because the row already
    ''' has its number.
    ''' </summary>
    Public Sub deyisen()
        Try
            If Me.IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                Me.IdkassaSpinEdit.Focus()

            ElseIf Me.Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Me.Tarix1DateEdit.Focus()
            ElseIf Me.IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                Me.IdcariSpinEdit.Focus()
            ElseIf Me.MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                Me.MedaxilSpinEdit.Focus()
            ElseIf Me.MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                Me.MedaxilSpinEdit.Focus()
            Else
                HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                HereketlerBindingSource.EndEdit()
                HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)
                Setodemeler.AcceptChanges()
                Me.Button4.Enabled = True
                Me.LabelControl1.Text = "Uğurlu əməliyyat"
                yukle()
                isNewEntry = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub yukle()
        Try
            Dim id As String
            ' Reads the account id before the reload, because the reload could change which row is
            ' current.
            id = HereketlerBindingSource.Current("idcari")
            Esasform.Caricontrol1.yukle()
            Esasform.Caricontrol1.CarisiyahiBindingSource.Position = Esasform.Caricontrol1.CarisiyahiBindingSource.Find("id", id)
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
    ''' Starts the next receipt; the button is enabled only after a save.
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
    ''' Loads teyyinatlar here only, since yeni does not refill it; no row is added until yeni runs.
    ''' </summary>
    Private Sub medaxil_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)

            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)

            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.TeyyinatlarTableAdapter.Fill(Me.Setodemeler.teyyinatlar)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The default form instance is disposed after the dialog closes, so the next click opens a
    ''' freshly created one.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike Button1_Click, this path leaves teyinatkodlar.teyyinat unchanged before the dialog
    ''' opens.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            teyinatkodlar.ShowDialog()
            teyinatkodlar.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
