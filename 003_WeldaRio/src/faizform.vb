Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

''' <summary>
''' Holds no sale data of its own. Every action reads or writes the perakendesatis form: the keypad
''' buttons type into SpinEdit1, Faiz and Ləğv set a percentage on all rows, and Məbləğ turns
''' SpinEdit1's amount into per-row percentages written to perakendesatis.GridView1.
''' </summary>
Public Class faizform
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Applies SpinEdit1's value as a percentage to every sale row. A value of zero or below
    ''' returns without calling anything, so this button can never clear discounts; only
    ''' SimpleButton4 does that.
    ''' </summary>
    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Validate: no negative, no empty
            If SpinEdit1.EditValue = 0 Then
                ' No discount
                Exit Sub
            ElseIf SpinEdit1.EditValue < 0 Then
                Exit Sub
            End If

            ' Call the global faiz function
            perakendesatis.SetDiscountPercentForAllSaleRows(Convert.ToDecimal(SpinEdit1.EditValue))
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton3_Click_1")
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets discounts by sending 0 to the same routine the Faiz button uses, which skips the zero
    ''' check in SimpleButton3_Click_1.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' Clear all discount on sale rows
            perakendesatis.SetDiscountPercentForAllSaleRows(0)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton4_Click")
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without applying anything; pressing Escape in faizform_KeyDown does the same.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton5_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Each digit button follows the same pattern: focus SpinEdit1 first, because SendKeys delivers
    ''' keystrokes to whichever control has focus, and clicking the button has just taken focus away
    ''' from the editor.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("1")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton14_Click")
        End Try
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("2")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton15_Click")
        End Try
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("3")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton16_Click")
        End Try
    End Sub

    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("4")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton29_Click")
        End Try
    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("5")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton18_Click")
        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("6")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton21_Click")
        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("7")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton20_Click")
        End Try
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("8")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton19_Click")
        End Try
    End Sub

    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("9")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton30_Click")
        End Try
    End Sub

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send("0")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton23_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The caption shows a comma, but the keystroke sent is a period.
    ''' </summary>
    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        Try
            SpinEdit1.Focus()
            SendKeys.Send(".")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton24_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the editor by setting its text directly rather than by sending keys.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Try
            SpinEdit1.Focus()
            SpinEdit1.Text = ""
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton22_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Spreads SpinEdit1's value, read as a money amount, over the grid rows in proportion to each
    ''' row's Umumitoplam. It rounds each share to cents, corrects the cent drift so the shares add
    ''' up exactly to the amount, and then stores each share as a percentage in endirimfaiz.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            Dim total As Decimal = Convert.ToDecimal(perakendesatis.LabelControl2.Text)
            Dim desiredTotal As Decimal = Convert.ToDecimal(SpinEdit1.EditValue)

            ' A zero or negative grand total or amount closes the form with no change, which also
            ' guards the division by total below.
            If total <= 0 OrElse desiredTotal <= 0 Then
                Me.Close()
                Exit Sub
            End If

            Dim rowCount As Integer = perakendesatis.GridView1.DataRowCount
            Dim discountsOriginal(rowCount - 1) As Decimal
            Dim fractionals(rowCount - 1) As Decimal
            Dim roundedRows(rowCount - 1) As Decimal
            Dim roundedTotal As Decimal = 0D

            ' 1. Calculate original discount; round each row to 2 dec; track fractional part for adjustment
            For i As Integer = 0 To rowCount - 1
                ' Example: three rows of 10 with total 30 and amount 10. Each share is 3.3333…,
                ' which rounds to 3.33, so the rounded shares add up to 9.99.
                Dim rowTotal As Decimal = Convert.ToDecimal(perakendesatis.GridView1.GetRowCellValue(i, "Umumitoplam"))
                Dim originalDiscount As Decimal = If(total > 0, (desiredTotal * rowTotal) / total, 0D)
                discountsOriginal(i) = originalDiscount
                roundedRows(i) = Math.Round(originalDiscount, 2, MidpointRounding.AwayFromZero)
                ' Keeps the rounding error, the share minus its rounded value, negative for rows
                ' rounded up. For 3.3333… this is 0.00333…, and it ranks rows for the cent correction.
                fractionals(i) = originalDiscount - roundedRows(i)
                roundedTotal += roundedRows(i)
            Next

            ' 2. Calculate difference between total and sum of rounded discounts
            Dim diff As Decimal = desiredTotal - roundedTotal
            ' The remaining difference counted in whole cents. In the example, 10 − 9.99 gives 1
            ' step, meaning the rounded shares are one cent short.
            Dim steps As Integer = Convert.ToInt32(Math.Round(diff * 100, 0, MidpointRounding.AwayFromZero)) ' 0.01 steps

            ' 3. Distribute difference by 0.01 to the rows with largest/smallest fractional part (for fair adjustment)
            If steps <> 0 Then
                ' Each step scans for the row with the largest fraction when adding, or the
                ' smallest when removing. The strict comparison sends ties to the lowest index, so
                ' in the example row 0 becomes 3.34.
                For s As Integer = 1 To Math.Abs(steps)
                    Dim idx As Integer = 0
                    For j As Integer = 1 To rowCount - 1
                        If (steps > 0 AndAlso fractionals(j) > fractionals(idx)) OrElse
                          (steps < 0 AndAlso fractionals(j) < fractionals(idx)) Then
                            idx = j
                        End If
                    Next
                    ' Adjust the row, set fractional part to 0 after adding 0.01
                    roundedRows(idx) += If(steps > 0, 0.01D, -0.01D)
                    fractionals(idx) = If(steps > 0, 0D, 1D) ' If adding, make it 0; if subtracting, set to 1 so next round doesn't take it
                Next
            End If

            ' 4. Set the final distributed discount in grid
            For i As Integer = 0 To rowCount - 1
                Dim rowTotal As Decimal = Convert.ToDecimal(perakendesatis.GridView1.GetRowCellValue(i, "Umumitoplam"))
                ' Converts the cent-exact share back into an unrounded percentage, for example
                ' 3.34 / 10 × 100 = 33.4. Rows with a total of zero or below get 0.
                Dim discountPercent As Decimal = If(rowTotal > 0, (roundedRows(i) / rowTotal) * 100D, 0D)
                perakendesatis.GridView1.SetRowCellValue(i, "endirimfaiz", discountPercent)
            Next

            ' Commits any pending edit on the focused row, then refreshes the grid so it shows the
            ' new percentages.
            perakendesatis.GridView1.UpdateCurrentRow()
            perakendesatis.GridView1.RefreshData()

            Me.Close()
        Catch ex As Exception
            ' Any failure is logged and shown to the user, and the form stays open because the
            ' Close above is skipped.
            PerakendeSatisLogger.Write(ex, "", "SimpleButton6_Click")
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Because KeyPreview is set, the form receives Escape before the focused control, so Escape
    ''' closes the form even while SpinEdit1 has focus.
    ''' </summary>
    Private Sub faizform_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "faizform_KeyDown")
        End Try
    End Sub

End Class
