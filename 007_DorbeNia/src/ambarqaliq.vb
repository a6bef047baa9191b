Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Public Class ambarqaliq
    ''' <summary>
    ''' The same relative path is used to restore the layout on load and to save it on close, so it
    ''' resolves against the process's current working directory.
    ''' </summary>
    Dim ps As String = "xml\ambarqaliq.xml"


    ''' <summary>
    ''' Loading the form fetches no rows; the grid stays empty until one of the two load buttons is
    ''' pressed.
    ''' </summary>
    Private Sub ambarqaliq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Məlumat yüklənmir - sütun layout-u yüklənir
            ' Tarixlər avtomatik seçilir
            DateEdit1.EditValue = DateTime.Today
            DateEdit2.EditValue = DateTime.Today

            ' Forcing initialization first gives the view its designer columns, so the saved
            ' layout can be applied to them. If the file is missing, as on a first run, the empty
            ' Catch leaves the designer layout in place.
            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(ps)
        Catch

        End Try


    End Sub


    ''' <summary>
    ''' Tarix aralığına görə məhsul qalıqlarını yükləyir
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Tarix aralığını yoxla
            If DateEdit1.EditValue Is Nothing OrElse DateEdit2.EditValue Is Nothing Then
                MessageBox.Show("Tarix seçimi natamamdır. Zəhmət olmasa həm Başlanğıc, həm də Son tarixi seçin.", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim baslangic As DateTime = CDate(DateEdit1.EditValue)
            Dim son As DateTime = CDate(DateEdit2.EditValue)

            If baslangic > son Then
                MessageBox.Show("Başlanğıc tarixi Son tarixdən böyük ola bilməz.", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' SP-ni tarix aralığı parametrləri ilə yüklə
            Usp_MehsulQaliq_ListeleTableAdapter.Fill(Setambarqaliq.usp_MehsulQaliq_Listele, baslangic, son, Nothing, Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show("Məlumat yüklənərkən xəta baş verdi.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Bütün qaliqlari gosterir (tarix aralığı olmadan)
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' SP-ni parametrləri olmadan yüklə - bütün məlumatları göstər
            Usp_MehsulQaliq_ListeleTableAdapter.Fill(Setambarqaliq.usp_MehsulQaliq_Listele, Nothing, Nothing, Nothing, Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show("Məlumat yüklənərkən xəta baş verdi.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' RowCount counts only rows left visible by the search text, so a search that matches nothing
    ''' cancels the export before the dialog opens.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If GridView1.RowCount = 0 Then Return

            ' The hyphen and underscore format keeps colons out of the file name. For example,
            ' 14:05 becomes "14-05".
            Dim tarixVaxt As String = DateTime.Now.ToString("yyyy-MM-dd_HH-mm")
            Dim fayladi As String = $"mehsulanaliz_{tarixVaxt}.xlsx"

            Dim saveFileDialog As New SaveFileDialog() With {
            .FileName = fayladi,
            .Filter = "xlsx files (*.xlsx)|*.xlsx",
            .FilterIndex = 1,
            .RestoreDirectory = True
        }

            If saveFileDialog.ShowDialog() <> DialogResult.OK Then Return

            ' With AutoWidth off, exported columns keep their grid widths instead of being
            ' squeezed to page width.
            GridView1.OptionsPrint.AutoWidth = False
            GridView1.ExportToXlsx(saveFileDialog.FileName)

            Try
                ' Excel is reached through late-bound COM. If it is not installed, CreateObject
                ' throws, the inner Catch ignores it, and the unrotated export from the line above
                ' remains.
                Dim ex As Object = CreateObject("Excel.Application")
                ex.DisplayAlerts = False
                Dim wkb As Object = ex.Workbooks.Open(saveFileDialog.FileName)
                Dim ws As Object = wkb.Worksheets(1)
                Dim colCount As Integer = ws.UsedRange.Columns.Count
                ' The floor of 1 keeps the header range valid. With 18 used columns the range is
                ' A1 through R1.
                If colCount < 1 Then colCount = 1

                ' Header hüçeyrelerini fırlat
                Dim headerRange As Object = ws.Range("A1", ws.Cells(1, colCount))
                With headerRange
                    ' Orientation 90 turns the header text vertical, and the 90-point row height
                    ' makes room for long captions.
                    .Orientation = 90
                    .HorizontalAlignment = -4108 ' xlCenter
                    .VerticalAlignment = -4108 ' xlCenter
                    .WrapText = True
                    .EntireRow.RowHeight = 90
                End With

                wkb.Save()
                wkb.Close(False)
                ex.Quit()
            Catch
                ' Excel tapılmadı və ya xəta var — ötür
            End Try

            ' Opening is offered only if the export actually produced the file.
            If IO.File.Exists(saveFileDialog.FileName) Then
                Dim result As DialogResult = MessageBox.Show(
                "Mallar Excel fayla çıxarıldı:" & vbCrLf & saveFileDialog.FileName & vbCrLf &
                "Faylı açmaq istəyirsiniz?",
                "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    Process.Start(saveFileDialog.FileName)
                End If
            End If

        Catch
            MessageBox.Show("Çıxarış zamanı xəta baş verdi.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Tab headers are hidden, so this label and the return button are the only way to move between
    ''' the report and the explanation page.
    ''' </summary>
    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles LabelControl2.Click
        XtraTabControl1.SelectedTabPage = XtraTabPage2

    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        XtraTabControl1.SelectedTabPage = XtraTabPage1

    End Sub

    Public Sub gridsaxla()

        Try

            Dim xmlFolder As String = System.IO.Path.GetDirectoryName(ps)
            If Not String.IsNullOrEmpty(xmlFolder) AndAlso Not System.IO.Directory.Exists(xmlFolder) Then
                System.IO.Directory.CreateDirectory(xmlFolder)
            End If
            ' The filter and search text are cleared before saving. This stops them from being
            ' stored with the layout and coming back next session.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(ps)
        Catch
        End Try
    End Sub

    Private Sub ambarqaliq_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        Try
            gridsaxla()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            ' The customization window lists hidden columns so they can be dragged back. Its
            ' caption is set afterwards because the window exists only once it is shown.
            GridView1.ShowCustomization()
            GridView1.CustomizationForm.Text = ("Sütun Seçimi")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Each keystroke filters the rows. Matching uses StartsWith on the product, barcode
            ' and code columns, as set in the designer. The built-in find panel is disabled, so
            ' this box is the only search input.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub
End Class
