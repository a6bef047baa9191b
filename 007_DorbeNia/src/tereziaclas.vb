Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Public Class tereziaclas
    ''' <summary>
    ''' Path of the PLU text file that the send handlers export to, relative to the current working
    ''' directory; the Terezi folder must already exist for the export to succeed.
    ''' </summary>
    Dim aclass As String = "Terezi\mallaraclass.txp"
    Dim aclassexcel As String = "Terezi\mallaraclass.xls"
    Protected aclasstxt As String = "Terezi\mallaraclass.plu"
    ''' <summary>
    ''' File that keeps the path of the scale's loader program.
    ''' </summary>
    Protected tereziProgramFile As String = "ayarlar\aclas.txt"

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick
        Try
            'Open file explorer and locate the scale program
            With OpenFileDialog1
                .Filter = "EXE Files (*.exe*)|*.exe"
                .FilterIndex = 2
                .CheckFileExists = True
                .FileName = ""
                .DereferenceLinks = True
            End With
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ButtonEdit1.Text = OpenFileDialog1.FileName


            End If
            ' The path is saved even when the dialog is cancelled, so the box's current text
            ' (possibly empty) overwrites the stored setting.
            Dim clientıd1 As IO.StreamWriter

                clientıd1 = My.Computer.FileSystem.OpenTextFileWriter(tereziProgramFile, False)


            ' WriteLine adds a line break after the path; the load handler reads it back with that
            ' break, and the send handler strips it with Trim before starting the program.
            clientıd1.WriteLine(ButtonEdit1.Text)
            clientıd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub tereziaclas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Loads the product rows into the table that the grid shows through the binding
            ' source. Errors here, or a missing settings file, are ignored, so the path box simply
            ' stays empty.
            MehsulTableAdapter.Fillkg(Setterezi.mehsul)
            ButtonEdit1.Text = My.Computer.FileSystem.ReadAllText(tereziProgramFile.Trim)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' ClearBeforeFill is set, so this replaces the rows loaded on open with the full Fill
            ' result before anything is exported.
            MehsulTableAdapter.Fill(Setterezi.mehsul)
            If ButtonEdit1.Text = "" Then
                MsgBox("Aclass Tərəzi Programını Yolunu Göstərin", vbInformation, "")
                Exit Sub
            End If
            GridView1.OptionsSelection.MultiSelect = True
            ' Every row is selected so that the count in the message matches the exported rows.
            GridView1.SelectAll()
            Dim exportOptions As New DevExpress.XtraPrinting.TextExportOptions()
            ' Text mode writes each cell's displayed text, and the run of spaces separates the
            ' columns on each line.
            exportOptions.Separator = "                    "
            exportOptions.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Text
            GridView1.ExportToText(aclasstxt, exportOptions)
            MsgBox(Enumerable.Count(GridView1.GetSelectedRows) & "  Mal Göndərildi", vbInformation, "")
            Process.Start(ButtonEdit1.Text.Trim)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Sets the grid's find filter, which narrows the rows the view shows as the user
            ' types.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        Try
            ' The default must be set before filling, so that rows loaded without a departament
            ' value receive 24.
            Setterezi.mehsul.departamentColumn.DefaultValue = 24
            MehsulTableAdapter.Filleded(Setterezi.mehsul)

            If ButtonEdit1.Text = "" Then
                MsgBox("Aclass Tərəzi Programını Yolunu Göstərin", vbInformation, "")
                Exit Sub
            End If
            GridView1.OptionsSelection.MultiSelect = True
            GridView1.SelectAll()
            Dim exportOptions As New DevExpress.XtraPrinting.TextExportOptions()
            exportOptions.Separator = "                    "
            exportOptions.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Text
            GridView1.ExportToText(aclasstxt, exportOptions)
            MsgBox(Enumerable.Count(GridView1.GetSelectedRows) & "  Mal Göndərildi", vbInformation, "")
            Process.Start(ButtonEdit1.Text.Trim)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
