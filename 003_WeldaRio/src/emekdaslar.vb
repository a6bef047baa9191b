''' <summary>
''' Loads the seller table and lets the user narrow it through the search box, whose text feeds the
''' grid's find filter. Arrow keys pressed in the search box move the grid's focused row, so focus
''' can stay in the box. Enter, which the form sees through KeyPreview, or a double-click calls
''' hamisina. hamisina copies the focused seller's id and name into every row of the sale grid, and
''' the dialog then closes.
''' </summary>
Public Class emekdaslar
    Private Sub emekdaslar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ClearBeforeFill is set, so each load replaces the table's rows instead of appending.
            ' If the load fails, the grid stays empty.
            EmekdasliqTableAdapter.Fill(Setperakende.Emekdasliq)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The find panel is turned off in the designer, so this box is the only input to the
            ' find filter, and every edit refilters the rows.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            hamisina()
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

    Public Sub hamisina()

        Try
            ' With no focused row, indexing the result throws before any sale line is changed.
            Dim idsatici As Object = GridView1.GetFocusedRow()("id")
            Dim saticiadsoyad As Object = GridView1.GetFocusedRow()("saticiadsoyad")

            ' The loop sets both columns on each data row. An empty sale grid skips it.
            For x As Integer = 0 To perakendesatis.GridView1.DataRowCount - 1
                perakendesatis.GridView1.SetRowCellValue(x, "idsatici", idsatici)
                perakendesatis.GridView1.SetRowCellValue(x, "satici", saticiadsoyad)
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub

    Private Sub emekdaslar_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If GridView1.RowCount = 0 Then
                    Return
                Else
                    ' With an empty sale, Enter does nothing and the dialog stays open.
                    If perakendesatis.GridView1.RowCount = 0 Then

                    Else
                        hamisina()
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Up Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    GridView1.MovePrev()
                    GridView1.UpdateCurrentRow()
                End If
            ElseIf e.KeyCode = Keys.Down Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    GridView1.MoveNext()
                    GridView1.UpdateCurrentRow()
                End If
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
