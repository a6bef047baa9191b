''' <summary>
''' Loads the celdmenu table into the tile grid when the form opens. A click on a tile with a
''' nonzero idmehsul puts its barcode into perakendesatis.TextEdit1, calls axtaris and closes this
''' window. Clearing a slot zeroes the focused row, saves it and refills, so the row stays but reads
''' as empty.
''' </summary>
Public Class celdmenu

    Private Sub celdmenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' ClearBeforeFill is set, so each Fill replaces the rows instead of appending; a
            ' failure leaves the grid empty.
            Me.CeldmenuTableAdapter.Fill(Me.Setceldmenu.celdmenu)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub celdmenu_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ƏlavəEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ƏlavəEtToolStripMenuItem.Click
        Try
            ' The dialog is shown modally, so Dispose runs only after it closes.
            perakendemehsul.forSale = False
            perakendemehsul.CheckEdit1.Hide()
            perakendemehsul.ShowDialog()
            perakendemehsul.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SilməmToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməmToolStripMenuItem.Click
        Try
            ' With no tiles there is no current row to edit.
            If TileView1.RowCount = 0 Then
                Exit Sub
            End If
            CeldmenuBindingSource.Current("idmehsul") = 0
            CeldmenuBindingSource.Current("mehsul") = "0"
            CeldmenuBindingSource.Current("barkod") = 0
            CeldmenuBindingSource.Current("qiymet") = 0
            ' EndEdit commits the edits to the row before Update writes them; the refill then
            ' shows what was stored.
            CeldmenuBindingSource.EndEdit()
            CeldmenuTableAdapter.Update(Setceldmenu.celdmenu)
            Me.CeldmenuTableAdapter.Fill(Me.Setceldmenu.celdmenu)
        Catch ex As Exception
            MsgBox(ex.StackTrace & "    XƏTA 70")
        End Try
    End Sub

    Private Sub GridControl2_MouseClick(sender As Object, e As MouseEventArgs) Handles GridControl2.MouseClick
        Try
            If e.Button <> MouseButtons.Left OrElse Not TileView1.CalcHitInfo(e.Location).InItem Then
                Exit Sub
            End If
            Dim barkod As String = TileView1.GetFocusedRow()("barkod")

            ' Cleared slots have idmehsul 0, so clicking them does nothing.
            If TileView1.GetFocusedRow()("idmehsul") = 0 Then
                Exit Sub
            End If
            perakendesatis.TextEdit1.Text = ""
            perakendesatis.TextEdit1.Focus()
            perakendesatis.TextEdit1.ForeColor = Color.White
            perakendesatis.TextEdit1.Text = barkod
            perakendesatis.axtaris()
            perakendesatis.TextEdit1.ForeColor = Color.Black
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.StackTrace & "    XƏTA 60")
        End Try
    End Sub
End Class
