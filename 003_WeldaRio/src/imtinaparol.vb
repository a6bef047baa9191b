''' <summary>
''' Checks the text typed into TextEdit1 against the Silinmeparol table and, on a match, drives the
''' perakendesatis form through its silinmesaxla step. Enter or btnhesabat submits through gonder,
''' and Escape or Guna2TileButton1 closes the form. On a match, gonder selects every grid row, sets
''' fixed values on perakendesatis, calls silinmesaxla, then clears that form's Perakendemalhereket
''' table and closes.
''' </summary>
Public Class imtinaparol

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
            gonder()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub gonder()
        Try
            Dim pr As String = TextEdit1.Text.Trim
            ' Blank or whitespace-only input does nothing, and the form stays open.
            If pr = "" Then

            Else
                Dim bul As Boolean = False
                ' Fill returns the number of rows loaded, so only exactly one matching row counts;
                ' zero or several rows fall to the else branch.
                Dim el As Integer = SilinmeparolTableAdapter.Fill(Setperakende.Silinmeparol, CStr(TextEdit1.EditValue))
                If el = 1 Then bul = True
                If bul = True Then
                    ' SelectAll selects every row only while MultiSelect is on; it is switched off
                    ' again at the end and in the catch.
                    perakendesatis.GridView1.OptionsSelection.MultiSelect = True
                    perakendesatis.GridView1.SelectAll()
                    perakendesatis.IdcariSpinEdit.EditValue = 1
                    perakendesatis.Satisqiymetler = 1
                    perakendesatis.LabelControl12.Text = "Satış Qiyməti 1"
                    perakendesatis.idkatSpinEdit.EditValue = 0
                    perakendesatis.IdtipSpinEdit.EditValue = 5
                    perakendesatis.IdmenecerTextEdit.EditValue = 0
                    perakendesatis.silinmesaxla()
                    perakendesatis.txtqeyd.Text = ""
                    perakendesatis.Setperakende.Perakendemalhereket.Clear()
                    ' New rows then default to type 5, the same value just set in IdtipSpinEdit.
                    perakendesatis.Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5
                    perakendesatis.GridView1.OptionsSelection.MultiSelect = False
                    Me.Close()

                Else
                    ' A failed check clears the box for another try without closing the form.
                    TextEdit1.Text = ""
                End If
            End If
        Catch ex As Exception
            perakendesatis.GridView1.OptionsSelection.MultiSelect = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                gonder()
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnhesabat_Click(sender As Object, e As EventArgs) Handles btnhesabat.Click
        Try
            gonder()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try
            perakendesatis.GridView1.OptionsSelection.MultiSelect = False
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
