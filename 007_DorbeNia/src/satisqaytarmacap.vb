Public Partial Class satisqaytarmacap
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Not read or written by any of the code here; the template folder is instead written out in
    ''' full as a relative path in each method, so it resolves against the process's current
    ''' directory.
    ''' </summary>
    Dim FReportsFolder As String
    ''' <summary>
    ''' Fills ComboBox1 with the names of every installed printer. It only appends, so a second call
    ''' would list each printer twice; the Load handler calls it once.
    ''' </summary>
    Public Sub printeryukle()
        Try
            Dim prnsettangla As New System.Drawing.Printing.PrinterSettings
            Dim DefaultPrinter As String
            Try
                For Each DefaultPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(DefaultPrinter)
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception

        End Try
    End Sub
    Public Sub listdoldur()
        Try
            ' A missing folder throws here, and the catch shows the message, leaving the list
            ' empty.
            Dim fileList As String() = System.IO.Directory.GetFiles("Raportlar\qaimeler\satisqaytarma")
            Dim fileInfo As System.IO.FileInfo
            Dim file As String
            For Each file In fileList
                fileInfo = New System.IO.FileInfo(file)
                ' Only file names without their extension are listed, so every later handler must
                ' add ".frx" back. The extension test is case-sensitive, so a file ending in
                ' ".FRX" is not listed.
                If fileInfo.Extension = ".frx" Then ListBoxControl1.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub satiscapetme_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Report1 must be attached to the embedded preview before any Show call, so that the
            ' report renders into the form and not into a separate window.
            Report1.Preview = PreviewControl1
            FastReport.Utils.Config.ReportSettings.ShowPerformance = True
            listdoldur()
            ' This relies on an item being selected after listdoldur. With no templates,
            ' SelectedItem is Nothing, and the catch is reached before the data is registered and
            ' the printers are loaded.
            Dim filename As String = IO.Path.Combine("Raportlar\qaimeler\satisqaytarma", ListBoxControl1.SelectedItem.ToString)

            Report1.Load(filename & ".frx") ' Load our saved report into memory.  

            Report1.RegisterData(Set_satisrapor, "Set_satisrapor")
            Report1.RegisterData(Set_satisrapor.Tables("Rapormalhereket"), "Rapormalhereket")
            Report1.GetDataSource("Rapormalhereket").Enabled = True
            Report1.RegisterData(Set_satisrapor.Tables("Raporqaime"), "Raporqaime")
            Report1.GetDataSource("Raporqaime").Enabled = True
            Report1.RegisterData(Set_satisrapor.Tables("Carisiyahi"), "Carisiyahi")
            Report1.GetDataSource("Carisiyahi").Enabled = True

            printeryukle()
            ' The saved printer name is put back after the list is filled. A DropDown combo takes
            ' this text even if that printer is no longer installed.
            ComboBox1.Text = My.Settings.qaimeprinter

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            ' With one argument, Combine returns the path unchanged. Process.Start hands the
            ' folder to the shell, which opens it.
            Dim filename As String = IO.Path.Combine("Raportlar\qaimeler\satisqaytarma")
            Diagnostics.Process.Start(filename)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            ' The list is cleared first so that a refresh does not repeat names.
            ListBoxControl1.Items.Clear()
            Dim fileList As String() = System.IO.Directory.GetFiles("Raportlar\qaimeler\satisqaytarma")
            Dim fileInfo As System.IO.FileInfo
            Dim file As String
            For Each file In fileList
                fileInfo = New System.IO.FileInfo(file)
                If fileInfo.Extension = ".frx" Then ListBoxControl1.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub satiscapetme_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Whatever text the combo holds, even typed text, becomes the printer restored on the
            ' next Load.
            My.Settings.qaimeprinter = ComboBox1.Text
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Return
            End If
            ' The ItemCount guard does not cover a list whose items exist but none is selected. In
            ' that case SelectedItem.ToString throws and the message box reports it.
            Dim filename As String = IO.Path.Combine("Raportlar\qaimeler\satisqaytarma", ListBoxControl1.SelectedItem.ToString)
            Report1.Load(filename & ".frx") ' Load our saved report into memory.   
            PreviewReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PreviewReport()
        ' The IsRunning check skips Show while a run is still in progress, so a second start is
        ' not launched.
        If Not Report1.IsRunning Then Report1.Show()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            ' Whitespace-only text passes this check and is then trimmed to an empty printer name.
            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", MsgBoxStyle.Information, "")
                ComboBox1.Focus()
            Else
                Report1.PrintSettings.Printer = ComboBox1.Text.Trim
                ' Prints the pages already prepared in the preview, using the printer set on
                ' Report1 just above.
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
                Return
            End If
            Dim filename As String = IO.Path.Combine("Raportlar\qaimeler\satisqaytarma", ListBoxControl1.SelectedItem.ToString)
            Report1.Load(filename & ".frx") ' Load our saved report into memory.  
            ' The template is reloaded from disk before the designer opens. Afterwards
            ' PreviewReport runs whatever report Report1 holds once the designer returns.
            Report1.Design()
            PreviewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
