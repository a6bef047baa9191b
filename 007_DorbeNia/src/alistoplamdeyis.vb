''' <summary>
''' Dialog that reads a new total from SpinEdit1 and passes it to alisfaktura for that form's
''' focused row.
''' </summary>
Public Class alistoplamdeyis
    ''' <summary>
    ''' The form sets KeyPreview, so Enter and Escape reach here even while SpinEdit1 has focus.
    ''' </summary>
    Private Sub alistoplamdeyis_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            If e.KeyCode = Windows.Forms.Keys.Escape Then

                Me.Close()
                ' Focus returns to the invoice's TextEdit1 after cancelling.
                alisfaktura.TextEdit1.Focus()
            ElseIf e.KeyCode = Windows.Forms.Keys.Enter Then
                ApplyRowTotal()
            End If
        Catch ex As Exception
            ' Any exception from applying the total is shown in a message box, and the dialog
            ' stays open.
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub SpinEdit1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub alistoplamdeyis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' TextEdit2 stays hidden, so SpinEdit1 is the only input.
            Me.TextEdit2.Hide()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub alistoplamdeyis_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Selecting all the text lets the first keystroke replace the starting value of 0.
            Me.SpinEdit1.Focus()
            Me.SpinEdit1.SelectAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ApplyRowTotal()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub SpinEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged

    End Sub

    Private Sub ApplyRowTotal()
        ' The value is read as Decimal, and the dialog closes only when alisfaktura reports
        ' success, so a rejected total leaves it open for another try.
        Dim target = Convert.ToDecimal(Me.SpinEdit1.EditValue)
        If alisfaktura.TryApplyFocusedRowTotal(target, True) Then
            Me.Close()
            alisfaktura.TextEdit1.Focus()
        End If
    End Sub


End Class
