Imports System.IO
Imports System.Drawing.Printing


Public Class satiscapetme
    Private FReportsFolder As String

    ''' <summary>
    ''' Adds every installed printer name to ComboBox1 without clearing it first, so each call
    ''' appends another copy of the list. Load calls it once, after the report data is registered.
    ''' </summary>
    Public Sub printeryukle()
        Try
            Dim ps = New PrinterSettings()
            Try
                Dim printer As String
                For Each printer In PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(printer)

                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists only the base names of the .frx templates in the relative sales folder, so other code
    ''' rebuilds each path from the folder, the entry and ".frx". For example,
    ''' "Raportlar\qaimeler\satislar\Qaime1.frx" is shown as "Qaime1". The extension check is
    ''' case-sensitive, so a file ending in ".FRX" is left out.
    ''' </summary>
    Public Sub listdoldur()
        Try
            Dim dosyalar() As String = Directory.GetFiles("Raportlar\qaimeler\satislar")

            For Each dosya As String In dosyalar
                Dim dosyaInfo As FileInfo = New FileInfo(dosya)

                ' Eğer dosya uzantısı .frx ise, sadece adını ListBoxControl1'e ekle
                If dosyaInfo.Extension = ".frx" Then
                    ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(dosya))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Connects Report1 to the preview control, fills the template list and loads the selected
    ''' template. It then registers the dataset and its three tables by name so templates can bind
    ''' to them. If any step throws, the empty Catch ends the handler and the later steps, including
    ''' printer loading, are skipped.
    ''' </summary>
    Private Sub satiscapetme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Report1.Preview = PreviewControl1
            FastReport.Utils.Config.ReportSettings.ShowPerformance = True

            listdoldur()
            If ListBoxControl1.SelectedItem IsNot Nothing Then
                Dim fullreportPath As String = Path.Combine("Raportlar\qaimeler\satislar", ListBoxControl1.SelectedItem.ToString)
                Report1.Load(fullreportPath & ".frx")
            End If

            Me.Report1.RegisterData(Set_satisrapor, "Set_satisrapor")
            Me.Report1.RegisterData(Set_satisrapor.Tables("Rapormalhereket"), "Rapormalhereket")
            Me.Report1.GetDataSource("Rapormalhereket").Enabled = True
            Me.Report1.RegisterData(Set_satisrapor.Tables("Raporqaime"), "Raporqaime")
            Me.Report1.GetDataSource("Raporqaime").Enabled = True

            Me.Report1.RegisterData(Set_satisrapor.Tables("Carisiyahi"), "Carisiyahi")
            Me.Report1.GetDataSource("Carisiyahi").Enabled = True
            printeryukle()
            ' The saved printer name is put in as plain text, so it shows even when no installed
            ' printer has that name. The print button reads this text.
            ComboBox1.Text = My.Settings.qaimeprinter

        Catch ex As Exception

        End Try
    End Sub

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            Dim qovluqYolu As String = Path.Combine("Raportlar\qaimeler\satislar")
            ' Starting a process on a folder path opens that folder in the shell's file browser.
            Process.Start(qovluqYolu)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            ' The list is cleared first so a refresh does not duplicate entries. The folder is
            ' then scanned the same way as in listdoldur.
            ListBoxControl1.Items.Clear()
            Dim dosyalar() As String = Directory.GetFiles("Raportlar\qaimeler\satislar")
            For Each dosya As String In dosyalar
                Dim dosyaInfo As FileInfo = New FileInfo(dosya)

                ' Eğer dosya uzantısı .frx ise, sadece adını ListBoxControl1'e ekle
                If dosyaInfo.Extension = ".frx" Then
                    ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(dosya))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub satiscapetme_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Whatever the combo holds when the window closes, whether picked or typed, is saved
            ' and restored on the next Load.
            My.Settings.qaimeprinter = ComboBox1.Text
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Exit Sub
            End If
            ' Turns the clicked entry back into a template path, so "Qaime1" becomes
            ' "Raportlar\qaimeler\satislar\Qaime1.frx".
            Dim fullreportPath As String = Path.Combine("Raportlar\qaimeler\satislar", ListBoxControl1.SelectedItem.ToString)
            Report1.Load(fullreportPath & ".frx")
            PreviewReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub PreviewReport()
        ' Show renders into PreviewControl1 because Load set it as Report1.Preview. It is skipped
        ' while a run is already in progress.
        If Not Report1.IsRunning Then
            Report1.Show()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try

            ' An empty printer name blocks printing and moves focus to the combo so the user can
            ' choose one.
            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", MsgBoxStyle.Information, "")
                ComboBox1.Focus()
            Else

                ' The trimmed name is set on the report's print settings before the preview
                ' control prints.
                Report1.PrintSettings.Printer = ComboBox1.Text.Trim


                PreviewControl1.Print()
            End If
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

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Exit Sub
            End If
            Dim fullreportPath As String = Path.Combine("Raportlar\qaimeler\satislar", ListBoxControl1.SelectedItem.ToString)
            Report1.Load(fullreportPath & ".frx")
            ' Opens the chosen template in the FastReport designer, then previews it again so any
            ' edits show.
            Report1.Design()
            PreviewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
