Imports DevExpress.XtraGrid.Views.Base

Public Class edvalis

    ''' <summary>
    ''' Writes the entered VAT rate into the edv column of every data row of each open alisqaytarma,
    ''' yenisatisfaktura and alisfaktura form; with three rows and 18 entered, rows 0, 1 and 2 all
    ''' get 18.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' A negative rate does nothing, and the dialog stays open either way.
            If Me.SpinEdit1.EditValue < 0 Then

            Else
                For Each openForm As Form In Application.OpenForms
                    If TypeOf openForm Is alisqaytarma Then


                        ' The grid is reached through the form's default instance, and with no
                        ' data rows the loop body never runs.
                        For p As Integer = 0 To alisqaytarma.GridView1.DataRowCount - 1
                            ' Pending edits on the focused row are posted before each write.
                            alisqaytarma.GridView1.UpdateCurrentRow()
                            alisqaytarma.GridView1.RefreshData()

                            alisqaytarma.GridView1.SetRowCellValue(p, "edv", Me.SpinEdit1.EditValue)
                            alisqaytarma.GridView1.RefreshData()

                        Next
                    ElseIf TypeOf openForm Is yenisatisfaktura Then


                        For p As Integer = 0 To yenisatisfaktura.GridView1.DataRowCount - 1
                            yenisatisfaktura.GridView1.UpdateCurrentRow()
                            yenisatisfaktura.GridView1.RefreshData()

                            yenisatisfaktura.GridView1.SetRowCellValue(p, "edv", Me.SpinEdit1.EditValue)
                            yenisatisfaktura.GridView1.RefreshData()

                        Next
                    ElseIf TypeOf openForm Is alisfaktura Then


                        For p As Integer = 0 To alisfaktura.GridView1.DataRowCount - 1
                            alisfaktura.GridView1.UpdateCurrentRow()
                            alisfaktura.GridView1.RefreshData()

                            alisfaktura.GridView1.SetRowCellValue(p, "edv", Me.SpinEdit1.EditValue)
                            alisfaktura.GridView1.RefreshData()

                        Next
                    End If
                Next

            End If


        Catch ex As Exception
            ' Errors from any grid are shown in a message box, and rows already written keep the
            ' new rate.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
