Imports System.Convert
''' <summary>
''' Each entry is a new or existing row of hereketler, edited through controls bound to
''' HereketlerBindingSource. yeni prepares a new row. The Save and Save-and-receipt buttons both go
''' through SaveCurrent, which picks saxla or deyisen according to the flag isNewEntry.
''' </summary>
Public Class medaxil
    ''' <summary>
    ''' True while the current row has not been saved yet. A successful saxla or deyisen sets it to
    ''' False, and yeni sets it back to True.
    ''' </summary>
    Public isNewEntry As Boolean = True
    ''' <summary>
    ''' The column defaults must be set before AddNew, because the new row takes its initial values
    ''' from them. Any exception is shown in a message box, and then no row is added.
    ''' </summary>
    Public Sub yeni()
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)
            Setodemeler.hereketler.tarix1Column.DefaultValue = Date.Today
            Setodemeler.hereketler.tarix2Column.DefaultValue = Date.Today
            ' The time is captured when yeni runs, not when the row is saved.
            Setodemeler.hereketler.saatColumn.DefaultValue = Now()
            Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1009 'medaxil -kassa
            Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.istifadeciid
            ' This only proposes the next number, for example a stored medaxilno of 41 gives nomre
            ' 42. The counter itself is written only by saxla.
            Setodemeler.hereketler.nomreColumn.DefaultValue = AyarBindingSource.Current("medaxilno") + 1
            Me.LabelControl1.Text = ""
            Me.HereketlerBindingSource.AddNew()
            isNewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            SaveCurrent()
        Catch ex As Exception
            MessageBox.Show(ex.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when validation passed and the database update completed. Both callers
    ''' depend on that result.
    ''' </summary>
    Private Function SaveCurrent() As Boolean
        If isNewEntry Then
            Return saxla()
        Else
            Return deyisen()
        End If
    End Function

    ''' <summary>
    ''' The receipt preview opens only after a successful save. The lookups are passed as their
    ''' display texts rather than their ids.
    ''' </summary>
    Private Sub ButtonQebz_Click(sender As Object, e As EventArgs) Handles ButtonQebz.Click
        Try
            If SaveCurrent() Then
                PaymentReceiptPreviewService.ShowFromCurrentRow(HereketlerBindingSource.Current,
                    "OdemeAlindi.frx",
                    "Ödəniş alındı",
                    IdcariSpinEdit.Text,
                    IdkassaSpinEdit.Text,
                    IdodemeSpinEdit.Text,
                    MedaxilSpinEdit.EditValue,
                    PaymentReceiptBalanceMode.OdemeAlindi,
                    QeydlerTextEdit.Text,
                    giris.istifadeci)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Qəbz önizləmə", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Checks run in a fixed order: till, date, account, zero amount, negative amount. The first
    ''' check that fails shows its message, focuses that editor and returns False. Exceptions are
    ''' caught here and also return False.
    ''' </summary>
    Function saxla() As Boolean
        Try
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix1DateEdit.Focus()
            ElseIf IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                IdcariSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                MedaxilSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MedaxilSpinEdit.Focus()
            Else
                ' This brings the stored counter up to the value yeni proposed, for example 41
                ' becomes 42. That keeps the next yeni from reusing this receipt's number.
                AyarBindingSource.Current("medaxilno") = Setodemeler.hereketler.nomreColumn.DefaultValue
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setodemeler.Ayar)
                ' The displayed amount is copied into the row before EndEdit, so it is written in
                ' the same Update as the other fields.
                HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Setodemeler.hereketler)
                ' After the update, every row is marked unchanged, so a later Update does not send
                ' them again.
                Setodemeler.AcceptChanges()
                yukle()
                LabelControl1.Text = "Uğurlu əməliyyat"
                ' From here on, saving the same row goes through deyisen, so the receipt counter
                ' is advanced only once per new entry.
                isNewEntry = False
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs the same checks as saxla but leaves the Ayar counter alone. It writes only the edits to
    ''' the row that already exists.
    ''' </summary>
    Function deyisen() As Boolean
        Try
            If IdkassaSpinEdit.Text = "" Then
                MessageBox.Show("Kassa qeyd olunmuyub", "")
                IdkassaSpinEdit.Focus()
            ElseIf Tarix1DateEdit.Text = "" Then
                MessageBox.Show("Tarix qeyd olunmuyub", "")
                Tarix1DateEdit.Focus()
            ElseIf IdcariSpinEdit.Text = "" Then
                MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                IdcariSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                MedaxilSpinEdit.Focus()
            ElseIf MedaxilSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MedaxilSpinEdit.Focus()
            Else
                HereketlerBindingSource.Current("gorunenmebleg") = MedaxilSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Setodemeler.hereketler)
                Setodemeler.AcceptChanges()
                LabelControl1.Text = "Uğurlu əməliyyat"
                yukle()
                isNewEntry = False
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reloads the account list on the perakendecari form and moves its position to the account of
    ''' the row just saved. Errors are swallowed, so a failure here never changes the save result.
    ''' </summary>
    Sub yukle()
        Try
            Dim id As String = HereketlerBindingSource.Current("idcari")
            perakendecari.PerakendecailerTableAdapter.Fill(perakendecari.Setperakende.Perakendecailer)
            perakendecari.PerakendecailerBindingSource.Position = perakendecari.PerakendecailerBindingSource.Find("id", id)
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

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Try
            yeni()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the lookup tables, including teyyinatlar, which yeni does not reload. No row is added
    ''' on load. Errors are ignored, so the form can open with empty lists.
    ''' </summary>
    Private Sub medaxil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.TeyyinatlarTableAdapter.Fill(Me.Setodemeler.teyyinatlar)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
