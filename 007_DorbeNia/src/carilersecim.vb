Imports System.Xml.Serialization
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Lists the accounts in the Carisiyahi table and lets the user search, add and edit them.
''' Double-clicking hands the focused row's id to an open document form, and the grid layout is kept
''' in the XML file named by carisecim.
''' </summary>
Public Class carilersecim
    ''' <summary>
    ''' The path is relative, so it resolves against the process's current directory, and saving on
    ''' close needs the xml folder to exist there.
    ''' </summary>
    Dim carisecim As String = "xml\carisecim.xml"
    Private Sub carilersecim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' ForceInitialize builds the view and its columns before the saved layout is applied,
            ' so the restored settings attach to existing columns.
            GridControl1.ForceInitialize()
            If System.IO.File.Exists(carisecim) Then GridControl1.MainView.RestoreLayoutFromXml(carisecim)
            ' The adapter has ClearBeforeFill set, so each fill replaces the rows instead of
            ' appending to them.
            Me.CarisiyahiTableAdapter.Fill(Me.Setcariler.Carisiyahi)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            Dim id As String = GridView1.GetFocusedRow()("id")

            If GridView1.RowCount = 0 Then Exit Sub

            If GridView1.GetFocusedRow()("id") = 1 Then
                Exit Sub
            Else

                yenicari.CarilerTableAdapter.Fill(yenicari.Setcariler.cariler)
                yenicari.CarilerBindingSource.Position = yenicari.CarilerBindingSource.Find("id", id)
                yenicari.ShowDialog()
                yenicari.Dispose()


            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checks every open form, and for each one of the listed document types it writes the focused
    ''' row's id into that form's account editor and closes this window.
    ''' </summary>
    Sub gonder()
        Try

            ' An empty grid has no focused row, so GetFocusedRow would return Nothing.
            If GridView1.RowCount = 0 Then Exit Sub

            For Each form As Form In Application.OpenForms
                If TypeOf form Is medaxil Then
                    ' The value goes to the default instance of medaxil, reached through its type
                    ' name, and not to the loop variable form.
                    medaxil.IdcariSpinEdit.EditValue = GridView1.GetFocusedRow()("id")
                    Me.Close()

                ElseIf TypeOf form Is mexaric1 Then
                    mexaric1.IdcariSpinEdit.EditValue = GridView1.GetFocusedRow()("id")

                    Me.Close()
                    Me.Close()

                ElseIf TypeOf form Is alisqaytarma Then
                    alisqaytarma.IdcariSpinEdit.EditValue = GridView1.GetFocusedRow()("id")

                    Me.Close()

                ElseIf TypeOf form Is satisfaktura Then
                    satisfaktura.IdcariSpinEdit.EditValue = GridView1.GetFocusedRow()("id")

                    Me.Close()

                ElseIf TypeOf form Is satisqaytarma Then
                    satisqaytarma.IdcariSpinEdit.EditValue = GridView1.GetFocusedRow()("id")

                    Me.Close()

                ElseIf TypeOf form Is yenisatisfaktura Then
                    yenisatisfaktura.idcarispinedit.EditValue = GridView1.GetFocusedRow()("id")

                    Me.Close()
                End If
            Next

        Catch ex As Exception
            ' This handler shows errors to the user, while the others drop them silently.
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try

            If GridView1.RowCount = 0 Then Exit Sub
            gonder()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The find panel is turned off in the designer, so this text box is the only way to
            ' set the view's find filter.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub YeniCariToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniCariToolStripMenuItem.Click
        Try
            ' The default has to be set before AddNew so that the new row takes today's date.
            yenicari.Setcariler.cariler.qeydtarixColumn.DefaultValue = Date.Today
            yenicari.CarilerBindingSource.AddNew()
            ' ShowDialog blocks until the editor closes, and Dispose then makes the next use of
            ' yenicari create a new form.
            yenicari.ShowDialog()
            yenicari.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DəyişdirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DəyişdirToolStripMenuItem.Click
        Try
            Dim id As String = GridView1.GetFocusedRow()("id")

            If GridView1.RowCount = 0 Then Exit Sub

            ' The account with id 1 is never opened for editing.
            If GridView1.GetFocusedRow()("id") = 1 Then
                Exit Sub
            Else

                ' The editor's table is refilled first so that Find searches current data; if the
                ' id is not found, Find returns -1.
                yenicari.CarilerTableAdapter.Fill(yenicari.Setcariler.cariler)
                yenicari.CarilerBindingSource.Position = yenicari.CarilerBindingSource.Find("id", id)
                yenicari.ShowDialog()
                yenicari.Dispose()


            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub carilersecim_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The filter and the search text are cleared before saving, so the stored layout opens
            ' unfiltered next time.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(carisecim)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            Me.CarisiyahiTableAdapter.Fill(Me.Setcariler.Carisiyahi)
        Catch ex As Exception

        End Try
    End Sub
End Class
