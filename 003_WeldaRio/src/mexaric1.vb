Imports System.Data.SqlClient
Imports WeldaRio.setodemelerTableAdapters
Imports FastReport

''' <summary>
''' Form that takes a cash payment out of a till to a customer account: it fills the lookup tables,
''' edits one hereketler row through the bound editors, and on save writes that row and refreshes
''' the customer list on the perakendecari form.
''' </summary>
Public Class mexaric1
    ''' <summary>
    ''' Starts a new entry: it reloads the lookup tables, sets the column defaults, and then adds
    ''' the row. The defaults must be set before AddNew, because only rows created afterwards
    ''' receive them.
    ''' </summary>
    Public Sub yeni()
        Try

            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)

            Setodemeler.hereketler.tarix1Column.DefaultValue = Date.Today
            Setodemeler.hereketler.tarix2Column.DefaultValue = Date.Today
            Setodemeler.hereketler.saatColumn.DefaultValue = Now()
            ' Every row created by this form gets this fixed movement type.
            Setodemeler.hereketler.idherekettipColumn.DefaultValue = 1010
            Setodemeler.hereketler.idodemeColumn.DefaultValue = 1
            Setodemeler.hereketler.idkassaColumn.DefaultValue = 1
            Setodemeler.hereketler.idistifadeciColumn.DefaultValue = giris.istifadeciid
            ' The proposed number is the stored counter plus one. For example, a mexaricno of 41
            ' gives the new row nomre 42. The counter itself changes only when saxla succeeds.
            Setodemeler.hereketler.nomreColumn.DefaultValue = Me.AyarBindingSource.Current("mexaricno") + 1
            Me.LabelControl1.Text = ""
            ' Creates the row with the defaults above and moves the bound editors onto it.
            Me.HereketlerBindingSource.AddNew()
            ' Marks the new row as new, so the next save goes through saxla and advances the
            ' receipt counter.
            isNewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' True while the current row has never been saved. saxla sets it to False, so later saves of
    ''' the same row go to deyisen and do not advance the counter again.
    ''' </summary>
    Public isNewEntry As Boolean = True
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            SaveCurrent()
        Catch c As Exception
            MessageBox.Show(c.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the insert path or the edit path from isNewEntry. It returns True only when validation passed
    ''' and the write succeeded.
    ''' </summary>
    Private Function SaveCurrent() As Boolean
        If isNewEntry Then Return saxla() Else Return deyisen()
    End Function
    Private Sub ButtonQebz_Click(sender As Object, e As EventArgs) Handles ButtonQebz.Click
        Try
            If SaveCurrent() Then
                ' The receipt is built only after a successful save. It is given the lookups'
                ' display texts rather than their ids.
                PaymentReceiptPreviewService.ShowFromCurrentRow(HereketlerBindingSource.Current, "OdemeEdildi.frx", "Ödəniş edildi", IdcariSpinEdit.Text, IdkassaSpinEdit.Text, IdodemeSpinEdit.Text, MexaricSpinEdit.EditValue, PaymentReceiptBalanceMode.OdemeEdildi, QeydlerTextEdit.Text, giris.istifadeci)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Qəbz önizləmə", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order: till, date, account, amount. The first empty or
    ''' non-positive value shows a message, takes focus and ends with False. The movement row is
    ''' written before the counter row.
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
            ElseIf MexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                MexaricSpinEdit.Focus()
            ElseIf MexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MexaricSpinEdit.Focus()
            Else

                ' Copies the entered amount into gorunenmebleg, so the saved row carries it in
                ' both columns.
                Me.HereketlerBindingSource.Current("gorunenmebleg") = MexaricSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)

                Me.AyarBindingSource.Current("mexaricno") = Me.AyarBindingSource.Current("mexaricno") + 1
                Me.AyarBindingSource.EndEdit()
                Me.AyarTableAdapter.Update(Setodemeler.Ayar)
                ' Marks every row as unchanged, so a later Update does not send the same insert
                ' again.
                Me.Setodemeler.AcceptChanges()
                Call yukle()
                Me.LabelControl1.Text = "Uğurlu əməliyyat"
                ' From now on, further clicks edit this saved row instead of inserting a new one.
                isNewEntry = False
                Return True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs the same checks as saxla and saves the edited row, but leaves the Ayar counter alone.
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
            ElseIf MexaricSpinEdit.EditValue = 0 Then
                MessageBox.Show("Məbləğ 0 ola bilməz", "")
                MexaricSpinEdit.Focus()
            ElseIf MexaricSpinEdit.EditValue < 0 Then
                MessageBox.Show("Məbləğ sıfırdan az ola bilməz", "")
                MexaricSpinEdit.Focus()
            Else

                Me.HereketlerBindingSource.Current("gorunenmebleg") = MexaricSpinEdit.EditValue
                Me.HereketlerBindingSource.EndEdit()
                Me.HereketlerTableAdapter.Update(Me.Setodemeler.hereketler)
                Me.Setodemeler.AcceptChanges()
                Me.LabelControl1.Text = "Uğurlu əməliyyat"
                Call yukle()
                isNewEntry = False
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Refills the customer list on the perakendecari form and moves its position to the account of
    ''' the current row. Any error here is ignored, so a save is never reported as failed because of
    ''' this refresh.
    ''' </summary>
    Sub yukle()
        Try
            Dim cariid As String = Me.HereketlerBindingSource.Current("idcari")
            perakendecari.PerakendecailerTableAdapter.Fill(perakendecari.Setperakende.Perakendecailer)
            perakendecari.PerakendecailerBindingSource.Position = perakendecari.PerakendecailerBindingSource.Find("id", cariid)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Me.Close()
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
    ''' Fills every lookup table when the form loads, including teyyinatlar, which yeni does not
    ''' reload. It does not add a row; yeni does that.
    ''' </summary>
    Private Sub medaxil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.KassalarTableAdapter.Fill(Me.Setodemeler.kassalar)
            Me.CarilerTableAdapter.Fill(Me.Setodemeler.cariler)
            Me.OdemetiplerTableAdapter.Fill(Me.Setodemeler.odemetipler)
            Me.TeyyinatlarTableAdapter.Fill(Me.Setodemeler.teyyinatlar)
            Me.AyarTableAdapter.Fill(Me.Setodemeler.Ayar)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
