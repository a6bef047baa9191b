Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports Guna.UI2.WinForms

Partial Public Class satisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    Private saxlaXetaBasVerdi As Boolean

    ''' <summary>
    ''' The whole load runs inside one Try with an empty Catch, so if any fill fails, every later
    ''' step is skipped and no message is shown.
    ''' </summary>
    Private Sub alisfaktura_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try
            PanelControl5.Hide()
            GorunenmeblegSpinEdit.Hide()
            GridControl1.ForceInitialize()
            ' The grid has to be initialized before its saved layout can be restored onto its
            ' columns.
            SafeGridLayoutManager.RestoreOrDefault(GridView1, gridLayoutPath, InvoiceLayoutSchemaVersion, "idmal", "barkod", "miqdar", "qiymet")
            InvoiceVisualStyle.ApplyInvoiceGridPolicy(GridView1)

            ' Fills the lookup tables that the warehouse, customer and unit editors and the
            ' summary presenter read from.
            Me.MehsulolcuTableAdapter.Fill(Me.Setalis.mehsulolcu)
            Me.AmbarlarTableAdapter.Fill(Me.Setalis.ambarlar)
            Me.CarilerTableAdapter.Fill(Me.Setalis.cariler)
            Me.MehsulTableAdapter.Fill(Me.Setalis.mehsul)
            Me.AyarTableAdapter.Fill(Me.Setalis.Ayar)
            _invoiceSummaryPresenter = InvoiceLineSummaryPresenter.Attach(PanelControl3, TableLayoutPanel6, GridView1, MalhereketBindingSource, Setalis.mehsulolcu)


            ' Previews the number as "STQ" plus the stored counter plus one; for example, a
            ' counter of 41 shows STQ42. The counter itself is only written in nomre, at save
            ' time.
            If IsNewInvoice = True Then
                ButtonEdit1.Text = "STQ" & AyarBindingSource.Current("satisqaytar") + 1
            End If


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Looks up an ordinary (not weighed) barcode typed in TextEdit1 and adds it to the return
    ''' lines, or adds to the quantity of an existing line. The quantity comes from SpinEdit5, which
    ''' the Multiply key sets.
    ''' </summary>
    Sub axtaris()
        Try
            Dim brk As String
            brk = TextEdit1.Text
            ' FillBy returns the number of product rows found for the barcode. A match of more
            ' than one row fits neither branch, so nothing is added.
            If MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, brk) = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                MessageBox.Show("Barkod tapılmadı", "")
            ElseIf MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, brk) = 1 Then
                ' With CheckEdit2 unchecked, every scan adds its own line, even when the same
                ' barcode is already in the grid.
                If CheckEdit2.Checked = False Then
                    GridView1.AddNewRow()
                    ' Each new line copies the product id, barcode, unit, sale price sqiymet into
                    ' qiymet, edv and aqiymet into menfetqiymet. UpdateCurrentRow then commits the
                    ' new row to malhereket.
                    GridView1.GetFocusedRow().Item("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow().Item("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow().Item("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow().Item("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
                    GridView1.GetFocusedRow().Item("edv") = MehsulaxtarBindingSource.Current("edv")
                    GridView1.GetFocusedRow().Item("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                    GridView1.GetFocusedRow().Item("miqdar") = SpinEdit5.EditValue
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    GridView1.UpdateCurrentRow()
                    TextEdit1.Focus()
                ElseIf CheckEdit2.Checked = True Then
                    If MalhereketBindingSource.Find("barkod", brk) = -1 Then
                        GridView1.AddNewRow()
                        GridView1.GetFocusedRow().Item("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow().Item("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow().Item("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow().Item("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
                        GridView1.GetFocusedRow().Item("edv") = MehsulaxtarBindingSource.Current("edv")
                        GridView1.GetFocusedRow().Item("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                        GridView1.GetFocusedRow().Item("miqdar") = SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        TextEdit1.Focus()
                    Else

                        TextEdit1.Text = ""
                        ' Moves the grid focus to the line that already has this barcode, so the
                        ' focused-row edits below change that line.
                        MalhereketBindingSource.Position = MalhereketBindingSource.Find("barkod", brk).ToString
                        GridView1.UpdateCurrentRow()
                        ' The line's current quantity is added to SpinEdit5; for example, a line
                        ' at 2 with SpinEdit5 at 3 ends at 5.
                        Dim miq As String = GridView1.GetFocusedRow().Item("miqdar").ToString()
                        GridView1.GetFocusedRow().Item("miqdar") = miq + SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handles barcodes that start with "27", using the same lookup and line-building as axtaris.
    ''' Here the check for an existing line comes first, and CheckEdit2 then chooses between merging
    ''' and adding a separate line.
    ''' </summary>
    Sub kgaxtaris()
        Try
            Dim brkd As String
            brkd = TextEdit1.EditValue.ToString
            ' On no match, the warning shows the code that was searched for and the quantity editor
            ' SpinEdit5 goes back to 1.
            If MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, brkd) = 0 Then
                MessageBox.Show(brkd & " Barkod məlumat bazasında  yoxdur", "Xəbərdarlıq", MessageBoxButtons.OK)
                TextEdit1.Text = ""
                SpinEdit5.EditValue = 1
            ElseIf MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, brkd) = 1 Then
                ' A barcode not yet in the grid always gets a new line, whatever the state of
                ' CheckEdit2.
                If MalhereketBindingSource.Find("barkod", brkd) = -1 Then
                    GridView1.AddNewRow()
                    GridView1.GetFocusedRow().Item("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow().Item("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow().Item("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow().Item("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
                    GridView1.GetFocusedRow().Item("edv") = MehsulaxtarBindingSource.Current("edv")
                    GridView1.GetFocusedRow().Item("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                    GridView1.GetFocusedRow().Item("miqdar") = SpinEdit5.EditValue
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    GridView1.UpdateCurrentRow()
                Else
                    If CheckEdit2.Checked = True Then
                        TextEdit1.Text = ""
                        MalhereketBindingSource.Position = MalhereketBindingSource.Find("barkod", brkd).ToString
                        GridView1.UpdateCurrentRow()
                        Dim miq As String = GridView1.GetFocusedRow().Item("miqdar").ToString()
                        GridView1.GetFocusedRow().Item("miqdar") = miq + SpinEdit5.EditValue
                        TextEdit1.Text = ""
                        SpinEdit5.EditValue = 1
                    Else
                        GridView1.AddNewRow()
                        GridView1.GetFocusedRow().Item("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow().Item("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow().Item("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow().Item("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
                        GridView1.GetFocusedRow().Item("edv") = MehsulaxtarBindingSource.Current("edv")
                        GridView1.GetFocusedRow().Item("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                        GridView1.GetFocusedRow().Item("miqdar") = SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                    End If
                End If
            End If
            ' Every path, including the not-found path, ends with an empty scan box that has
            ' focus, ready for the next scan.
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints the current return. The report form's datasets are filled with the current invoice id
    ''' and the chosen customer before it is shown modally.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Try


            ' Uses the invoice header that is current in QaimelerBindingSource, so the print
            ' matches the saved document only after saxla has run.
            Dim idqaime As String = QaimelerBindingSource.Current("id")
            Dim idcari As String = IdcariSpinEdit.EditValue.ToString
            satisqaytarmacap.RaporqaimeTableAdapter.FillBy(satisqaytarmacap.Set_satisrapor.Raporqaime, idqaime)
            satisqaytarmacap.RapormalhereketTableAdapter.FillBy(satisqaytarmacap.Set_satisrapor.Rapormalhereket, idqaime)
            satisqaytarmacap.CarisiyahiTableAdapter.Fill(satisqaytarmacap.Set_satisrapor.Carisiyahi, idcari)
            ' satisqaytarmacap is the form's default instance. Disposing it after the dialog
            ' closes means the next print uses a new instance whose datasets are filled again.
            satisqaytarmacap.ShowDialog()
            satisqaytarmacap.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Keyboard control of the scan box: Enter submits a barcode, Multiply sets the quantity for
    ''' the next scan, plus and minus change the focused line's quantity, and Up and Down move
    ''' through the lines without leaving the box.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try

            ' Key code 13 is Enter. Pressing Enter on an empty box is suppressed, so nothing is
            ' looked up.
            If e.KeyCode = 13 Then

                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                Else
                    ' Codes starting with "27" go to kgaxtaris. Seven characters or fewer are
                    ' looked up as typed.
                    If TextEdit1.Text.StartsWith("27") Then
                        If TextEdit1.Text.Length = 7 Then
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length > 7 Then
                            ' A longer code is split: its first 7 characters become the lookup
                            ' code and its last 6 carry a value for SpinEdit5. For example,
                            ' 2701234001250 gives the code 2701234 and the tail 001250.
                            Dim str As String = Strings.Left(TextEdit1.EditValue, 7)
                            Dim spin As String = Strings.Right(TextEdit1.EditValue, 6)
                            ' The first 5 characters of the tail get a comma inserted at index 6 −
                            ' 4 = 2; for example, 001250 becomes 00125 and then 00,125, which is
                            ' stored in SpinEdit5.
                            Dim str2 As String = Strings.Left(spin, 5).Insert(spin.Length.ToString - 4, ",")
                            TextEdit1.Text = str
                            SpinEdit5.EditValue = str2
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length < 7 Then
                            kgaxtaris()
                        End If
                    ElseIf TextEdit1.Text.StartsWith("27") = False Then
                        axtaris()
                    End If
                End If
            ElseIf e.KeyCode = Keys.Multiply Then
                If TextEdit1.EditValue = "" Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""
                ElseIf TextEdit1.EditValue = 0 Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""
                ElseIf TextEdit1.Text > 0 Then
                    e.SuppressKeyPress = True
                    SpinEdit5.Text = TextEdit1.EditValue
                    TextEdit1.EditValue = ""
                End If
            End If

            ' Key codes 107 and 187 are the keypad plus key and the main plus key. Each press adds
            ' 1 to the focused line's miqdar.
            If e.KeyCode = 107 Or e.KeyCode = 187 Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    Dim miq As String = GridView1.GetFocusedRow("miqdar")
                    GridView1.GetFocusedRow().Item("miqdar") = miq + 1

                End If
            ElseIf e.KeyCode = 109 Or e.KeyCode = 189 Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    Dim miq As String = GridView1.GetFocusedRow("miqdar")
                    ' The quantity never drops below 1: at 1 or less only the local variable
                    ' changes and the row is left as it is.
                    If miq <= 1 Then
                        miq = 1
                    Else
                        GridView1.GetFocusedRow().Item("miqdar") = miq - 1
                    End If
                    e.Handled = True

                End If
            End If

            ' Up and Down move the grid's focused row, which is the row that the plus and minus
            ' keys act on, and commit the row that was left.
            If e.KeyCode = Keys.Up Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else

                    GridView1.MovePrev()
                    GridView1.UpdateCurrentRow()

                End If
            ElseIf e.KeyCode = Keys.Down Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    GridView1.MoveNext()
                    GridView1.UpdateCurrentRow()


                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Takes a document number only for a new return. The stored counter is increased, written back
    ''' to Ayar, and IsNewInvoice is cleared, so a second save of the same form does not use up another number.
    ''' </summary>
    Sub nomre()
        Try
            If IsNewInvoice = True Then
                AyarBindingSource.Current("satisqaytar") = AyarBindingSource.Current("satisqaytar") + 1
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Setalis.Ayar)
                IsNewInvoice = False
            Else
                IsNewInvoice = False
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Saves the return once the grid has lines and the warehouse, customer and date are filled in.
    ''' Each failed check shows its own message and nothing is written.
    ''' </summary>
    Sub saxla()
        saxlaXetaBasVerdi = False
        Try
            If GridView1.RowCount = 0 Then
                MessageBox.Show("Boş faktura saxlanıla bilməz", "")
            Else
                If IdambarSpinEdit.Text = "" Then
                    MessageBox.Show("Ambar qeyd olunmuyub", "")
                ElseIf IdcariSpinEdit.Text = "" Then
                    MessageBox.Show("Cari hesab qeyd olunmuyub", "")
                ElseIf Tarix1DateEdit.Text = "" Then
                    MessageBox.Show("Tarix qeyd olunmuyub", "")
                Else

                    ' The order matters: the counter is written first, then the Qaimeler header,
                    ' then sonid and qiymetsaxla, and only then the malhereket lines.
                    nomre()
                    QaimelerBindingSource.EndEdit()
                    QaimelerTableAdapter.Update(Setalis.Qaimeler)
                    sonid()
                    qiymetsaxla()

                    MalhereketBindingSource.EndEdit()
                    MalhereketTableAdapter.Update(Setalis.malhereket)

                    ' Printing and the other actions become available only after a successful
                    ' save, since they work on the stored document.
                    SimpleButton3.Enabled = True
                    SimpleButton4.Enabled = True
                    SimpleButton1.Enabled = True


                    ' Clearing IsNewInvoice means saving again updates the same document, without the
                    ' new-document path.
                    IsNewInvoice = False


                    ' Refreshes the main form's sales list, customer list and stock list so that
                    ' they show the saved return.
                    yukleme()
                    Esasform.Caricontrol1.yukle()
                    Esasform.Stoklarcontrol1.Yukle(False, Nothing)
                End If
            End If


        Catch ex As Exception
            saxlaXetaBasVerdi = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the sales list on the main form and selects the return that was just saved. Any
    ''' error here is silently ignored.
    ''' </summary>
    Sub yukleme()
        Try

            Dim idsatis As String = QaimelerBindingSource.Current("id")


            Esasform.Satiscontrol1.yukle()


            ' Find returns −1 when the id is not in the reloaded list, so the selection then
            ' depends on how the binding source handles that position.
            Esasform.Satiscontrol1.SatissiyahiBindingSource.Position = Esasform.Satiscontrol1.SatissiyahiBindingSource.Find("id", idsatis)


        Catch ex As Exception
        End Try
    End Sub

End Class
