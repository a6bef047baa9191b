Imports System.IO
Public Class Mehsulherekettoplamlar
    ''' <summary>
    ''' Relative path, so it resolves against the current working directory; Load restores the grid
    ''' layout from this file and FormClosed writes it back.
    ''' </summary>
    Private malherekettoplamlar As String = "xml\malherekettoplamlar.xml"
    Private Sub Mehsulherekettoplamlar_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Columns must exist before a saved layout can be applied to them.
            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(malherekettoplamlar)

        Catch ex As Exception
            ' On first run, or if the file can't be read, restore throws and the designer layout
            ' is saved so that later loads find a file.
            Directory.CreateDirectory(Path.GetDirectoryName(malherekettoplamlar))
            GridControl1.MainView.SaveLayoutToXml(malherekettoplamlar)
        End Try
    End Sub

    Private Sub Mehsulherekettoplamlar_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Because OptionsLayout.StoreAllOptions is on, filter, find text and sorting would be
            ' saved too; clearing them first makes each session open unfiltered and unsorted.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearSorting()
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(malherekettoplamlar)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The button stays disabled until Finally, so DoEvents can't start a second Fill.
            SimpleButton1.Enabled = False ' Blokla
            LabelControl1.Text = "Lütfən səbirlə gözləyin, məlumatlar yüklənir..."
            LabelControl1.Visible = True
            ' Lets the label repaint before Fill blocks the UI thread.
            Application.DoEvents()

            ' ClearBeforeFill is True, so rows are replaced rather than appended.
            Usp_MehsulPivotFullTableAdapter.Fill(Setmehsul.usp_MehsulPivotFull)

            LabelControl1.Text = "Məhsul siyahısı yeniləndi."

        Catch ex As Exception
            LabelControl1.Text = "Xəta baş verdi: " & ex.Message
        Finally
            SimpleButton1.Enabled = True ' Aktivləşdir
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' With no rows, nothing is exported.
            If GridView1.RowCount = 0 Then

            Else
                Dim sfd As New SaveFileDialog
                Dim mFile As String
                sfd.Filter = "xlsx files (*.xlsx)|*.xlsx"
                sfd.FilterIndex = 2
                sfd.RestoreDirectory = True
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Me.GridView1.OptionsPrint.AutoWidth = False
                    mFile = sfd.FileName
                    GridView1.ExportToXlsx(mFile)
                    ' The user is offered to open the workbook only if the file was actually
                    ' written.
                    If File.Exists(mFile) Then
                        Dim result As DialogResult = CustomMessageBox.Show("Excel fayla yaradıldı " & mFile & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?")
                        If result = DialogResult.Yes Then
                            System.Diagnostics.Process.Start(mFile)
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub
End Class
