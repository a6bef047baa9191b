Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports WeldaRio.setqiymetgoreTableAdapters

Public Class qiymetgormek
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape reaches this handler even while the barcode box has focus.
    ''' </summary>
    Private Sub qiymetgormek_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub qiymetgormek_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The stock box and its label show only when the current permissions row in
            ' perakendesatis has pqiymetgorqaliq set; an exception here is swallowed and also
            ' skips the Ayar fill.
            If perakendesatis.SelahiyetlerBindingSource.Current("pqiymetgorqaliq") = True Then
                TextEdit4.Visible = True
                LabelControl5.Visible = True
            Else
                TextEdit4.Visible = False
                LabelControl5.Visible = False
            End If
            Me.AyarTableAdapter.Fill(Me.Setperakende.Ayar)
        Catch ex As Exception
        End Try
    End Sub
    Sub ses()
        Try
            ' With the sound setting off, a failed lookup stays silent; the wav plays in the
            ' background so the form does not wait for it.
            If My.Settings.ses = False Then
                Exit Sub
            End If
            My.Computer.Audio.Play("ses.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(ex.StackTrace & "    XƏTA 76")
        End Try
    End Sub
    Sub axtaris()
        Try

            Dim barkodd = TextEdit1.Text
            ' FillBy returns the row count, and ClearBeforeFill leaves only rows for this barcode;
            ' zero means not found, so every field is cleared and the message shown.
            If Me.MehsulsiyahiTableAdapter.FillBy(Me.Setqiymetgor.Mehsulsiyahi, barkodd) = 0 Then
                ses()
                TextEdit1.Focus()
                TextEdit1.Text = ""
                TextEdit2.Text = ""
                TextEdit3.Text = ""
                TextEdit4.Text = ""
                LabelControl4.Text = "Barkod tapılmadı"
            ElseIf Me.MehsulsiyahiTableAdapter.FillBy(Me.Setqiymetgor.Mehsulsiyahi, barkodd) = 1 Then
                LabelControl4.Text = ""
                TextEdit1.Focus()
                TextEdit1.Text = ""
                TextEdit2.Text = MehsulsiyahiBindingSource.Current("mehsul")
                TextEdit3.Text = MehsulsiyahiBindingSource.Current("sqiymet")
                ' Filled even when the permission check hid this box.
                TextEdit4.Text = MehsulsiyahiBindingSource.Current("qaliq")
            End If
        Catch ex As Exception
            MsgBox(ex.StackTrace & "    XƏTA 77")
        End Try
    End Sub
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then


                ' Enter on an empty box is swallowed so no blank lookup runs.
                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                    Exit Sub
                Else
                    axtaris()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub qiymetgormek_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Focus moves to the barcode box once the form is visible, so scanner input lands
            ' there.
            TextEdit1.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
