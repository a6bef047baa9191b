Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.IO

''' <summary>
''' Shows one row per account from a typed table filled by a table adapter, either for the date
''' range in the two date editors or with no dates, and lets the user narrow the loaded rows by the
''' sign of qaliq. Every load or filter rewrites the red status label with counts and a sum from the
''' visible rows. The Excel and PDF exports print that label text in the page header. The grid
''' layout is read from an XML file on load and written back on close, with the filter and search
''' text cleared first so they are never restored.
''' </summary>
Public Class Analizumumicari
    Private Sub SetStatus(msg As String)
        Try
            LabelControl1.Text = msg
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Walks only the rows the view currently shows, so the counts follow any active filter. A
    ''' blank or unparsable qaliq leaves d at 0 and counts as zero. Example: visible qaliq values
    ''' 150, -40 and 0 give Borclular 1, Alacağı olanlar 1, Qalığı 0 1 and a sum of 110.00. Any
    ''' exception returns an empty string, which makes the caller show its message alone.
    ''' </summary>
    Private Function BuildStatsText() As String
        Try
            Dim borclu As Integer = 0
            Dim alacagili As Integer = 0
            Dim sifir As Integer = 0
            Dim qaliqToplam As Decimal = 0D

            For i As Integer = 0 To GridView1.RowCount - 1
                Dim v = GridView1.GetRowCellValue(i, "qaliq")
                Dim d As Decimal
                Decimal.TryParse(Convert.ToString(v), d)
                qaliqToplam += d

                If d > 0 Then
                    borclu += 1
                ElseIf d < 0 Then
                    alacagili += 1
                Else
                    sifir += 1
                End If
            Next

            Return $"Borclular: {borclu}  |  Alacağı olanlar: {alacagili}  |  Qalığı 0: {sifir}  |  Qalıq cəmi: {qaliqToplam:n2}"

        Catch
            Return ""
        End Try
    End Function

    Private Sub SetStatusWithStats(mainMsg As String)
        Dim stats As String = BuildStatsText()
        If String.IsNullOrWhiteSpace(stats) Then
            SetStatus(mainMsg)
        Else
            SetStatus(mainMsg & Environment.NewLine & stats)
        End If
    End Sub
    ''' <summary>
    ''' The layout is restored before the options below are set, so these customization options win
    ''' over whatever the saved XML held. The table and filter are then cleared, so the grid stays
    ''' empty until a load button is pressed.
    ''' </summary>
    Private Sub Analizumumicari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DateEdit1.EditValue = DateTime.Today
            DateEdit2.EditValue = DateTime.Today
            gridyukle()
            Umumicarihesabat.cari_umumi_hesabat_pprocedur.Clear()
            GridView1.ActiveFilter.Clear()

            GridView1.OptionsCustomization.AllowColumnMoving = True
            GridView1.OptionsCustomization.AllowColumnResizing = True
            GridView1.OptionsCustomization.AllowQuickHideColumns = True
            GridView1.OptionsMenu.EnableColumnMenu = True
            ApplyGridSizing()


            SetStatus("Xahiş olunur: 'Filtrlə' və ya 'Hamısını göstər' düymələrindən istifadə edin.")
        Catch
        End Try
    End Sub
    Private Sub Analizumumicari_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        gridsaxla()
    End Sub
    ''' <summary>
    ''' Both the form and the grid resize re-run the sizing, so columns are refitted whenever the
    ''' visible area changes.
    ''' </summary>
    Private Sub Analizumumicari_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ApplyGridSizing()
    End Sub
    Private Sub GridControl1_Resize(sender As Object, e As EventArgs) Handles GridControl1.Resize
        ApplyGridSizing()
    End Sub

    ''' <summary>
    ''' A relative path, so the file is looked up under the process's current directory.
    ''' </summary>
    Private ReadOnly layoutPath As String = "xml\umumicarianaliz.xml"
    Sub gridyukle()
        Try
            GridControl1.ForceInitialize()
            If File.Exists(layoutPath) Then
                GridControl1.MainView.RestoreLayoutFromXml(layoutPath)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clearing the filter and search text before saving keeps a debtor or zero-balance filter from
    ''' coming back on the next open. The folder is created first because saving does not create it.
    ''' </summary>
    Sub gridsaxla()
        Try
            Dim directoryPath As String = Path.GetDirectoryName(layoutPath)
            If Not String.IsNullOrEmpty(directoryPath) AndAlso Not Directory.Exists(directoryPath) Then
                Directory.CreateDirectory(directoryPath)
            End If
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(layoutPath)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Turns on auto width, overriding the designer's setting. Best fit is skipped when no data
    ''' rows are visible.
    ''' </summary>
    Private Sub ApplyGridSizing()
        Try
            GridView1.OptionsView.ColumnAutoWidth = True
            GridView1.OptionsView.ColumnHeaderAutoHeight = DefaultBoolean.[True]
            If GridView1.DataRowCount > 0 Then
                GridView1.BestFitColumns()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Treats a missing control, an empty or DBNull value, or blank editor text as no date.
    ''' </summary>
    Private Function GetNullableDate(ByVal de As DevExpress.XtraEditors.DateEdit) As Date?
        If de Is Nothing Then Return Nothing
        If de.EditValue Is Nothing OrElse de.EditValue Is DBNull.Value Then Return Nothing
        If String.IsNullOrWhiteSpace(de.Text) Then Return Nothing
        Return CDate(de.EditValue)
    End Function

    ''' <summary>
    ''' Needs both dates. The old filter is cleared first so freshly loaded rows are not hidden by a
    ''' previous sign filter.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            Dim d1 As Date? = GetNullableDate(DateEdit1)
            Dim d2 As Date? = GetNullableDate(DateEdit2)

            If d1.HasValue AndAlso d2.HasValue Then
                GridView1.ActiveFilter.Clear()
                Cari_umumi_hesabat_pprocedurTableAdapter.Fill(Umumicarihesabat.cari_umumi_hesabat_pprocedur, d1.Value, d2.Value)

                ApplyGridSizing()

                SetStatusWithStats("Seçilən tarix aralığı üzrə nəticələr göstərilir.")
                Exit Sub
            End If

            ' With a date missing, the table is emptied so no rows from an earlier load remain
            ' under the warning, and focus goes to the first empty editor, the start date before
            ' the end date.
            XtraMessageBox.Show("Zəhmət olmasa hər iki tarixi qeyd edin.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Umumicarihesabat.cari_umumi_hesabat_pprocedur.Clear()

            If Not d1.HasValue Then
                DateEdit1.Focus()
            Else
                DateEdit2.Focus()
            End If

            SetStatus("Tarixlər tələb olunur. 'Filtrlə' üçün hər iki tarixi seçin.")

        Catch
            SetStatus("Xəta baş verdi. Yenidən cəhd edin.")
        End Try
    End Sub
    ''' <summary>
    ''' Passes Nothing for both dates instead of a range. The status text presents this as results
    ''' for all dates.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            GridView1.ActiveFilter.Clear()
            Cari_umumi_hesabat_pprocedurTableAdapter.Fill(Umumicarihesabat.cari_umumi_hesabat_pprocedur, Nothing, Nothing)
            ApplyGridSizing()
            SetStatusWithStats("Bütün tarixlər üzrə nəticələr göstərilir.")
        Catch
            SetStatus("Xəta baş verdi. Yenidən cəhd edin.")
        End Try
    End Sub
    ''' <summary>
    ''' Buttons 3 to 5 only set a filter on rows already loaded, without reloading. Each one
    ''' replaces the previous filter string rather than combining with it, and the stats then count
    ''' only the matching rows.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            GridView1.ActiveFilterString = "[qaliq] > 0"
            SetStatusWithStats("Borclu müştərilər göstərilir (qalığ > 0).")
        Catch
            SetStatus("Xəta baş verdi. Yenidən cəhd edin.")
        End Try
    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            GridView1.ActiveFilterString = "[qaliq] < 0"
            SetStatusWithStats("Alacağı olan müştərilər göstərilir (qalığ < 0).")
        Catch
            SetStatus("Xəta baş verdi. Yenidən cəhd edin.")
        End Try
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            GridView1.ActiveFilterString = "[qaliq] = 0"
            SetStatusWithStats("Qalığı 0 olan müştərilər göstərilir.")
        Catch
            SetStatus("Xəta baş verdi. Yenidən cəhd edin.")
        End Try
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            ExportGrid("xlsx")
        Catch
            SetStatus("Excel eksport zamanı xəta baş verdi.")
        End Try
    End Sub
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Try
            ExportGrid("pdf")
        Catch
            SetStatus("PDF eksport zamanı xəta baş verdi.")
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the column chooser: opens it when it does not exist or is hidden, otherwise closes
    ''' it.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try
            If GridView1.CustomizationForm Is Nothing OrElse Not GridView1.CustomizationForm.Visible Then
                GridView1.ColumnsCustomization()
                SetStatus("Sütun seçimi paneli açıldı. Sütunları gizlət/göstər edə bilərsiniz.")
            Else
                GridView1.DestroyCustomization()
                SetStatus("Sütun seçimi paneli bağlandı.")
            End If
        Catch
            SetStatus("Sütun seçimi paneli açıla bilmədi.")
        End Try
    End Sub
    ''' <summary>
    ''' Only "xlsx" and "pdf" do anything. Any other value, or cancelling the save dialog, returns
    ''' without a file or a message.
    ''' </summary>
    Private Sub ExportGrid(ByVal fmt As String)
        ' DataRowCount reflects the active filter, so a filter that hides every row also blocks
        ' the export.
        If GridView1.DataRowCount = 0 Then
            XtraMessageBox.Show("Eksport üçün məlumat yoxdur.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim reportTitle As String = $"Cari hesablar — {DateTime.Now:dd.MM.yyyy HH:mm}"
        Dim bottomText As String = If(String.IsNullOrWhiteSpace(LabelControl1.Text), "", LabelControl1.Text)

        Using printing As New PrintingSystem()
        Using link As New PrintableComponentLink(printing) With {.Component = GridControl1}
        With CType(link.PageHeaderFooter, PageHeaderFooter)
            .Header.Content.Clear()
            ' The three strings fill the left, centre and right header slots. Only the centre one
            ' is used, holding the title and, on the next line, the current status label with its
            ' stats.
            .Header.Content.AddRange(New String() {"", reportTitle & If(String.IsNullOrEmpty(bottomText), "", Environment.NewLine & bottomText), ""})
            .Header.LineAlignment = BrickAlignment.Near
            .Footer.Content.Clear()
            ' The bracketed text is a page-number field that the printing system fills in on each
            ' page.
            .Footer.Content.AddRange(New String() {"", "Səhifə [Page # of Pages #]", ""})
        End With
        GridView1.OptionsPrint.AutoWidth = True
        GridView1.OptionsPrint.PrintHeader = True
        ' The grid's own footer, with its count and sum summaries, is left out of the printed
        ' output.
        GridView1.OptionsPrint.PrintFooter = False

        Using sfd As New SaveFileDialog()
        Dim suggested As String = $"cari_hesablar_{DateTime.Now:yyyyMMdd_HHmm}"
        sfd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        sfd.RestoreDirectory = True

        If fmt = "xlsx" Then
            sfd.Filter = "Excel faylı (*.xlsx)|*.xlsx"
            sfd.FileName = suggested & ".xlsx"
            If sfd.ShowDialog() = DialogResult.OK Then
                ' Value mode writes the cell values themselves into the workbook rather than their
                ' display text.
                Dim xOpts As New XlsxExportOptions() With {.ExportMode = XlsxExportMode.SingleFile, .TextExportMode = TextExportMode.Value}
                link.ExportToXlsx(sfd.FileName, xOpts)
                SetStatusWithStats("Excel faylı yaradıldı.")
                XtraMessageBox.Show("Excel faylı uğurla yaradıldı.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf fmt = "pdf" Then
            sfd.Filter = "PDF faylı (*.pdf)|*.pdf"
            sfd.FileName = suggested & ".pdf"
            If sfd.ShowDialog() = DialogResult.OK Then
                Dim pdfOpts As New PdfExportOptions() With {.ConvertImagesToJpeg = True, .ImageQuality = PdfJpegImageQuality.Medium}
                link.ExportToPdf(sfd.FileName, pdfOpts)
                SetStatusWithStats("PDF faylı yaradıldı.")
                XtraMessageBox.Show("PDF faylı uğurla yaradıldı.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        End Using
        End Using
        End Using
    End Sub
End Class
