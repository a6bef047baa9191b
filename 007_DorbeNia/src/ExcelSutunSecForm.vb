Imports OfficeOpenXml
Imports System.Threading
Imports DevExpress.Utils.MVVM.Services
Imports DevExpress.XtraEditors
Imports System.Threading.Tasks
Imports DevExpress.XtraGrid

''' <summary>
''' Dialog that picks spreadsheet columns and feeds each row into one of two invoice forms. The
''' caller sets ExcelColumnNames, Worksheet and either MainForm or MainFormObject before showing it.
''' Load fills the combos and reads the last row. Confirm validates the choices, turns them into
''' 1-based column numbers and starts LoadExcelDataAsync. That method walks the rows on a worker
''' thread and passes every grid change back through Invoke.
''' </summary>
Public Class ExcelSutunSecForm
    ''' <summary>
    ''' Header texts in sheet column order; an entry's position plus one becomes the EPPlus column
    ''' number, so this list must start at column A and keep the sheet's order.
    ''' </summary>
    Public Property ExcelColumnNames As List(Of String)
    ''' <summary>
    ''' Read cell by cell during the import; its Dimension sets _endRow in Load, so it must be
    ''' assigned before the form loads.
    ''' </summary>
    Public Property Worksheet As ExcelWorksheet
    ''' <summary>
    ''' First data row, 1-based; the default 2 treats row 1 as the header row.
    ''' </summary>
    Public Property StartRow As Integer = 2
    ''' <summary>
    ''' Last used row of the sheet, captured in Load; it stays 0 when no worksheet was given.
    ''' </summary>
    Private _endRow As Integer
    ''' <summary>
    ''' Purchase invoice target; when it is set, every branch below uses it and ignores
    ''' MainFormObject.
    ''' </summary>
    Public Property MainForm As alisfaktura
    ''' <summary>
    ''' Used only when MainForm is Nothing; rows sent here are always added as new lines.
    ''' </summary>
    Public Property MainFormObject As yenisatisfaktura
    ''' <summary>
    ''' Header names taken from the combos on confirm; Nothing when a combo has no selection.
    ''' </summary>
    Public SelectedBarkodColumn As String
    Public SelectedMiqdarColumn As String
    Public SelectedQiymetColumn As String
    Public SelectedSatisqiymetColumn As String
    ''' <summary>
    ''' 1-based column numbers derived from the names; for quantity, price and sale price, 0 means
    ''' the column is not read and its value stays 0 for every row.
    ''' </summary>
    Public BarkodColIndex As Integer
    Public MiqdarColIndex As Integer
    Public QiymetColIndex As Integer
    Public SatisqiymetColIndex As Integer
    ''' <summary>
    ''' Each combo gets its own list copy through ToList. Combos bound to one shared list object
    ''' would share one currency manager, so picking a column in one would move the others.
    ''' </summary>
    Private Sub ExcelSutunSecForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ExcelColumnNames IsNot Nothing AndAlso ExcelColumnNames.Count > 0 Then
            ComboBoxBarkod.DataSource = ExcelColumnNames.ToList()
            ComboBoxMiqdar.DataSource = ExcelColumnNames.ToList()
            ComboBoxQiymet.DataSource = ExcelColumnNames.ToList()
            ComboBoxsatisqiymet.DataSource = ExcelColumnNames.ToList()
        End If
        ' Progress controls stay hidden until the user confirms.
        ProgressBar1.Visible = False
        LabelProgress.Visible = False
        If Worksheet IsNot Nothing AndAlso Worksheet.Dimension IsNot Nothing Then
            ' End.Row is the last row containing data, so trailing blank rows are not visited.
            _endRow = Worksheet.Dimension.End.Row
        End If
    End Sub

    ''' <summary>
    ''' Confirm: validates the choices, prepares the column numbers and progress bar, then hands off
    ''' to the background import.
    ''' </summary>
    Private Sub ButtonLoadExcel_Click(sender As Object, e As EventArgs) Handles ButtonLoadExcel.Click
        SelectedBarkodColumn = ComboBoxBarkod.SelectedItem?.ToString()
        SelectedMiqdarColumn = ComboBoxMiqdar.SelectedItem?.ToString()
        SelectedQiymetColumn = ComboBoxQiymet.SelectedItem?.ToString()
        SelectedSatisqiymetColumn = ComboBoxsatisqiymet.SelectedItem?.ToString()
        ' Only the barcode column is mandatory; the other three may be left unselected.
        If String.IsNullOrEmpty(SelectedBarkodColumn) Then
            MessageBox.Show("Zəhmət olmasa barkod sütununu seçin.", "Xəbərdarlıq")
            Return
        End If
        ' Pairwise check of all four choices, skipping empty ones, so one column can't fill two
        ' roles. Example: barcode "A" and quantity "A" is rejected, while quantity and price both
        ' empty is allowed.
        If (Not String.IsNullOrEmpty(SelectedMiqdarColumn) AndAlso SelectedBarkodColumn = SelectedMiqdarColumn) OrElse
        (Not String.IsNullOrEmpty(SelectedQiymetColumn) AndAlso SelectedBarkodColumn = SelectedQiymetColumn) OrElse
        (Not String.IsNullOrEmpty(SelectedSatisqiymetColumn) AndAlso SelectedBarkodColumn = SelectedSatisqiymetColumn) OrElse
        (Not String.IsNullOrEmpty(SelectedMiqdarColumn) AndAlso Not String.IsNullOrEmpty(SelectedQiymetColumn) AndAlso SelectedMiqdarColumn = SelectedQiymetColumn) OrElse
        (Not String.IsNullOrEmpty(SelectedMiqdarColumn) AndAlso Not String.IsNullOrEmpty(SelectedSatisqiymetColumn) AndAlso SelectedMiqdarColumn = SelectedSatisqiymetColumn) OrElse
        (Not String.IsNullOrEmpty(SelectedQiymetColumn) AndAlso Not String.IsNullOrEmpty(SelectedSatisqiymetColumn) AndAlso SelectedQiymetColumn = SelectedSatisqiymetColumn) Then

            MessageBox.Show("Sütun seçimləri eyni ola bilməz. Zəhmət olmasa fərqli sütunlar seçin.", "Xəbərdarlıq")
            Return
        End If
        If Worksheet Is Nothing Then

            MessageBox.Show("Worksheet tapılmadı.", "Xəbərdarlıq")
            Return
        End If
        ' Either target form is enough; MainForm wins when both are set.
        If MainForm Is Nothing AndAlso MainFormObject Is Nothing Then

            MessageBox.Show("Referans yoxdur.", "Xəbərdarlıq")
            Return
        End If
        ' IndexOf is 0-based and EPPlus columns are 1-based, so the third header gives IndexOf 2
        ' and column 3.
        BarkodColIndex = ExcelColumnNames.IndexOf(SelectedBarkodColumn) + 1
        If Not String.IsNullOrEmpty(SelectedMiqdarColumn) Then
            MiqdarColIndex = ExcelColumnNames.IndexOf(SelectedMiqdarColumn) + 1
        Else
            ' 0 tells the import loop to skip this column and keep the value at 0.
            MiqdarColIndex = 0
        End If
        If Not String.IsNullOrEmpty(SelectedQiymetColumn) Then
            QiymetColIndex = ExcelColumnNames.IndexOf(SelectedQiymetColumn) + 1
        Else
            QiymetColIndex = 0
        End If
        If Not String.IsNullOrEmpty(SelectedSatisqiymetColumn) Then
            SatisqiymetColIndex = ExcelColumnNames.IndexOf(SelectedSatisqiymetColumn) + 1
        Else
            SatisqiymetColIndex = 0
        End If
        ProgressBar1.Value = 0
        ' One step per row, both ends included: StartRow 2 and _endRow 11 give 10 steps. A
        ' negative result is clamped to 0, and then the loop has nothing to visit.
        ProgressBar1.Maximum = _endRow - StartRow + 1
        If ProgressBar1.Maximum < 0 Then
            ProgressBar1.Maximum = 0
        End If
        ProgressBar1.Visible = True
        LabelProgress.Visible = True
        LabelProgress.Text = "Yüklənir..."
        ' Both buttons are disabled while the worker writes to the grids; they are re-enabled on
        ' the completion path.
        ButtonLoadExcel.Enabled = False
        ButtonCancel.Enabled = False
        ' Async Sub that isn't awaited, so the click handler returns at once and the UI keeps
        ' painting; errors are caught inside the method itself.
        LoadExcelDataAsync()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the row loop on a thread-pool thread via Task.Run. Each grid or progress change goes
    ''' through Me.Invoke, which blocks the worker until the UI thread has applied it, so lines
    ''' arrive in sheet order. After the Await, execution resumes on the UI thread.
    ''' </summary>
    Private Async Sub LoadExcelDataAsync()
        Try
            Await Task.Run(Sub()
                               ' Visits rows StartRow through _endRow inclusive.
                               For row As Integer = StartRow To _endRow

                                   Dim barkodValue = Worksheet.Cells(row, BarkodColIndex).Value

                                   ' Rows with an empty barcode skip the progress increment too.
                                   ' With 10 rows and 2 blank barcodes, the bar ends at 8/10.
                                   If barkodValue Is Nothing Then
                                       Continue For
                                   End If

                                   ' Trimming lets " 123 " match the product barcode "123".
                                   Dim barkod As String = barkodValue.ToString().Trim()

                                   If String.IsNullOrEmpty(barkod) Then
                                       Continue For
                                   End If

                                   ' TryParse uses the current culture and leaves 0 when the text
                                   ' isn't a number. Blank, missing and unreadable quantities all
                                   ' become 0.
                                   Dim miqdar As Decimal = 0
                                   If MiqdarColIndex > 0 Then
                                       Dim miqdarValue = Worksheet.Cells(row, MiqdarColIndex).Value
                                       If miqdarValue IsNot Nothing Then
                                           Decimal.TryParse(miqdarValue.ToString(), miqdar)
                                       End If
                                   End If

                                   Dim qiymet As Decimal = 0
                                   If QiymetColIndex > 0 Then
                                       Dim qiymetValue = Worksheet.Cells(row, QiymetColIndex).Value
                                       If qiymetValue IsNot Nothing Then
                                           Decimal.TryParse(qiymetValue.ToString(), qiymet)
                                       End If
                                   End If

                                   Dim satisqiymet As Decimal = 0
                                   If SatisqiymetColIndex > 0 Then
                                       Dim satisqiymetValue = Worksheet.Cells(row, SatisqiymetColIndex).Value
                                       If satisqiymetValue IsNot Nothing Then
                                           Decimal.TryParse(satisqiymetValue.ToString(), satisqiymet)
                                       End If
                                   End If

                                   ' Fills the product lookup table with matches for this barcode
                                   ' and returns the match count. MehsulaxtarBindingSource.Current
                                   ' then supplies the product used below.
                                   Dim RecCount As Integer = 0
                                   Me.Invoke(Sub()
                                                 If MainForm IsNot Nothing Then
                                                     RecCount = MainForm.MehsulaxtarTableAdapter.FillBy(MainForm.Setalis.mehsulaxtar, barkod)
                                                 Else
                                                     RecCount = MainFormObject.MehsulaxtarTableAdapter.Fill(MainFormObject.Setperakende.mehsulaxtar, barkod)
                                                 End If
                                             End Sub)

                                   ' Unknown barcodes add nothing to the grid but still advance
                                   ' the progress bar.
                                   If RecCount <> 0 Then

                                       If MainForm IsNot Nothing Then
                                           ' With CheckEdit2 checked, a barcode already in the
                                           ' invoice is merged into its line instead of adding a
                                           ' new one; Find returns -1 when it is absent.
                                           If MainForm.CheckEdit2.Checked Then
                                               Dim hfsd As Integer = MainForm.MalhereketBindingSource.Find("barkod", barkod)
                                               If hfsd = -1 Then
                                                   Me.Invoke(Sub()
                                                                 ' Adds a new line, fills the product identity from
                                                                 ' the lookup result, and then commits with
                                                                 ' UpdateCurrentRow.
                                                                 MainForm.GridView1.AddNewRow()
                                                                 MainForm.GridView1.SetFocusedRowCellValue("idmal", MainForm.MehsulaxtarBindingSource.Current("id"))
                                                                 MainForm.GridView1.SetFocusedRowCellValue("mehsulad", MainForm.MehsulaxtarBindingSource.Current("mehsul"))
                                                                 MainForm.GridView1.SetFocusedRowCellValue("barkod", MainForm.MehsulaxtarBindingSource.Current("barkod"))
                                                                 If MiqdarColIndex > 0 Then
                                                                     MainForm.GridView1.SetFocusedRowCellValue("miqdar", miqdar)
                                                                 End If
                                                                 If QiymetColIndex > 0 Then
                                                                     ' The sheet price is used only when positive;
                                                                     ' otherwise the product's aqiymet applies. A price
                                                                     ' cell of "0" or text therefore falls back to
                                                                     ' aqiymet. Nothing is written unless a price column
                                                                     ' was chosen.
                                                                     If qiymet > 0 Then
                                                                         MainForm.GridView1.SetFocusedRowCellValue("qiymet", qiymet)
                                                                     Else
                                                                         MainForm.GridView1.SetFocusedRowCellValue("qiymet", MainForm.MehsulaxtarBindingSource.Current("aqiymet"))
                                                                     End If
                                                                 End If
                                                                 If SatisqiymetColIndex > 0 Then
                                                                     MainForm.GridView1.SetFocusedRowCellValue("satisqiymet", satisqiymet)
                                                                 End If
                                                                 MainForm.GridView1.UpdateCurrentRow()
                                                             End Sub)
                                               Else
                                                   Me.Invoke(Sub()
                                                                 ' Moves to the matched line so the focused-row reads
                                                                 ' and writes below act on it.
                                                                 MainForm.MalhereketBindingSource.Position = hfsd
                                                                 If MiqdarColIndex > 0 Then
                                                                     ' Quantities add up: an existing 5 plus a sheet
                                                                     ' value of 3 gives 8. A non-positive sheet price
                                                                     ' leaves the existing price untouched, with no
                                                                     ' aqiymet fallback here.
                                                                     Dim currentMiqdar As Decimal = Convert.ToDecimal(MainForm.GridView1.GetFocusedRowCellValue("miqdar"))
                                                                     MainForm.GridView1.SetFocusedRowCellValue("miqdar", currentMiqdar + miqdar)
                                                                 End If
                                                                 If QiymetColIndex > 0 Then
                                                                     If qiymet > 0 Then
                                                                         MainForm.GridView1.SetFocusedRowCellValue("qiymet", qiymet)
                                                                     End If
                                                                 End If
                                                                 If SatisqiymetColIndex > 0 Then
                                                                     ' Sale price is written as read, so 0 is written
                                                                     ' when the cell is blank or unreadable.
                                                                     MainForm.GridView1.SetFocusedRowCellValue("satisqiymet", satisqiymet)
                                                                 End If
                                                                 MainForm.GridView1.UpdateCurrentRow()
                                                             End Sub)
                                               End If
                                           Else
                                               ' With merging off, every matched row becomes its
                                               ' own line, so a repeated barcode gives separate
                                               ' lines.
                                               Me.Invoke(Sub()
                                                             MainForm.GridView1.AddNewRow()
                                                             MainForm.GridView1.SetFocusedRowCellValue("idmal", MainForm.MehsulaxtarBindingSource.Current("id"))
                                                             MainForm.GridView1.SetFocusedRowCellValue("mehsulad", MainForm.MehsulaxtarBindingSource.Current("mehsul"))
                                                             MainForm.GridView1.SetFocusedRowCellValue("barkod", MainForm.MehsulaxtarBindingSource.Current("barkod"))
                                                             If QiymetColIndex > 0 Then
                                                                 If qiymet > 0 Then
                                                                     MainForm.GridView1.SetFocusedRowCellValue("qiymet", qiymet)
                                                                 Else
                                                                     MainForm.GridView1.SetFocusedRowCellValue("qiymet", MainForm.MehsulaxtarBindingSource.Current("aqiymet"))
                                                                 End If
                                                             End If
                                                             If MiqdarColIndex > 0 Then
                                                                 MainForm.GridView1.SetFocusedRowCellValue("miqdar", miqdar)
                                                             End If
                                                             If SatisqiymetColIndex > 0 Then
                                                                 MainForm.GridView1.SetFocusedRowCellValue("satisqiymet", satisqiymet)
                                                             End If
                                                             MainForm.GridView1.UpdateCurrentRow()
                                                         End Sub)
                                           End If
                                       Else
                                           ' The sales invoice has no merge option: each matched
                                           ' row adds a new line with the same price fallback as
                                           ' above.
                                           Me.Invoke(Sub()
                                                         MainFormObject.GridView1.AddNewRow()
                                                         MainFormObject.GridView1.SetFocusedRowCellValue("idmal", MainFormObject.MehsulaxtarBindingSource.Current("id"))
                                                         MainFormObject.GridView1.SetFocusedRowCellValue("mehsulad", MainFormObject.MehsulaxtarBindingSource.Current("mehsul"))
                                                         MainFormObject.GridView1.SetFocusedRowCellValue("barkod", MainFormObject.MehsulaxtarBindingSource.Current("barkod"))
                                                         If QiymetColIndex > 0 Then
                                                             If qiymet > 0 Then
                                                                 MainFormObject.GridView1.SetFocusedRowCellValue("qiymet", qiymet)
                                                             Else
                                                                 MainFormObject.GridView1.SetFocusedRowCellValue("qiymet", MainFormObject.MehsulaxtarBindingSource.Current("aqiymet"))
                                                             End If
                                                         End If
                                                         If MiqdarColIndex > 0 Then
                                                             MainFormObject.GridView1.SetFocusedRowCellValue("miqdar", miqdar)
                                                         End If
                                                         If SatisqiymetColIndex > 0 Then
                                                             MainFormObject.GridView1.SetFocusedRowCellValue("satisqiymet", satisqiymet)
                                                         End If
                                                         MainFormObject.GridView1.UpdateCurrentRow()
                                                     End Sub)
                                       End If
                                   End If
                                   ' Pauses 3 ms per row, so 1000 rows take at least 3 seconds.
                                   Thread.Sleep(3)
                                   Me.Invoke(Sub()
                                                 ProgressBar1.Increment(1)
                                                 ' Shows processed rows against the total, e.g.
                                                 ' "Yüklənir... 7 / 10".
                                                 LabelProgress.Text = $"Yüklənir... {ProgressBar1.Value} / {ProgressBar1.Maximum} (İşlənmiş məhsul sayı)"
                                             End Sub)
                               Next
                           End Sub)
            ' Runs only after every row is done. On a form shown with ShowDialog, setting
            ' DialogResult closes it.
            Me.Invoke(Sub()
                          LabelProgress.Text = "Əməliyyat tamamlandı!"
                          ButtonLoadExcel.Enabled = True
                          ButtonCancel.Enabled = True
                          Me.DialogResult = DialogResult.OK
                      End Sub)
        Catch ex As Exception
            ' Any exception, including one from a lookup or an Invoke, ends the import early;
            ' lines already added stay in the grid.
            MessageBox.Show("Xəta: " & ex.Message, "Səhv")
            Me.DialogResult = DialogResult.Cancel
        End Try
    End Sub
End Class
