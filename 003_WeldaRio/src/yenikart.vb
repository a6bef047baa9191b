Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports Newtonsoft.Json
Public Class yenikart
    ''' <summary>
    ''' Commits the pending edit on the current binding row, then UpdateAll sends the Kartlar
    ''' changes through the manager, whose only adapter is KartlarTableAdapter.
    ''' </summary>
    Private Sub KartlarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.KartlarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setbonuskartlar)

    End Sub

    Private Sub yenikart_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    Private Sub qaytarbutton_Click(sender As Object, e As EventArgs) Handles qaytarbutton.Click
        Try

            ' Searches the card list loaded on kartaxtar for the typed code. Find returns -1 when
            ' there is no match, so any other result stops here before validation or saving.
            If kartaxtar.KartlarBindingSource.Find("kartno", KartnoTextEdit.Text) > -1 Then
                LabelControl1.Text = "Bu kart nömrəsi başqa müştəriyə verilib"
                Exit Sub


            End If

            If AdsoyadTextEdit.Text = "" Then

                LabelControl1.Text = "Ad Soyad Qeyd Olunmuyub"
            ElseIf KartnoTextEdit.Text = "" Then

                LabelControl1.Text = "Kart Kodu Əlavə Olunmuyub"
            ElseIf FaizSpinEdit.EditValue = 0 Then
                LabelControl1.Text = "Bonus Faizi Əlavə Olunmuyub"
            ElseIf FaizSpinEdit.EditValue < 0 Then

                LabelControl1.Text = "Bonus Faizi Sıfırdan Az Ola Bilməz"
            Else

                ' EndEdit pushes the editors' bound values into the current Kartlar row; without
                ' it, Update would not see the typed values.
                KartlarBindingSource.EndEdit()

                KartlarTableAdapter.Update(Setbonuskartlar.Kartlar)
                ' Marks the saved rows as unchanged so a later update does not send them again.
                Setbonuskartlar.AcceptChanges()

                gonder()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try

    End Sub
    Public Sub gonder()
        Try


            ' Hands the current row's id to the sale form's card field, then closes this dialog.
            perakendesatis.idkatSpinEdit.EditValue = KartlarBindingSource.Current("id")

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            If kartaxtar.KartlarBindingSource.Find("kartno", KartnoTextEdit.Text) > -1 Then
                LabelControl1.Text = "Bu kart nömrəsi başqa müştəriyə verilib"
                Exit Sub


            End If

            If AdsoyadTextEdit.Text = "" Then

                LabelControl1.Text = "Ad Soyad Qeyd Olunmuyub"
            ElseIf KartnoTextEdit.Text = "" Then

                LabelControl1.Text = "Kart Kodu Əlavə Olunmuyub"
            ElseIf FaizSpinEdit.EditValue = 0 Then
                LabelControl1.Text = "Bonus Faizi Əlavə Olunmuyub"
            ElseIf FaizSpinEdit.EditValue < 0 Then

                LabelControl1.Text = "Bonus Faizi Sıfırdan Az Ola Bilməz"
            Else

                KartlarBindingSource.EndEdit()

                KartlarTableAdapter.Update(Setbonuskartlar.Kartlar)
                Setbonuskartlar.AcceptChanges()
                ' Refills kartaxtar's balance table so that the card list reflects the new card.
                kartaxtar.KartbonusqaliqTableAdapter.Fill(kartaxtar.Setbonuskartlar.Kartbonusqaliq)

                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try


            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

End Class
