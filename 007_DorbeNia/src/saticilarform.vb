Imports System.Data.SqlClient
Imports DbProcesses
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Data.OleDb
Imports DevExpress.XtraEditors


Public Class saticilarform
    Private Sub saticilarform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Loads every seller row into the shared data set that the grid reads through its
            ' binding source; on failure the error is shown and the grid stays empty.
            Me.SaticilarTableAdapter.Fill(Me.Setcariler.Saticilar)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub YeniSatıcıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniSatıcıToolStripMenuItem.Click
        Try
            ' Set before AddNew so the new row's record date starts as the moment the menu was
            ' clicked.
            yenisatici.Setcariler.Saticilar.qeydtarixiColumn.DefaultValue = DateTime.Now
            yenisatici.SaticilarBindingSource.AddNew()
            yenisatici.ShowDialog()
            yenisatici.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişEtToolStripMenuItem.Click
        Try

            ' kullanıcının detayını açıyoruz
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            ' The edit path enables SimpleButton5; the add path leaves it as it is.
            yenisatici.SimpleButton5.Enabled = True
            ' The id goes through a string and back, e.g. 17 becomes "17" and then 17 for FillBy,
            ' which loads only that seller.
            Dim SATICI As String = Me.GridView1.GetFocusedRow()("id")
            yenisatici.SaticilarTableAdapter.FillBy(yenisatici.Setcariler.Saticilar, CInt(SATICI))
            yenisatici.ShowDialog()
            yenisatici.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Double-click repeats the edit menu path step for step.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try

            ' kullanıcının detayını açıyoruz
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            yenisatici.SimpleButton5.Enabled = True
            Dim SATICI As String = Me.GridView1.GetFocusedRow()("id")
            yenisatici.SaticilarTableAdapter.FillBy(yenisatici.Setcariler.Saticilar, CInt(SATICI))
            yenisatici.ShowDialog()
            yenisatici.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try

            ' Filters rows on typed text even though the grid's find panel is hidden.
            Me.GridView1.FindFilterText = Me.TextEdit1.Text

        Catch ex As Exception

        End Try
    End Sub
End Class
