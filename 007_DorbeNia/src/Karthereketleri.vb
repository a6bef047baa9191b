''' <summary>
''' Handles double-clicks on the bonus movement grid by loading the focused movement's payment and
''' cash details into the qebzdetallar dialog and showing it modally.
''' </summary>
Public Class Karthereketleri
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' idhereket comes from a hidden grid column and is used as the key for both fills, so
            ' both dialog tables show the same receipt.
            Dim idsetliyen5 As String = GridView1.GetFocusedRow()("idhereket")
            qebzdetallar.OdemedetalTableAdapter.Fill(qebzdetallar.Setsatis.odemedetal, CInt(idsetliyen5))
            qebzdetallar.NagddetallarTableAdapter.FillBy(qebzdetallar.Setsatis.Nagddetallar, CInt(idsetliyen5))
            qebzdetallar.ShowDialog()
            qebzdetallar.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

End Class
