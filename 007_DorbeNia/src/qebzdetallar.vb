Imports DevExpress.Utils
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.XtraPrinting
Imports DorbeNia.dbprocess
Public Class qebzdetallar
    Private Sub qebzdetallar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Exports only the item grid (GridView1), not the payments grid, to an .xlsx path the user
    ''' picks, then offers to open it. Any exception from the dialog, the export or the launch is
    ''' caught and shown in a message box.
    ''' </summary>
    Private Sub ExcelYaradToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelYaradToolStripMenuItem.Click
        Try
            ' An empty item list returns before any dialog is shown.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim file As New SaveFileDialog
            file.Filter = "xlsx files (*.xlsx)|*.xlsx"
            file.FilterIndex = 2
            file.RestoreDirectory = True
            If file.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' With AutoWidth off, the sheet keeps the grid's own column widths instead of
                ' stretching the columns to fit a page width.
                GridView1.OptionsPrint.AutoWidth = False
                Dim filepatch As String
                filepatch = file.FileName
                GridView1.ExportToXlsx(filepatch)
                ' The open prompt appears only if the export left a file at that path.
                If System.IO.File.Exists(filepatch) = True Then
                    Dim result As Windows.Forms.DialogResult = MessageBox.Show("Satış fakturası excel fayl hazırlandı " & filepatch & vbNewLine & "Siyahıyını açmaq istəyrsiniz ?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' On .NET Framework, starting a file path uses the shell, so the file
                        ' opens in whatever program is associated with .xlsx.
                        System.Diagnostics.Process.Start(filepatch)
                    End If
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
End Class
