Imports System.Drawing.Printing
Imports System.IO
Imports FastReport

''' <summary>
''' Lists the .frx label templates in a folder, previews the chosen one in the embedded preview
''' control using the form's setcariler dataset, and prints it to the printer named in the combo
''' box. Load fills the template and printer lists, restores the saved printer and template choice,
''' then loads and shows the selected template. Clicking a template saves the choice through
''' LabelTemplateDefaultStore and reloads the preview, and closing the form writes the printer name
''' and choice to My.Settings. Report1 is shared by the preview, print and design paths, so it must
''' be bound to PreviewControl1 before anything is shown.
''' </summary>
Public Class capsatici

    ''' <summary>
    ''' This is a relative path, so it resolves against the process's current directory. It is both
    ''' the folder scanned for templates and the key handed to LabelTemplateDefaultStore.
    ''' </summary>
    Private Const TemplateDefaultKey As String = "Raportlar\SaticiEtiket"

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            ' With a single argument, Path.Combine returns the path unchanged, and Process.Start
            ' opens that folder in the shell.
            Dim targetPath = Path.Combine(TemplateDefaultKey)
            Process.Start(targetPath)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            Me.ListBoxControl1.Items.Clear()
            ' Yerli kataloqda olan bütün faylları almaq
            Dim files As String() = System.IO.Directory.GetFiles(TemplateDefaultKey)
            For Each filePath As String In files
                Dim fileInfo As New FileInfo(filePath)
                ' The extension comparison is case-sensitive, so "Etiket.FRX" is not listed.
                If fileInfo.Extension = ".frx" Then
                    ' Only the bare name is shown: "Etiket1.frx" appears as "Etiket1", and the
                    ' load and design paths add ".frx" back.
                    ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(filePath))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub capsatici_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The printer is stored as the combo text, which may be typed by hand rather than
            ' picked from the list.
            My.Settings.barkodprinter = ComboBox1.Text
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)
            ' The empty Catch means closing never shows an error.
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub capsatici_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Binding must come before any Show, so that reports render in this form and not in a
            ' separate window.
            Report1.Preview = PreviewControl1
            FastReport.Utils.Config.ReportSettings.ShowPerformance = True
            listdoldur()

            printeryukle()
            ComboBox1.Text = My.Settings.barkodprinter
            ' This runs after listdoldur, because the saved choice can only be selected among
            ' items that are already listed.
            LabelTemplateDefaultStore.SelectDefaultTemplate(ListBoxControl1, TemplateDefaultKey, My.Settings.sabitetiket)

            ' The preview is shown only when at least one template was found.
            If Me.ListBoxControl1.Items.Count > 0 Then
                YükləVəGöstər(Me.ListBoxControl1.SelectedItem.ToString)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub printeryukle()
        Try

            ComboBox1.Items.Clear()

            ' InstalledPrinters yields printer names as strings, so the combo text can go straight
            ' to PrintSettings.Printer.
            For Each item As Object In PrinterSettings.InstalledPrinters
                ComboBox1.Items.Add(item)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Sub listdoldur()
        Try
            Me.ListBoxControl1.Items.Clear()
            ' Yerli kataloqda olan bütün faylları almaq
            Dim files As String() = System.IO.Directory.GetFiles(TemplateDefaultKey)
            For Each filePath As String In files
                Dim fileInfo As New FileInfo(filePath)
                If fileInfo.Extension = ".frx" Then
                    ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(filePath))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub PreviewReport()
        ' Show is skipped while a report is still preparing, so repeated clicks don't start a
        ' second run.
        If Not Report1.IsRunning Then
            Report1.Show()
        End If

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try

            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", MsgBoxStyle.Information, "")
                ComboBox1.Focus()
                Exit Sub
            End If

            With Report1
                ' The printer is set on Report1 before PreviewControl1 prints the report it
                ' currently shows.
                .PrintSettings.Printer = ComboBox1.Text.Trim
                PreviewControl1.Print()
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            ' ListBox1'den seçilen faylın adını almaq
            If Me.ListBoxControl1.SelectedItem Is Nothing Then
                Exit Sub
            End If
            ' The choice is saved here as well as on SelectedIndexChanged, so clicking the already
            ' selected item still stores it.
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)

            YükləVəGöstər(Me.ListBoxControl1.SelectedItem.ToString)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub ListBoxControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)

    End Sub
    Private Sub YükləVəGöstər(raporAdi As String)
        Dim raporPath As String = Path.Combine(TemplateDefaultKey, raporAdi & ".frx")

        Me.Report1.Load(raporPath)
        ' Data is registered after every Load, because each load brings in a new template. The
        ' whole dataset and the Saticilar table are both registered, and Saticilar is enabled so
        ' bands bound to it receive rows.
        Me.Report1.RegisterData(Me.Setcariler, "Setcariler")

        Me.Report1.RegisterData(Me.Setcariler.Tables("Saticilar"), "Saticilar")
        Me.Report1.GetDataSource("Saticilar").Enabled = True

        PreviewReport()
    End Sub

    Private Sub DizaynToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DizaynToolStripMenuItem.Click
        Try

            If Me.ListBoxControl1.ItemCount > 0 Then
                If Me.ListBoxControl1.SelectedItem Is Nothing Then
                    Exit Sub
                End If
                ' Seçilmiş elementi əldə edin    
                Dim fileName = Path.Combine(TemplateDefaultKey, Me.ListBoxControl1.SelectedItem.ToString & ".frx")

                Report1.Load(fileName)
                Report1.RegisterData(Me.Setcariler, "Setcariler")
                Report1.RegisterData(Me.Setcariler.Tables("Saticilar"), "Saticilar")
                Report1.GetDataSource("Saticilar").Enabled = True
                ' After design, the preview is shown again from the template as it is now loaded
                ' in Report1.
                Report1.Design()

                PreviewReport()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub
End Class
