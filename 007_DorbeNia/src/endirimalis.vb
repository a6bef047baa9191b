Imports DevExpress.XtraGrid.Views.Base
''' <summary>
''' Sets the endirimfaiz column of every data row in each open alisqaytarma, yenisatisfaktura or
''' alisfaktura form. This button uses the spin value as the percentage itself, while SimpleButton2
''' treats it as an amount.
''' </summary>
Public Class endirimalis
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Negative input does nothing, but zero goes through and writes 0 to every row.
            If SpinEdit1.EditValue < 0 Then
                Exit Sub
            Else
                ' Every open form of a matching type is handled, so if several invoice forms are
                ' open, each one gets the same discount.
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is alisqaytarma Then
                        ' Rows are addressed by handles 0 to DataRowCount - 1. The grid is reached
                        ' through the form class's default instance, not through f.
                        For s As Integer = 0 To alisqaytarma.GridView1.DataRowCount - 1
                            ' Before each write, any pending edit in the focused row is committed
                            ' and the view is reloaded, and the view is reloaded again after the
                            ' cell is set.
                            alisqaytarma.GridView1.UpdateCurrentRow()
                            alisqaytarma.GridView1.RefreshData()
                            alisqaytarma.GridView1.SetRowCellValue(s, "endirimfaiz", SpinEdit1.EditValue)
                            alisqaytarma.GridView1.RefreshData()
                        Next
                    ElseIf TypeOf f Is yenisatisfaktura Then
                        For s As Integer = 0 To yenisatisfaktura.GridView1.DataRowCount - 1
                            yenisatisfaktura.GridView1.UpdateCurrentRow()
                            yenisatisfaktura.GridView1.RefreshData()
                            yenisatisfaktura.GridView1.SetRowCellValue(s, "endirimfaiz", SpinEdit1.EditValue)
                            yenisatisfaktura.GridView1.RefreshData()
                        Next
                    ElseIf TypeOf f Is alisfaktura Then
                        For s As Integer = 0 To alisfaktura.GridView1.DataRowCount - 1
                            alisfaktura.GridView1.UpdateCurrentRow()
                            alisfaktura.GridView1.RefreshData()
                            alisfaktura.GridView1.SetRowCellValue(s, "endirimfaiz", SpinEdit1.EditValue)
                            alisfaktura.GridView1.RefreshData()
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If SpinEdit1.EditValue < 0 Then
                Exit Sub
            Else
                Dim qiymat As Decimal
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is alisqaytarma Then
                        ' Turns the amount into a percentage of the invoice total held in that
                        ' form's SpinEdit1. For example, 50 off a total of 500 gives (50 / 500) *
                        ' 100 = 10 percent, and 10 is then written to every row.
                        qiymat = (SpinEdit1.EditValue / alisqaytarma.SpinEdit1.EditValue) * 100
                        For s As Integer = 0 To alisqaytarma.GridView1.DataRowCount - 1
                            alisqaytarma.GridView1.UpdateCurrentRow()
                            alisqaytarma.GridView1.RefreshData()
                            alisqaytarma.GridView1.SetRowCellValue(s, "endirimfaiz", qiymat)
                            alisqaytarma.GridView1.RefreshData()
                        Next
                    ElseIf TypeOf f Is alisfaktura Then
                        qiymat = (SpinEdit1.EditValue / alisfaktura.SpinEdit1.EditValue) * 100
                        For s As Integer = 0 To alisfaktura.GridView1.DataRowCount - 1
                            alisfaktura.GridView1.UpdateCurrentRow()
                            alisfaktura.GridView1.RefreshData()
                            alisfaktura.GridView1.SetRowCellValue(s, "endirimfaiz", qiymat)
                            alisfaktura.GridView1.RefreshData()
                        Next
                    ElseIf TypeOf f Is yenisatisfaktura Then
                        ' The sales invoice keeps its total in meblegspin rather than in
                        ' SpinEdit1.
                        qiymat = (SpinEdit1.EditValue / yenisatisfaktura.meblegspin.EditValue) * 100
                        For s As Integer = 0 To yenisatisfaktura.GridView1.DataRowCount - 1
                            yenisatisfaktura.GridView1.UpdateCurrentRow()
                            yenisatisfaktura.GridView1.RefreshData()
                            yenisatisfaktura.GridView1.SetRowCellValue(s, "endirimfaiz", qiymat)
                            yenisatisfaktura.GridView1.RefreshData()
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any exception raised while working out the percentage or writing the rows is shown
            ' to the user in a message box.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
