Imports System.IO


''' <summary>
''' Loads the bonus card list from the shared typed DataSet into the grid and opens the new, edit
''' and transactions dialogs on the focused row's "id". It deletes a card only after a transactions
''' fill for that id returns no rows. It also saves the grid layout to an XML file and restores it,
''' and exports the grid to xlsx. Every handler except the transactions one and the list load swallows exceptions in
''' an empty Catch, so failures leave the screen as it was.
''' </summary>
Public Class bonsuXtraUserControl

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' The path is relative, so the layout file is resolved against the process's current
    ''' directory. gridyukle reads this field, and gridsaxla writes to a local with the same value.
    ''' </summary>
    Dim bonuskart As String = "xml\bonuskart.xml"
    Sub kartsiyahiyukle()
        Try
            ' ClearBeforeFill is True in the designer, so each reload replaces the rows instead of
            ' adding to them.
            Me.KartlarsiyahiTableAdapter.Fill(Me.Setbonuskart.Kartlarsiyahi)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub gridsaxla()
        Try
            Dim bonuskart As String = "xml\bonuskart.xml"
            Dim filtr As String = GridView1.ActiveFilterString
            ' The filter and find text are cleared first so the saved layout does not keep the
            ' current search. Both are put back after the layout is saved.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()

            GridControl1.MainView.SaveLayoutToXml(bonuskart)
            GridView1.ActiveFilterString = filtr
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the next two save the layout automatically whenever columns are moved,
    ''' resized or customized.
    ''' </summary>
    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GridView1_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub gridyukle()
        Try
            ' ForceInitialize creates the columns before the XML is applied. If the file is
            ' missing, the exception is swallowed and the designer layout stays.
            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(bonuskart)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GörünüşüSaxlaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub YeniCariToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniCariToolStripMenuItem.Click
        Try
            ' The list is not refilled after the dialog closes, so a new card appears only after
            ' F5 (kartsiyahiyukle).
            kartgirisforum.ShowDialog()
            kartgirisforum.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub YeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniləToolStripMenuItem.Click
        Try
            kartsiyahiyukle()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DüzəlişToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişToolStripMenuItem.Click
        Try
            If (GridView1.RowCount = 0) Then
                Return
            End If
            ' The "id" value is converted implicitly to String. A null id throws and ends in the
            ' Catch.
            Dim dr As String = GridView1.GetFocusedRow()("id")
            ' Only the focused card is loaded into the dialog's own DataSet before it opens.
            bonsuduzelis.KartlarTableAdapter.FillBy(bonsuduzelis.Setbonuskart.Kartlar, dr)
            bonsuduzelis.ShowDialog()
            bonsuduzelis.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking does exactly what the F4 edit item does.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If (GridView1.RowCount = 0) Then
                Return
            End If
            Dim dr As String = GridView1.GetFocusedRow()("id")
            bonsuduzelis.KartlarTableAdapter.FillBy(bonsuduzelis.Setbonuskart.Kartlar, dr)
            bonsuduzelis.ShowDialog()
            bonsuduzelis.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub KartSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KartSilToolStripMenuItem.Click
        Try
            If (GridView1.RowCount = 0) Then
                Return
            End If
            Dim dr As String = GridView1.GetFocusedRow()("id")

            ' Fill returns the number of rows loaded, and any nonzero count becomes True. For
            ' example, 3 transaction rows give True, so the warning is shown and nothing is
            ' deleted.
            If Me.KatbonushereketTableAdapter.Fill(Me.Setbonuskart.Katbonushereket, dr) Then
                MessageBox.Show("Silmək İstədiyiniz Bonus Kartın Hərəkətləri Var Silinə Bilməz", "", MessageBoxButtons.OK)
                Return
            End If

            If MessageBox.Show("Silmək İstədiyinizdən Əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' The database row is deleted before the grid row. If DeleteQuery throws, the grid
                ' still shows the card.
                Me.KartlarsiyahiTableAdapter.DeleteQuery(dr)
                GridView1.DeleteSelectedRows()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ExcelYaradToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelYaradToolStripMenuItem.Click
        Try
            If (GridView1.RowCount = 0) Then
                Return
            End If

            Dim saveFileDialog1 As New SaveFileDialog()
            saveFileDialog1.Filter = "xlsx files (*.xlsx)|*.xlsx"
            saveFileDialog1.FilterIndex = 2
            saveFileDialog1.RestoreDirectory = True
            If (saveFileDialog1.ShowDialog() = DialogResult.OK) Then
                ' AutoWidth is turned off so the exported columns keep their grid widths instead
                ' of being squeezed to fit a page.
                GridView1.OptionsPrint.AutoWidth = False
                Dim ps As String = saveFileDialog1.FileName
                GridView1.ExportToXlsx(ps)
                ' The file is checked before the user is offered to open it. Process.Start opens
                ' it with the program associated with .xlsx.
                If File.Exists(ps) Then

                    Dim sonuc As DialogResult = MessageBox.Show("Bonus krtlar üçün excel fayl hazırlandı " & ps & vbNewLine & "Siyahıyını açmaq istəyrsiniz ?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If sonuc = DialogResult.Yes Then
                        Process.Start(ps)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub KartHərəkətləriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KartHərəkətləriToolStripMenuItem.Click
        Try
            If (GridView1.RowCount = 0) Then
                Return
            End If
            ' The row's id selects which transactions to load, and its kartno is only shown as the
            ' dialog's caption label.
            Dim drhel As String = GridView1.GetFocusedRow()("id")
            Dim drhel1 As String = GridView1.GetFocusedRow()("kartno")
            Karthereketleri.LabelControl1.Text = drhel1
            Karthereketleri.KatbonushereketTableAdapter.Fill(Karthereketleri.Setbonuskart.Katbonushereket, drhel)
            Karthereketleri.ShowDialog()
            Karthereketleri.Dispose()

        Catch ex As Exception
            ' This is the only handler that reports an error to the user.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The grid is filtered on every edit through FindFilterText, even though the built-in
            ' find panel is disabled in the designer.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try

    End Sub

    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        Try

        Catch ex As Exception

        End Try

    End Sub

End Class
