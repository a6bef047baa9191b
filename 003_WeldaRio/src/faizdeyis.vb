Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
''' <summary>
''' Takes keypad or keyboard input in SpinEdit1 and hands it to perakendesatis as a percentage for
''' the focused sale line. Every handler logs exceptions through PerakendeSatisLogger and then
''' returns, so when something fails the dialog stays open with its value intact.
''' </summary>
Public Class faizdeyis

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Applies the entered value unchanged as a percentage. A value of 0 is ignored and the dialog
    ''' stays open, so clearing a discount has to go through SimpleButton2 or an amount of 0
    ''' instead. The form closes only after SetFocusedSaleDiscountPercent returns without throwing.
    ''' </summary>
    Public Sub gonder()
        Try
            If Me.SpinEdit1.EditValue = 0 Then
            Else

                perakendesatis.SetFocusedSaleDiscountPercent(Convert.ToDecimal(Me.SpinEdit1.EditValue))
                Me.Close()


            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The designer sets KeyPreview to True, so Enter and Escape reach this handler even while
    ''' SpinEdit1 has focus. Escape closes the dialog without changing the discount.
    ''' </summary>
    Private Sub faizdeyis_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Me.gonder()
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' This button is labelled "Faiz" and treats the value as a percentage.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            gonder()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This button is labelled "Endirim Ləğv". It sends 0 directly, which gonder would reject.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            perakendesatis.SetFocusedSaleDiscountPercent(0)
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This button is labelled "Bağla" and closes the dialog without changing the discount.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Focus must move to SpinEdit1 before SendKeys, because SendKeys types into whichever control
    ''' is active. Without this step the digit would go to the clicked button. The other digit
    ''' buttons follow the same pattern.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("1")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("2")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("3")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("4")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("5")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("6")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("7")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("8")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("9")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The "C" button empties the editor's text directly instead of sending a keystroke.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Try
            Me.SpinEdit1.Focus()
            Me.SpinEdit1.Text = ""
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send("0")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The button is labelled with a comma but sends a period, so the editor's own input handling
    ''' decides how that character is read.
    ''' </summary>
    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        Try
            Me.SpinEdit1.Focus()
            SendKeys.Send(".")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This button is labelled "Məbləğ" and turns an amount into a percentage of the focused row's
    ''' "qiymet". For example, 5 on a price of 20 gives (5 / 20) × 100 = 25. An amount of 0 gives 0
    ''' percent and clears the discount. A zero price raises an exception here, which is logged and
    ''' leaves the dialog open.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Dim Endirimfaizi As Decimal = (Me.SpinEdit1.EditValue / perakendesatis.GridView1.GetFocusedRow()("qiymet")) * 100
            perakendesatis.SetFocusedSaleDiscountPercent(Endirimfaizi)
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
End Class
