Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' Lists the .frx templates in the relative folder Raportlar\qaimeler\alisqaytar. Clicking a name
''' loads that template into Report1, registers the set_alisrapor tables with it and renders it in
''' the embedded preview. Load links Report1 to PreviewControl1 first, so every later Show draws
''' into the form instead of a separate window. The design button opens the same template in the
''' FastReport designer and then previews it. Print and zoom act on whatever pages the preview holds
''' at that moment, and the menu items rescan the folder or hand its path to the shell.
''' </summary>
Public Class alisqaytarcap
    Private FReportsFolder As String
    Sub printeryukle()
        Try
            Dim sPP As New PrinterSettings
            Try
                Dim sPrinters As String
                ' Adds every installed printer name without clearing the list, so it is called
                ' once, from Load.
                For Each sPrinters In PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(sPrinters)
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception

        End Try

    End Sub

    Sub listdoldur()
        Try
            ' The path is relative to the working directory, and the extension match is
            ' case-sensitive, so a file ending in .FRX is not listed.
            For Each filepath As String In Directory.GetFiles("Raportlar\qaimeler\alisqaytar")
                Dim file As New IO.FileInfo(filepath)
                Select Case file.Extension
                    Case ".frx"
                        ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(filepath))
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            Dim directoryPath As String = Path.Combine("Raportlar\qaimeler\alisqaytar")
            ' Process.Start on a folder path opens that folder in the shell's file browser.
            Process.Start(directoryPath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub alisqaytarcap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Report1.Preview = PreviewControl1
            FastReport.Utils.Config.ReportSettings.ShowPerformance = True
            listdoldur()
            printeryukle()
            ' Runs after printeryukle so the saved name can match an entry already in the list.
            ComboBox1.Text = My.Settings.barkodprinter
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

        Try
            If ListBoxControl1.ItemCount = 0 Then Exit Sub

            ' With no item selected, SelectedItem is Nothing, and the resulting exception is shown
            ' by the MsgBox below.
            Dim localpath As String = Path.Combine("Raportlar\qaimeler\alisqaytar", ListBoxControl1.SelectedItem.ToString())
            Report1.Load(localpath & ".frx")
            Report1.RegisterData(Set_alisrapor, "Set_alisrapor")
            Report1.RegisterData(Set_alisrapor.Tables("Raporqaime"), "Raporqaime")
            Report1.RegisterData(Set_alisrapor.Tables("Rapormalhereket"), "Rapormalhereket")
            Report1.GetDataSource("Rapormalhereket").Enabled = True
            Report1.GetDataSource("Raporqaime").Enabled = True
            Report1.Design()
            PreviewReport()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then Exit Sub

            Dim localpath As String = Path.Combine("Raportlar\qaimeler\alisqaytar", ListBoxControl1.SelectedItem.ToString())
            Report1.Load(localpath & ".frx")
            ' Registration must come after Load, because Load replaces the report and its data
            ' dictionary; enabling the two tables lets the template's bands read them.
            Report1.RegisterData(Set_alisrapor, "Set_alisrapor")
            Report1.RegisterData(Set_alisrapor.Tables("Raporqaime"), "Raporqaime")
            Report1.RegisterData(Set_alisrapor.Tables("Rapormalhereket"), "Rapormalhereket")
            Report1.GetDataSource("Rapormalhereket").Enabled = True
            Report1.GetDataSource("Raporqaime").Enabled = True
            PreviewReport()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PreviewReport()

        ' Skips a second run while one is still preparing pages.
        If Not Report1.IsRunning Then
            Report1.Show()
        End If
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            PreviewControl1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnZoomIn_Click(sender As Object, e As EventArgs) Handles btnZoomIn.Click
        Try
            PreviewControl1.ZoomIn()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnZoomOut_Click(sender As Object, e As EventArgs) Handles btnZoomOut.Click
        Try
            PreviewControl1.ZoomOut()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            ' Cleared first so the rescan does not duplicate names already listed.
            ListBoxControl1.Items.Clear()
            For Each filepath As String In Directory.GetFiles("Raportlar\qaimeler\alisqaytar")
                Dim file As New IO.FileInfo(filepath)
                Select Case file.Extension
                    Case ".frx"
                        ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(filepath))
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
