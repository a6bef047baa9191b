Imports System.IO
Partial Public Class satisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the product card for the focused line. It loads only that product by its idmal into
    ''' the card's dataset, enables three of the card's buttons, shows the card modally and disposes
    ''' it afterwards. With no lines, it only clears and refocuses the entry box.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                yenistok.SimpleButton6.Enabled = True
                yenistok.SimpleButton7.Enabled = True
                yenistok.SimpleButton10.Enabled = True
                ' The idmal value comes back as an object, and CType turns it into the integer key
                ' that FillBy needs. A missing or non-numeric id throws, and the empty Catch
                ' swallows the error.
                Dim idmal As String = GridView1.GetFocusedRow()("idmal")
                yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, CType(idmal, Integer))
                yenistok.ShowDialog()
                yenistok.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub QalıqMiqdarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QalıqMiqdarToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
            Else
                ' The focused line's barcode is put into the lookup form's search box before axtar
                ' runs, so the lookup form opens already filtered to this product.
                Dim barkod As String = GridView1.GetFocusedRow()("barkod")
                qiymetgore.TextEdit1.Text = barkod
                qiymetgore.axtar()
                qiymetgore.ShowDialog()
                qiymetgore.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try

            ' An EditValue of 0 means no supplier account is chosen. The user gets a prompt
            ' instead of the supplier's product list, because that list is filtered by the account
            ' id.
            If IdcariSpinEdit.EditValue = 0 Then
                MessageBox.Show("Lütfən məhsul aldığınız cari hesabı seçim edin", "")

            Else
                Dim id As String = IdcariSpinEdit.EditValue
                ' Loads only the products linked to the selected supplier account, keyed by that
                ' account's id.
                Tedarukcumehsullar.MehsultedarukcuTableAdapter.Fill(Tedarukcumehsullar.Setmehsul.Mehsultedarukcu, CInt(id))
                Tedarukcumehsullar.ShowDialog()
                Tedarukcumehsullar.Dispose()
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

            yenistok.SimpleButton12.Visible = True
            ' The default values must be set before AddNew, because a DataColumn's DefaultValue
            ' only applies to rows created after it is set. The new product therefore starts with
            ' today's date and the fixed VAT rate from the current settings row.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today

            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()

            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as the remaining-quantity menu item: it passes the focused line's barcode to
    ''' qiymetgore and shows it modally.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            If GridView1.RowCount = 0 Then
            Else
                Dim barkod As String = GridView1.GetFocusedRow()("barkod")
                qiymetgore.TextEdit1.Text = barkod
                qiymetgore.axtar()
                qiymetgore.ShowDialog()
                qiymetgore.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try

            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else

                ' Removes every selected grid row, not only the focused one. If this empties the
                ' grid, RowCountChanged clears the stock label.
                GridView1.DeleteSelectedRows()
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IdcariSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IdcariSpinEdit.EditValueChanged
        Try
            ' Reads the qaliq column of the lookup's currently selected account row, so the label
            ' shows that supplier's balance.
            LabelControl12.Text = "Qalıq Hesab  " & IdcariSpinEdit.GetColumnValue("qaliq")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub alisfaktura_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The confirmation is shown only while the close guard is set. Otherwise closing goes
            ' ahead with no question.
            If ConfirmOnClose = True Then
                Dim result As DialogResult = MessageBox.Show("Çıxmaq istədiyinizdən əminsniz ?", "",
                                             MessageBoxButtons.YesNo)
                If result = DialogResult.No Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Shows the focused line's product name and remaining quantity. It reloads the stock row for
    ''' that idmal through MehsulaxtarTableAdapter and reads qaliq from the binding source's current
    ''' row. A null qaliq is shown as 0.
    ''' </summary>
    Public Sub qaliqgoster()
        Try
            If GridView1.RowCount = 0 Then
            Else
                ' Seçili satırdaki değişkenleri al
                Dim malid As Object = GridView1.GetFocusedRowCellValue("idmal")
                Dim mehsulad As String = GridView1.GetFocusedRowCellValue("mehsulad").ToString()

                If malid IsNot Nothing AndAlso mehsulad IsNot Nothing Then
                    ' Veritabanı işlemlerini gerçekleştir
                    MehsulaxtarTableAdapter.FillBy1(Setalis.mehsulaxtar, CType(malid.ToString(), Integer))

                    ' Qaliq değerini al ve null kontrolü yap
                    Dim qaliqValue As Object = MehsulaxtarBindingSource.Current("qaliq")
                    If qaliqValue IsNot Nothing AndAlso Not IsDBNull(qaliqValue) Then
                        LabelControl13.Text = mehsulad & "   Qalıq Miqdar  " & qaliqValue.ToString()
                    Else
                        LabelControl13.Text = mehsulad & "   Qalıq Miqdar  0"
                    End If
                End If
            End If
        Catch ex As Exception
            ' Hata durumunda kullanıcıya bir mesaj göster
            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try
            qaliqgoster()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the last line is gone, the stock label is cleared so it doesn't keep showing a product
    ''' that is no longer on the invoice.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try

            If GridView1.RowCount = 0 Then


                LabelControl13.Text = ""



            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a per-unit report. It loads the invoice header and its movement lines for the current
    ''' invoice id, copies the lines into yeniDataTable, then inserts extra copies of each line into
    ''' the report table so every unit gets its own row.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)
        Dim idqaime As String
        idqaime = QaimelerBindingSource.Current("id")
        aliscapetme.RaporqaimeTableAdapter.FillBy(aliscapetme.Set_alisrapor.Raporqaime, CType(idqaime, Integer))
        aliscapetme.RapormalhereketTableAdapter.FillBy(aliscapetme.Set_alisrapor.rapormalhereket, CType(idqaime, Integer))

        ' DataTable'ları oluştur
        Dim ast As Set_alisrapor.RaporqaimeDataTable = aliscapetme.Set_alisrapor.Raporqaime
        Dim yeniDataTable As New DataTable()
        SutunlariOlustur(yeniDataTable)

        Dim skaycontrol As Double
        For t As Integer = 0 To aliscapetme.Set_alisrapor.rapormalhereket.Rows.Count - 1
            Dim row As DataRow = aliscapetme.Set_alisrapor.rapormalhereket.Rows(t)

            skaycontrol = Double.Parse(row("miqdar"))

            Dim newRow As DataRow = yeniDataTable.NewRow()
            newRow.ItemArray = row.ItemArray.Clone()
            yeniDataTable.Rows.Add(newRow)
        Next

        ' Counter whose negative is the id of each copy. It starts at 500 and only grows, so every
        ' copy across all lines gets a different id, which no loaded id has.
        Dim blabla As Integer = 500
        Dim loop11 As Integer = 0

        For i As Integer = 0 To yeniDataTable.Rows.Count - 1
            Dim row As DataRow = yeniDataTable.Rows(i)
            loop11 += 1

            ' A line with miqdar 3 gives m = 2, so the inner loop runs twice and adds two copies
            ' beside the original, three rows in all. Quantities of 1 or less add nothing.
            Dim m As Double = Double.Parse(row("miqdar")) - 1

            For j As Double = 0 To m - 1
                blabla += 1
                Dim newRow As DataRow = aliscapetme.Set_alisrapor.rapormalhereket.NewRow()
                newRow.ItemArray = row.ItemArray.Clone()
                newRow("id") = -blabla
                ' loop11 tracks where the copies go. For the first line it is 1, so two copies
                ' land at positions 1 and 2, right after row 0. It then becomes 4, which is just
                ' past the shifted second original, so each line's copies stay grouped behind it.
                aliscapetme.Set_alisrapor.rapormalhereket.Rows.InsertAt(newRow, loop11)
                loop11 += 1
            Next
        Next

        aliscapetme.ShowDialog()
        aliscapetme.Dispose()
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
            Else
                ' Passes the focused line's product id and name together with this form.
                StokAuditLogForm.ShowForProduct(GridView1.GetFocusedRow()("idmal"),
                        GridView1.GetFocusedRow()("mehsulad"), Me)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel4_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
            Else
                GridView1.GetFocusedRow()
                malhereketler.idmal = GridView1.GetFocusedRow()("idmal")
                malhereketler.LabelControl4.Text = GridView1.GetFocusedRow()("mehsulad")
                malhereketler.filtir()
                ' Reloads the balance through qaliqgoster for the focused line before reading it.
                qaliqgoster()
                malhereketler.qaliqSpinEdit2.EditValue = MehsulaxtarBindingSource.Current("qaliq")
                malhereketler.ShowDialog()
                malhereketler.Dispose()
            End If
        Catch ex As Exception


        End Try
    End Sub

    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If GridView1.RowCount = 0 Then
            Else
                ' With no lines, nothing is saved and the form stays open. After a save the guard
                ' is cleared so Close skips the confirmation; a failed save keeps the form open.
                saxla()
                If saxlaXetaBasVerdi Then Exit Sub
                ConfirmOnClose = False
                Me.Close()


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ExcelYaradToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelYaradToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
            Else
                Dim saveDialog As New SaveFileDialog()
                saveDialog.Filter = "xlsx files (*.xlsx)|*.xlsx"
                saveDialog.FilterIndex = 2
                saveDialog.RestoreDirectory = True


                If saveDialog.ShowDialog() = DialogResult.OK Then
                    ' Print auto-width is turned off before exporting, so the spreadsheet keeps
                    ' the grid's column widths instead of squeezing them to a page width.
                    GridView1.OptionsPrint.AutoWidth = False

                    Dim dosyaYolu As String = saveDialog.FileName

                    GridView1.ExportToXlsx(dosyaYolu)

                    ' The user is offered to open the file only if it was actually written.
                    ' Process.Start then opens it with whatever program Windows associates with
                    ' .xlsx files.
                    If File.Exists(dosyaYolu) Then
                        Dim result As DialogResult = MessageBox.Show("Alış fakturası excel fayl hazırlandı " & dosyaYolu & vbCrLf &
                                             "Siyahıyını açmaq istəyrsiniz ?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If result = DialogResult.Yes Then
                            System.Diagnostics.Process.Start(dosyaYolu)
                        End If

                    End If
                Else
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
