Imports DevExpress.XtraEditors
Public Class kartaxtar
    ''' <summary>
    ''' Loads the whole Kartlar table when the window opens; any load error is swallowed and the
    ''' window still opens.
    ''' </summary>
    Private Sub kartaxtar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.KartlarTableAdapter.Fill(Me.Setbonuskartlar.Kartlar)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            ' An empty box ends the handler before the key is checked, so Enter on an empty box
            ' does nothing.
            If TextEdit1.Text = "" Then
                Exit Sub
            Else
                If e.KeyCode = Keys.Enter Then
                    Dim aliciKartNumarasi As String = TextEdit1.Text

                    ' FillBy returns the number of rows matching the typed number; because
                    ' ClearBeforeFill is set, the table holds only this search's result.
                    If KartbonusqaliqTableAdapter.FillBy(Setbonuskartlar.Kartbonusqaliq, aliciKartNumarasi) = 0 Then
                        LabelControl2.Text = "Kart tapılmadı"
                        TextEdit1.Text = ""
                    Else

                        ' The lookup runs a second time, and only an exact count of one hands the
                        ' card on; two or more matches leave the window as it is.
                        If KartbonusqaliqTableAdapter.FillBy(Setbonuskartlar.Kartbonusqaliq, aliciKartNumarasi) = 1 Then
                            gonder()


                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)


        Try


            Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is set on the form, so Escape and F9 reach this handler even while the text box
    ''' has focus.
    ''' </summary>
    Private Sub kartaxtar_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            ElseIf e.KeyCode = Keys.F9 Then
                gonder()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If TextEdit1.Text = "" Then
                Exit Sub
            Else
                Dim aliciKartNumarasi As String = TextEdit1.Text

                If KartbonusqaliqTableAdapter.FillBy(Setbonuskartlar.Kartbonusqaliq, aliciKartNumarasi) = 0 Then
                    LabelControl2.Text = "Kart tapılmadı"
                    TextEdit1.Text = ""
                Else

                    ' Same one-match rule as the Enter path: zero clears the box, one sends the
                    ' card, more does nothing.
                    If KartbonusqaliqTableAdapter.FillBy(Setbonuskartlar.Kartbonusqaliq, aliciKartNumarasi) = 1 Then

                        gonder()


                    End If
                End If


            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Passes the id of the current found card to the retail sale screen's card field, then closes
    ''' this window.
    ''' </summary>
    Sub gonder()
        Try
            perakendesatis.idkatSpinEdit.EditValue = KartbonusqaliqBindingSource.Current("id")
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Try
            etrafliaxtarkart.ShowDialog()
            etrafliaxtarkart.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Close()
            ' The default must be set before AddNew so the new card row starts with today's date
            ' as its registration date.
            yenikart.Setbonuskartlar.Kartlar.qeydtariColumn.DefaultValue = Now.Date
            yenikart.KartlarBindingSource.AddNew()
            yenikart.ShowDialog()
            yenikart.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
