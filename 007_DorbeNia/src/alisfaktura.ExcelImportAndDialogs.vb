Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraEditors
Imports OfficeOpenXml

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the Excel purchase import: reads the header row of the first worksheet, asks which
    ''' columns to use, then walks the data rows inside a modal progress dialog and shows the
    ''' inserted, updated and skipped totals at the end.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Try
            Dim op As New OpenFileDialog With {
                .Filter = "Excel Files|*.xlsx;*.xlsm",
                .Title = "Excel-dən Alış İdxalı"
            }
            If op.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim path As String = op.FileName
            ' Checked again after the dialog so that a path which no longer exists gets a plain
            ' message instead of an EPPlus exception.
            If Not File.Exists(path) Then MessageBox.Show("Fayl tapılmadı.") : Exit Sub

            Using pkg As New ExcelPackage(New FileInfo(path))
                Dim ws = pkg.Workbook.Worksheets.FirstOrDefault()
                ' Dimension is Nothing when the sheet has no used cells, so a blank first sheet
                ' stops here.
                If ws Is Nothing OrElse ws.Dimension Is Nothing Then
                    MessageBox.Show("Excel səhifəsi tapılmadı və ya boşdur.") : Exit Sub
                End If
                ' Only the first row is read as headers; every column up to the last used one gets
                ' an entry, so list index i always stands for sheet column i + 1.
                Dim lastCol = ws.Dimension.End.Column
                Dim headers As New List(Of String)()
                For c As Integer = 1 To lastCol
                    Dim h = Convert.ToString(ws.Cells(1, c).Value)?.Trim()
                    ' Blank header cells still need a name to appear in the mapping dialog, so
                    ' column 3 with no header becomes "Sutun3".
                    If String.IsNullOrEmpty(h) Then h = "Sutun" & c.ToString()
                    headers.Add(h)
                Next
                Using mapF As New ExcelSutunSecAlisForm(headers)
                    If mapF.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                    Dim hBarkod = mapF.BarkodHeader, hQiymet = mapF.QiymetHeader, hSatis = mapF.SatisHeader
                    Dim hEdv = mapF.EdvHeader, hMiqdar = mapF.MiqdarHeader
                    ' FindIndex returns -1 when nothing matches, so +1 gives 0 and the check below
                    ' rejects it; with duplicate headers the first matching column is always used.
                    Dim barkodCol = headers.FindIndex(Function(h) h.Equals(hBarkod, StringComparison.OrdinalIgnoreCase)) + 1
                    If barkodCol <= 0 Then MessageBox.Show("Barkod sütunu tapılmadı.") : Exit Sub
                    ' Optional columns end up as -1 when left blank or 0 when the name is not
                    ' found; both fail the "> 0" tests below, so that value stays 0.0 for every
                    ' row.
                    Dim qiymetCol = If(String.IsNullOrWhiteSpace(hQiymet), -1, headers.FindIndex(Function(h) h.Equals(hQiymet, StringComparison.OrdinalIgnoreCase)) + 1)
                    Dim satisCol = If(String.IsNullOrWhiteSpace(hSatis), -1, headers.FindIndex(Function(h) h.Equals(hSatis, StringComparison.OrdinalIgnoreCase)) + 1)
                    Dim edvCol = If(String.IsNullOrWhiteSpace(hEdv), -1, headers.FindIndex(Function(h) h.Equals(hEdv, StringComparison.OrdinalIgnoreCase)) + 1)
                    Dim miqdarCol = If(String.IsNullOrWhiteSpace(hMiqdar), -1, headers.FindIndex(Function(h) h.Equals(hMiqdar, StringComparison.OrdinalIgnoreCase)) + 1)
                    ' Row 1 holds the headers, so data starts at row 2; with data ending at row 11
                    ' the progress dialog gets a total of 10.
                    Dim startRow = 2 : Dim endRow = ws.Dimension.End.Row
                    Dim insertedCount = 0 : Dim updatedCount = 0 : Dim skippedCount = 0

                    ' The row loop (ExcelImportRowLoop.ImportRows) runs on the UI thread from the dialog's Shown event and
                    ' fills the counters, so they are final once ShowDialog below returns.
                    Dim state As New ExcelImportRowLoop With {.BarcodeHeader = hBarkod, .PurchasePriceHeader = hQiymet, .SalePriceHeader = hSatis, .VatHeader = hEdv,
                                             .StartRow = startRow, .EndRow = endRow, .BarcodeColumn = barkodCol,
                                             .PurchasePriceColumn = qiymetCol, .SalePriceColumn = satisCol, .VatColumn = edvCol, .QuantityColumn = miqdarCol,
                                             .Target = New ExcelImportTarget(Nothing) With {.Worksheet = ws, .Invoice = Me}}
                    Using prg As New ImportProgressAlisForm(endRow - startRow + 1, "Alış idxalı gedir...", AddressOf state.ImportRows)
                        ' Blocks until the loop has run and the dialog closed.
                        prg.ShowDialog(Me)
                    End Using
                    insertedCount = state.InsertedCount : updatedCount = state.UpdatedCount : skippedCount = state.SkippedCount

                    MessageBox.Show($"İdxal tamamlandı.{Environment.NewLine}Əlavə: {insertedCount}{Environment.NewLine}Yenilənən: {updatedCount}{Environment.NewLine}Atlanan: {skippedCount}",
                                    "Alış idxalı", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using
            End Using
        Catch ex As Exception
            ' Catches failures outside the row loop, such as a file that EPPlus cannot open.
            MessageBox.Show("Xəta: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the invoice grid to an .xlsx file and offers to open it; with an empty grid nothing
    ''' happens.
    ''' </summary>
    Private Sub ExcelYaradToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelYaradToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
            Else
                Dim filePath As String
                Dim saveDialog As New SaveFileDialog()
                saveDialog.Filter = "xlsx files (*.xlsx)|*.xlsx"
                saveDialog.FilterIndex = 2
                saveDialog.RestoreDirectory = True
                If saveDialog.ShowDialog() = DialogResult.OK Then
                    ' Turning AutoWidth off lets exported columns keep their own widths instead of
                    ' being fitted to a page width.
                    GridView1.OptionsPrint.AutoWidth = False
                    filePath = saveDialog.FileName
                    GridView1.ExportToXlsx(filePath)
                    ' The open prompt appears only when the export really produced the file.
                    If File.Exists(filePath) Then
                        Dim result As DialogResult = CustomMessageBox.Show("Excel fayla yaradıldı " & filePath & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?")
                        ' Process.Start with a file path opens it in the program associated with
                        ' .xlsx.
                        If result = DialogResult.Yes Then Process.Start(filePath)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
    End Sub

    ''' <summary>
    ''' Modal three-way choice shown when an invoice has unsaved changes; Discard and Save both
    ''' return OK, so callers must read SelectedAction to tell them apart, while Stay returns
    ''' Cancel.
    ''' </summary>
    Private Class UnsavedInvoiceCloseDialog
        Inherits Form

        ''' <summary>
        ''' The default is StayOnInvoice, so closing the dialog with the title-bar button also means
        ''' staying.
        ''' </summary>
        Public Property SelectedAction As UnsavedInvoiceCloseAction = UnsavedInvoiceCloseAction.StayOnInvoice

        Public Sub New()
            BuildUi()
        End Sub

        Private Sub BuildUi()
            Text = ""
            ShowIcon = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ' With scaling off, the fixed pixel layout below is used exactly as written on every
            ' DPI setting.
            AutoScaleMode = Windows.Forms.AutoScaleMode.None
            BackColor = Color.FromArgb(248, 250, 252)
            ClientSize = New Size(640, 304)

            Dim header As New Panel With {
                .BackColor = Color.FromArgb(15, 23, 42),
                .Dock = DockStyle.Top,
                .Height = 96
            }
            Dim lblTitle As New Label With {
                .AutoSize = False,
                .BackColor = header.BackColor,
                .Font = New Font("Segoe UI", 15.5F, FontStyle.Bold),
                .ForeColor = Color.White,
                .Location = New Point(28, 24),
                .Size = New Size(580, 34),
                .Text = "Fakturada saxlanmamış dəyişiklik var"
            }
            Dim lblInfo As New Label With {
                .AutoSize = False,
                .BackColor = header.BackColor,
                .Font = New Font("Segoe UI", 10.5F, FontStyle.Regular),
                .ForeColor = Color.FromArgb(203, 213, 225),
                .Location = New Point(30, 60),
                .Size = New Size(580, 24),
                .Text = "Çıxmazdan əvvəl nə edəcəyinizi seçin."
            }
            header.Controls.Add(lblTitle)
            header.Controls.Add(lblInfo)

            Dim accent As New Panel With {
                .BackColor = Color.FromArgb(245, 158, 11),
                .Dock = DockStyle.Top,
                .Height = 5
            }

            ' Placed at y = 118, below the 96-pixel header and the 5-pixel accent strip.
            Dim warningPanel As New Panel With {
                .BackColor = Color.White,
                .BorderStyle = BorderStyle.FixedSingle,
                .Location = New Point(24, 118),
                .Size = New Size(592, 86)
            }
            Dim warningText As New Label With {
                .AutoSize = False,
                .Font = New Font("Segoe UI", 11.0F, FontStyle.Regular),
                .ForeColor = Color.FromArgb(75, 85, 99),
                .Location = New Point(20, 14),
                .Size = New Size(548, 56),
                .Text = "Dəyişiklikləri yadda saxlaya, yadda saxlamadan çıxa və ya fakturada qala bilərsiniz.",
                .TextAlign = ContentAlignment.MiddleLeft
            }
            warningPanel.Controls.Add(warningText)

            Dim btnDiscard As New Button With {
                .BackColor = Color.White,
                .FlatStyle = FlatStyle.Flat,
                .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
                .ForeColor = Color.FromArgb(185, 28, 28),
                .Location = New Point(24, 234),
                .Size = New Size(196, 42),
                .Text = "Yadda saxlamadan çıx",
                .UseVisualStyleBackColor = False
            }
            btnDiscard.FlatAppearance.BorderColor = Color.FromArgb(252, 165, 165)

            Dim btnStay As New Button With {
                .BackColor = Color.White,
                .FlatStyle = FlatStyle.Flat,
                .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
                .ForeColor = Color.FromArgb(30, 64, 175),
                .Location = New Point(236, 234),
                .Size = New Size(154, 42),
                .Text = "Fakturada qal",
                .UseVisualStyleBackColor = False
            }
            btnStay.FlatAppearance.BorderColor = Color.FromArgb(191, 219, 254)

            Dim btnSaveAndClose As New Button With {
                .BackColor = Color.FromArgb(37, 99, 235),
                .FlatStyle = FlatStyle.Flat,
                .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
                .ForeColor = Color.White,
                .Location = New Point(406, 234),
                .Size = New Size(210, 42),
                .Text = "Yadda saxla və çıx",
                .UseVisualStyleBackColor = False
            }
            btnSaveAndClose.FlatAppearance.BorderSize = 0

            AddHandler btnDiscard.Click, Sub()
                                             SelectedAction = UnsavedInvoiceCloseAction.DiscardAndClose
                                             DialogResult = DialogResult.OK
                                             Close()
                                         End Sub
            AddHandler btnStay.Click, Sub()
                                          SelectedAction = UnsavedInvoiceCloseAction.StayOnInvoice
                                          DialogResult = DialogResult.Cancel
                                          Close()
                                      End Sub
            AddHandler btnSaveAndClose.Click, Sub()
                                                  SelectedAction = UnsavedInvoiceCloseAction.SaveAndClose
                                                  DialogResult = DialogResult.OK
                                                  Close()
                                              End Sub

            ' Enter and Esc both map to Stay, so a key press can never discard or save the
            ' invoice.
            AcceptButton = btnStay
            CancelButton = btnStay

            Controls.Add(header)
            Controls.Add(accent)
            Controls.Add(warningPanel)
            Controls.Add(btnDiscard)
            Controls.Add(btnStay)
            Controls.Add(btnSaveAndClose)
        End Sub
    End Class

    ''' <summary>
    ''' Column-mapping dialog for the import: five pick-only combo boxes list the sheet headers, the
    ''' barcode column is required, and the chosen header names are read back through the
    ''' properties.
    ''' </summary>
    Private Class ExcelSutunSecAlisForm
        Inherits XtraForm

        Private ReadOnly cmbBarkod As New ComboBoxEdit()
        Private ReadOnly cmbQiymet As New ComboBoxEdit()
        Private ReadOnly cmbSatis As New ComboBoxEdit()
        Private ReadOnly cmbEdv As New ComboBoxEdit()
        Private ReadOnly cmbMiqdar As New ComboBoxEdit()
        Private ReadOnly btnOk As New SimpleButton()
        Private ReadOnly btnCancel As New SimpleButton()

        ''' <summary>
        ''' An unselected combo gives Nothing, which Convert.ToString turns into an empty string;
        ''' the import treats an empty optional header as unmapped.
        ''' </summary>
        Public ReadOnly Property BarkodHeader As String
            Get
                Return Convert.ToString(cmbBarkod.EditValue)
            End Get
        End Property
        Public ReadOnly Property QiymetHeader As String
            Get
                Return Convert.ToString(cmbQiymet.EditValue)
            End Get
        End Property
        Public ReadOnly Property SatisHeader As String
            Get
                Return Convert.ToString(cmbSatis.EditValue)
            End Get
        End Property
        Public ReadOnly Property EdvHeader As String
            Get
                Return Convert.ToString(cmbEdv.EditValue)
            End Get
        End Property
        Public ReadOnly Property MiqdarHeader As String
            Get
                Return Convert.ToString(cmbMiqdar.EditValue)
            End Get
        End Property

        Public Sub New(headers As List(Of String))
            Me.Text = "Excel sütun seçimi (Alış)"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MinimizeBox = False : Me.MaximizeBox = False
            Me.Width = 560 : Me.Height = 240 : Me.KeyPreview = True

            Dim y = 16
            Dim lbl1 = New LabelControl() With {.Text = "Barkod (mecburi):", .Left = 15, .Top = y}
            ' Rows are 34 pixels apart, and each combo sits 6 pixels above its label so the text
            ' lines up.
            cmbBarkod.Left = 220 : cmbBarkod.Top = y - 6 : cmbBarkod.Width = 300
            y += 34
            Dim lbl2 = New LabelControl() With {.Text = "Qiymət (ops.):", .Left = 15, .Top = y}
            cmbQiymet.Left = 220 : cmbQiymet.Top = y - 6 : cmbQiymet.Width = 300
            y += 34
            Dim lbl3 = New LabelControl() With {.Text = "Satış qiyməti (ops.):", .Left = 15, .Top = y}
            cmbSatis.Left = 220 : cmbSatis.Top = y - 6 : cmbSatis.Width = 300
            y += 34
            Dim lbl4 = New LabelControl() With {.Text = "ƏDV (ops.):", .Left = 15, .Top = y}
            cmbEdv.Left = 220 : cmbEdv.Top = y - 6 : cmbEdv.Width = 300
            y += 34
            Dim lbl5 = New LabelControl() With {.Text = "Miqdar (ops.):", .Left = 15, .Top = y}
            cmbMiqdar.Left = 220 : cmbMiqdar.Top = y - 6 : cmbMiqdar.Width = 300
            y += 40
            btnOk.Text = "OK" : btnOk.Left = 340 : btnOk.Top = y : btnOk.Width = 80
            btnCancel.Text = "İmtina" : btnCancel.Left = 430 : btnCancel.Top = y : btnCancel.Width = 80

            ' The same header list fills every combo, so combo index i always stands for sheet
            ' column i + 1.
            cmbBarkod.Properties.Items.AddRange(CType(headers, System.Collections.ICollection))
            cmbQiymet.Properties.Items.AddRange(CType(headers, System.Collections.ICollection))
            cmbSatis.Properties.Items.AddRange(CType(headers, System.Collections.ICollection))
            cmbEdv.Properties.Items.AddRange(CType(headers, System.Collections.ICollection))
            cmbMiqdar.Properties.Items.AddRange(CType(headers, System.Collections.ICollection))
            For Each cmb In {cmbBarkod, cmbQiymet, cmbSatis, cmbEdv, cmbMiqdar}
                ' Hiding the text editor makes the combos pick-only, so only real header names can
                ' come back.
                cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            Next
            AddHandler btnOk.Click, AddressOf OnOk : AddHandler btnCancel.Click, AddressOf OnCancel
            ' KeyPreview lets the form see Esc and Enter first, even when a combo has focus.
            AddHandler Me.KeyDown, Sub(_s, e)
                                       If e.KeyCode = Keys.Escape Then btnCancel.PerformClick()
                                       If e.KeyCode = Keys.Enter Then btnOk.PerformClick()
                                   End Sub
            Me.AcceptButton = btnOk : Me.CancelButton = btnCancel
            Me.Controls.AddRange(New Control() {lbl1, cmbBarkod, lbl2, cmbQiymet, lbl3, cmbSatis, lbl4, cmbEdv, lbl5, cmbMiqdar, btnOk, btnCancel})

            ' Preselection takes the first header whose lower-case text holds "bark"; if none
            ' does, the first column is chosen so the required field is never empty when headers
            ' exist.
            Dim i = headers.FindIndex(Function(h) h IsNot Nothing AndAlso h.ToLower().Contains("bark"))
            If i >= 0 Then cmbBarkod.SelectedIndex = i Else If headers.Count > 0 Then cmbBarkod.SelectedIndex = 0
            ' FindIndex picks the first match, so with headers {"Satış qiyməti", "Qiymət"} the
            ' price combo would get the sale column; column order decides these guesses.
            Dim j = headers.FindIndex(Function(h) h IsNot Nothing AndAlso h.ToLower().Contains("qiym"))
            If j >= 0 Then cmbQiymet.SelectedIndex = j
            Dim k = headers.FindIndex(Function(h) h IsNot Nothing AndAlso (h.ToLower().Contains("satis") Or h.ToLower().Contains("satış")))
            If k >= 0 Then cmbSatis.SelectedIndex = k
            Dim edvIndex = headers.FindIndex(Function(h) h IsNot Nothing AndAlso h.ToLower().Contains("edv"))
            If edvIndex >= 0 Then cmbEdv.SelectedIndex = edvIndex
            Dim m = headers.FindIndex(Function(h) h IsNot Nothing AndAlso (h.ToLower().Contains("miqdar") Or h.ToLower().Contains("miktar")))
            If m >= 0 Then cmbMiqdar.SelectedIndex = m
        End Sub

        Private Sub OnOk(sender As Object, e As EventArgs)
            ' Without a barcode column the dialog stays open; Return skips setting a DialogResult.
            If String.IsNullOrEmpty(BarkodHeader) Then XtraMessageBox.Show("Barkod sütununu seçin.") : Return
            Me.DialogResult = DialogResult.OK : Me.Close()
        End Sub
        Private Sub OnCancel(sender As Object, e As EventArgs)
            Me.DialogResult = DialogResult.Cancel : Me.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Modal progress window that runs the work it was given once it is on screen, logging lines
    ''' into a memo while the work checks Cancelled after each step.
    ''' </summary>
    Friend Class ImportProgressAlisForm
        Inherits XtraForm

        ''' <summary>
        ''' Public so the work lambda can write error text straight into the memo.
        ''' </summary>
        Public ReadOnly prg As New ProgressBarControl()
        Public ReadOnly memo As New MemoEdit()
        Private ReadOnly btnCancel As New SimpleButton()
        Private ReadOnly work As Action(Of ImportProgressAlisForm)
        Public Property Cancelled As Boolean = False

        Public Sub New(total As Integer, basliq As String, work As Action(Of ImportProgressAlisForm))
            Me.work = work
            Me.Text = basliq : Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen : Me.MinimizeBox = False : Me.MaximizeBox = False
            Me.Width = 620 : Me.Height = 340
            ' Maximum is at least 1, so a sheet with only a header row (total 0) still gives the
            ' bar a valid range.
            prg.Left = 15 : prg.Top = 15 : prg.Width = 580 : prg.Properties.Minimum = 0 : prg.Properties.Maximum = Math.Max(1, total)
            memo.Left = 15 : memo.Top = 55 : memo.Width = 580 : memo.Height = 220 : memo.Properties.ReadOnly = True
            btnCancel.Text = "İmtina" : btnCancel.Left = 515 : btnCancel.Top = 285 : btnCancel.Width = 80
            ' The button only raises the flag; stopping is up to the work, which must check
            ' Cancelled.
            AddHandler btnCancel.Click, Sub() Cancelled = True
            Me.Controls.AddRange(New Control() {prg, memo, btnCancel})
            ' Running the work from Shown ensures the window is visible before the loop starts;
            ' the Finally closes the dialog even if the work throws.
            AddHandler Me.Shown, Sub()
                                     Try
                                         Me.work(Me)
                                     Catch ex As Exception
                                         Me.memo.AppendText("Xəta: " & ex.Message & Environment.NewLine)
                                     Finally
                                         If Not Me.IsDisposed Then Me.Close()
                                     End Try
                                 End Sub
        End Sub

        Public Sub StepLog(txt As String)
            memo.AppendText(txt & Environment.NewLine)
            Try
                ' Moving the caret to the end keeps the memo scrolled to the newest line.
                If memo.Text IsNot Nothing Then memo.SelectionStart = memo.Text.Length : memo.SelectionLength = 0
            Catch
            End Try
            ' Pumps messages so the new line is painted and a Cancel click is handled during the
            ' long loop.
            Application.DoEvents()
        End Sub

        Public Sub SetProgress(cur As Integer)
            ' Values above Maximum are clamped, so a step number larger than the total leaves the
            ' bar full instead of going out of range.
            prg.EditValue = Math.Min(cur, prg.Properties.Maximum)
            Application.DoEvents()
        End Sub
    End Class
End Class
