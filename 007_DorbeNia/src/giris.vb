Imports DevExpress.XtraEditors

''' <summary>
''' The login. It lists the active users of the database, checks the chosen user's password with
''' the istifadeciler adapter's ScalarQuery and, when it matches, hands the user's id and name to
''' Esasform (idselahiyet, BarStaticItem3) and shows it. The form stays loaded but hidden, because
''' the rest of the program reads the signed-in user from LookUpEdit1 (EditValue is the id, Text the
''' name). "Yadda saxla" keeps the user and password in My.Settings users / pass / saveuser.
''' </summary>
Public Class giris
    Private loggedIn As Boolean

    Private Sub giris_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.IstifadecilerTableAdapter.FillBy(Me.Setgiris.istifadeciler)

            If My.Settings.saveuser Then
                Dim saved = Me.Setgiris.istifadeciler.FirstOrDefault(Function(r) Not r.IsistifadeciNull() AndAlso r.istifadeci = My.Settings.users)
                If saved IsNot Nothing Then LookUpEdit1.EditValue = saved.id
                TextEdit1.Text = My.Settings.pass
                CheckEdit1.Checked = True
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Giriş", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim userId = Me.IstifadecilerTableAdapter.ScalarQuery(LookUpEdit1.Text, TextEdit1.Text)
            If Not userId.HasValue Then
                XtraMessageBox.Show("İstifadəçi adı və ya şifrə yanlışdır", "Giriş", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Return
            End If

            My.Settings.saveuser = CheckEdit1.Checked
            My.Settings.users = If(CheckEdit1.Checked, LookUpEdit1.Text, "")
            My.Settings.pass = If(CheckEdit1.Checked, TextEdit1.Text, "")
            My.Settings.Save()

            loggedIn = True
            Esasform.idselahiyet = userId.Value.ToString()
            Esasform.BarStaticItem3.Caption = LookUpEdit1.Text
            Esasform.Show()
            Me.Hide()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Giriş", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The splash (the main form) is hidden by now, so closing the login without signing in ends
    ''' the program.
    ''' </summary>
    Private Sub giris_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not loggedIn Then Application.Exit()
    End Sub
End Class
