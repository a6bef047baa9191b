Imports System.Data.SqlClient
Imports System.IO
Imports DbProcesses

''' <summary>
''' Shows one account's movement rows, bound through a binding source to the Carihereketqaliq table,
''' and restores the grid layout from an XML file when the form opens and saves it when the form
''' closes. The caller sets idcari before showing the form. The grid stays empty until "show all"
''' loads every row for that account, or the filter button loads only the rows between the two date
''' editors. Each load records in showsAll which mode was used, and the print handler reads showsAll to choose the
''' statement wording and parameters. Excel export and printing both use whatever rows the grid
''' currently holds, and a double-click opens the focused row's source document in another form.
''' </summary>
Public Class carihereketler
    ''' <summary>
    ''' Relative path, so the layout file is resolved against the process working directory.
    ''' </summary>
    Dim carihereketqaliq As String = "xml\carihereketqaliq.xml"
    ''' <summary>
    ''' Both dates are taken once, when the form is created, and are used to reset the date editors.
    ''' </summary>
    Dim tarix1 As Date = Date.Today
    Dim tarix2 As Date = Date.Today

    ''' <summary>
    ''' True after the show-all load and False after a date-filtered load; it starts False, so
    ''' printing uses the date-range wording until show-all has been used.
    ''' </summary>
    Public showsAll As Boolean
    ''' <summary>
    ''' Must be set before any load, because both fill queries receive it as the account key.
    ''' </summary>
    Public idcari As String
    Private Sub carihereketler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the layout file is missing or unreadable, the exception is swallowed and the
            ' designer layout stays; the throw also skips the two date assignments below, leaving
            ' the editors empty.
            GridControl1.MainView.RestoreLayoutFromXml(carihereketqaliq)
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2

        Catch ex As Exception

        End Try
    End Sub
    Private Sub carihereketler_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The filter and find text are cleared first so they are not written into the saved
            ' layout and reapplied on the next open.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = String.Empty
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(carihereketqaliq)


        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Print reads this flag to describe the statement as the full history rather than a
            ' date range.
            showsAll = True
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2
            ' ClearBeforeFill is set in the designer, so this replaces the earlier rows instead of
            ' appending to them.
            CarihereketqaliqTableAdapter.Fill(Setcarihereket.Carihereketqaliq, idcari)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            showsAll = False
            ' The editors' values are passed unchanged, together with idcari; showsAll is cleared first
            ' so a later print uses the date-range wording.
            CarihereketqaliqTableAdapter.FillBy1(Setcarihereket.Carihereketqaliq, DateEdit1.EditValue, DateEdit2.EditValue, idcari)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' An empty grid leaves without opening a dialog or showing a message.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.Filter = "xlsx files (*.xlsx)|*.xlsx"
            SaveFileDialog.FilterIndex = 2
            SaveFileDialog.RestoreDirectory = True
            If SaveFileDialog.ShowDialog() = DialogResult.OK Then
                ' With auto width off, the export keeps the grid's column widths instead of
                ' fitting them to a page width.
                GridView1.OptionsPrint.AutoWidth = False
                Dim filePath = SaveFileDialog.FileName
                GridView1.ExportToXlsx(filePath)

                ' Fayl əmələ gəldikdən sonra onu proqramdan açmaq
                If File.Exists(filePath) Then
                    Dim dialogValue As DialogResult = MessageBox.Show("Excel fayl hazırlandı " & filePath & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If dialogValue = DialogResult.Yes Then

                        ' Opens the file in whatever program is associated with .xlsx files.
                        Process.Start(filePath)
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
        Try
            Dim dosyaYolu As String = "c:\salam.txt"

            Dim logKlasoru As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gunluk Log")

            ' log klasörü yoksa oluşturmak
            If Not Directory.Exists(logKlasoru) Then
                Directory.CreateDirectory(logKlasoru)
            End If

            Dim logFileYolu As String = Path.Combine(logKlasoru, DateTime.Today.ToString("yyyy-MM-dd") & "-log.txt")

            File.AppendAllText(logFileYolu, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "] - " & Environment.NewLine)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        Try
            ' hereketebax reads the focused row, so an empty grid is left early.
            If GridView1.RowCount = 0 Then Exit Sub
            hereketebax()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView1.RowCount = 0 Then
                CustomMessageError.Show("Göstəriləcək məlumat yoxdur")
                Exit Sub
            Else
                ' The same binding source the grid uses is registered before the template loads,
                ' so the report reads the rows currently shown.
                Report1.RegisterData(CarihereketqaliqBindingSource, "Carihereketqaliq")
                Report1.Load("Raportlar\Satisrapor\Cari\carihereketler.frx")
                ' The template may lack this object, so each write to it below first checks for
                ' Nothing.
                Dim yektqaliq As FastReport.TextObject = Report1.FindObject("Text16")

                Dim qaliq_status As String = String.Empty
                Dim statusparametr As String = String.Empty

                ' Son satırın qalığını alın
                Dim qaliqvalue As Decimal = 0 ' Son satırın qalığını almaq üçün bir dəyişən yaradın
                If GridView1.RowCount > 0 Then
                    ' The final balance is the bakiye of the last grid row, so it reflects
                    ' whichever row the grid shows last.
                    qaliqvalue = Convert.ToDecimal(GridView1.GetRowCellValue(GridView1.RowCount - 1, "bakiye"))

                    ' Qalığın müsbət və ya mənfi olmasına əsasən status dəyərini təyin edin
                    If qaliqvalue < 0 Then
                        qaliq_status = "Alacaqlıdır."
                    ElseIf qaliqvalue > 0 Then
                        qaliq_status = "Borcludur."
                    Else
                        qaliq_status = "Qalıq Yoxdur."
                    End If


                    If showsAll = True Then
                        ' In show-all mode the start date comes from the first row, not from the
                        ' editors, which were reset to today.
                        Dim tarix1 As Date = Convert.ToDateTime(GridView1.GetRowCellValue(0, "tarix1"))
                        Dim tarix2 As Date = Convert.ToDateTime(GridView1.GetRowCellValue(GridView1.RowCount - 1, "tarix1"))
                        statusparametr = $"Bu tarixdən ({tarix1:yyyy-MM-dd}) bu günə qədər olan bütün fəaliyyətlər əks olunmuşdur." & vbCrLf &
                                        $"Balans vəziyyəti: {qaliq_status}" & vbCrLf & "Əgər bir sualınız yaranarsa, bizimlə əlaqə saxlamaqdan çəkinməyin."

                        If yektqaliq IsNot Nothing Then
                            yektqaliq.Text = "Bütün nəticələr göstərilir"
                        End If

                        ' The range parameters are blanked so that the template shows no dates or
                        ' day count for a full history.
                        Report1.SetParameterValue("tarix1", "")
                        Report1.SetParameterValue("tarix2", "")
                        Report1.SetParameterValue("gunsay", "")
                    Else
                        Dim tarix1 As Date = DateEdit1.DateTime
                        Dim tarix2 As Date = DateEdit2.DateTime
                        ' The end day is not counted: the 1st to the 10th of a month gives 9, and
                        ' equal dates give 0.
                        Dim gunsay As Integer = (tarix2 - tarix1).Days
                        statusparametr = $"Bu tarixdən ({tarix1:yyyy-MM-dd}) bu tarixə qədər ({tarix2:yyyy-MM-dd}) olan əməliyyatlar göstərilir." & vbCrLf &
                                        $"Gün sayı: {gunsay} gün." & vbCrLf & "Əgər bir sualınız yaranarsa, bizimlə əlaqə saxlamaqdan çəkinməyin."

                        If yektqaliq IsNot Nothing Then
                            yektqaliq.Text = "Seçilmiş tarix aralığındakı nəticələr göstərilir"
                        End If

                        Report1.SetParameterValue("tarix1", tarix1.ToString("yyyy-MM-dd"))
                        Report1.SetParameterValue("tarix2", tarix2.ToString("yyyy-MM-dd"))
                        Report1.SetParameterValue("gunsay", gunsay.ToString() & " gün")
                    End If

                    Report1.SetParameterValue("statusparametr", statusparametr)

                    Dim toplammedaxil As Decimal = 0
                    Dim toplammexaric As Decimal = 0

                    ' Totals are summed from the grid rows rather than taken from the footer
                    ' summaries; a null or DBNull cell adds nothing, so a row holding only one of
                    ' the two amounts still counts toward the other total.
                    For i As Integer = 0 To GridView1.RowCount - 1
                        Dim medaxilValue = GridView1.GetRowCellValue(i, "medaxil")
                        Dim mexaricValue = GridView1.GetRowCellValue(i, "mexaric")

                        ' Əgər dəyər DBNull və ya null-dirsə, sıfır əlavə edin
                        If IsDBNull(medaxilValue) OrElse medaxilValue Is Nothing Then
                            toplammedaxil += 0
                        Else
                            toplammedaxil += Convert.ToDecimal(medaxilValue)
                        End If

                        If IsDBNull(mexaricValue) OrElse mexaricValue Is Nothing Then
                            toplammexaric += 0
                        Else
                            toplammexaric += Convert.ToDecimal(mexaricValue)
                        End If
                    Next

                    ' Amounts are passed as two-decimal strings, so 1234.5 becomes 1234.50.
                    Report1.SetParameterValue("toplammedaxil", toplammedaxil.ToString("0.00"))
                    Report1.SetParameterValue("toplammexaric", toplammexaric.ToString("0.00"))

                    Report1.SetParameterValue("yekunqaliq", qaliqvalue.ToString("0.00"))
                    Report1.SetParameterValue("yekunstatus", qaliq_status)
                    Report1.Show()
                End If
            End If
        Catch ex As Exception
            ' Unlike the other handlers in this form, print failures are shown to the user.
            MessageBox.Show("Xeta: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the focused row's source document: the value of idherekettip picks the form. The
    ''' invoice forms are filled by idqaime with their header and line tables, and the two payment
    ''' forms are filled by the row id. Each form is shown modally and disposed after it closes, and
    ''' a value that matches no branch does nothing.
    ''' </summary>
    Public Sub hereketebax()
        Try
            ' These values are read as strings and compared with numbers below, which relies on
            ' Visual Basic's implicit conversion.
            Dim idhernovu As String = GridView1.GetFocusedRow()("idherekettip")
            Dim qaimeid As String = Convert.ToString(GridView1.GetFocusedRow()("idqaime"))
            Dim idhereket As String = GridView1.GetFocusedRow()("id")


            If idhernovu = 1015 Then
                alisqaytarma.IsNewInvoice = False
                ' The header and line tables are both filtered by the same invoice id, so the
                ' dialog shows that single document.
                alisqaytarma.QaimelerTableAdapter.FillBy(alisqaytarma.Setalis.Qaimeler, qaimeid)
                alisqaytarma.MalhereketTableAdapter.FillBy(alisqaytarma.Setalis.malhereket, qaimeid)
                alisqaytarma.SimpleButton3.Enabled = True
                alisqaytarma.SimpleButton4.Enabled = True
                alisqaytarma.ShowDialog()
                alisqaytarma.Dispose()

            ElseIf idhernovu = 1 Then
                alisfaktura.IsNewInvoice = False
                alisfaktura.QaimelerTableAdapter.FillBy(alisfaktura.Setalis.Qaimeler, qaimeid)
                alisfaktura.MalhereketTableAdapter.FillBy(alisfaktura.Setalis.malhereket, qaimeid)
                alisfaktura.SimpleButton3.Enabled = True
                alisfaktura.SimpleButton4.Enabled = True
                alisfaktura.ShowDialog()
                alisfaktura.Dispose()
            ElseIf idhernovu = 2 Then
                yenisatisfaktura.IsNewInvoice = False
                yenisatisfaktura.QaimelerTableAdapter.FillBy(yenisatisfaktura.Setperakende.Qaimeler, qaimeid)
                yenisatisfaktura.PerakendemalhereketTableAdapter.FillBy3(yenisatisfaktura.Setperakende.Perakendemalhereket, qaimeid)
                yenisatisfaktura.SimpleButton3.Enabled = True
                yenisatisfaktura.SimpleButton4.Enabled = True
                yenisatisfaktura.ShowDialog()
                yenisatisfaktura.Dispose()

            ElseIf idhernovu = 1016 Then
                satisqaytarma.IsNewInvoice = False
                satisqaytarma.QaimelerTableAdapter.FillBy(satisqaytarma.Setalis.Qaimeler, qaimeid)
                satisqaytarma.MalhereketTableAdapter.FillBy(satisqaytarma.Setalis.malhereket, qaimeid)
                satisqaytarma.SimpleButton3.Enabled = True
                satisqaytarma.SimpleButton4.Enabled = True
                satisqaytarma.ShowDialog()
                satisqaytarma.Dispose()

            ElseIf idhernovu = 1009 Then
                ' The payment forms are keyed by the movement id, not by the invoice id.
                medaxil.HereketlerTableAdapter.FillBy(medaxil.Setodemeler.hereketler, idhereket)
                medaxil.ShowDialog()
                medaxil.Dispose()

            ElseIf idhernovu = 1010 Then
                mexaric1.HereketlerTableAdapter.FillBy(mexaric1.Setodemeler.hereketler, idhereket)
                mexaric1.ShowDialog()
                mexaric1.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub DizaynEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DizaynEtToolStripMenuItem.Click
        Try
            ' Uses the same registration and template as printing, so the designer sees the real
            ' field list; no parameters are set here.
            Report1.RegisterData(CarihereketqaliqBindingSource, "Carihereketqaliq")
            Report1.Load("Raportlar\Satisrapor\Cari\carihereketler.frx")
            Report1.Design()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

End Class
