''' <summary>
''' Shows the bonus-card balance table in a read-only grid, filtered by the search box, and copies
''' the focused card's fields onto the perakendesatis form before closing. On load the saved grid
''' layout is restored first, then the table adapter fills the typed table. On close the filter,
''' search text, grouping and sorting are cleared and the layout is written back to the same file,
''' so the next session opens unfiltered. Most handlers swallow their exceptions silently.
''' </summary>
Public Class etrafliaxtarkart
    ''' <summary>
    ''' This is a relative path, so it resolves against the process's current directory; the load
    ''' and close steps both use it.
    ''' </summary>
    Dim fileName As String = "xml\bonuskartmusteriler.xml"

    Sub layotyukle()

        Try
            GridControl1.ForceInitialize()
            ' If the file is missing or unreadable, the catch resets filter, search and sorting
            ' and writes a fresh layout file for the next open to restore.
            GridControl1.MainView.RestoreLayoutFromXml(fileName)
        Catch ex As Exception
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearSorting()
            GridView1.ClearDocument()
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fileName))
            GridControl1.MainView.SaveLayoutToXml(fileName)
        Finally

        End Try

    End Sub
    Private Sub etrafliaxtarkart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            layotyukle()
            ' A fill failure is reported with a message, leaving the grid empty.
            KartbonusqaliqTableAdapter.Fill(Setbonuskartlar.Kartbonusqaliq)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Sub yukle()
        Try


            ' The designer sets ClearBeforeFill, so existing rows are replaced rather than
            ' appended.
            KartbonusqaliqTableAdapter.Fill(Setbonuskartlar.Kartbonusqaliq)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub etrafliaxtarkart_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearGrouping()
            GridView1.ClearSorting()
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(fileName)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Each edit re-applies the grid's find filter, and the designer's And parser means
            ' every typed word must match.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub



    Sub duzeliset()
        Try


        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Guards against an empty or fully filtered grid, where there is no row to act on.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            duzeliset()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Same guard: with no visible rows there is no current card to send.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            ' The binding source's current row follows the grid's focused row, so these are the
            ' selected card's values.
            perakendesatis.idkatSpinEdit.EditValue = KartbonusqaliqBindingSource.Current("id")
            perakendesatis.kartbarkodTextEdit.Text = KartbonusqaliqBindingSource.Current("kartno")
            perakendesatis.kartbonusTextEdit.Text = KartbonusqaliqBindingSource.Current("qaliq")
            perakendesatis.bonusfaiztxt.Text = KartbonusqaliqBindingSource.Current("faiz")
            perakendesatis.bonusbarkodtxt.Text = KartbonusqaliqBindingSource.Current("kartno").ToString
            perakendesatis.kartadsoyadtext.Text = KartbonusqaliqBindingSource.Current("adsoyad").ToString
            perakendesatis.karttelno.Text = KartbonusqaliqBindingSource.Current("tel1").ToString
            Dim bd As String = KartbonusqaliqBindingSource.Current("dogumtarix").ToString
            ' Closing raises FormClosed, which saves the grid layout.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
