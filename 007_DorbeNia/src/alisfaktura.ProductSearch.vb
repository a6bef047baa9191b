Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Makes sure the link exists, then shows it only when a supplier is selected; a blank display
    ''' text falls back to a fixed label, and any value of 0 or less hides the link.
    ''' </summary>
    Private Sub UpdateSupplierProductsHintLink()
        EnsureSupplierProductsHintLink()
        If ParseDecSafe(IdcariSpinEdit.EditValue) > 0 Then
            Dim supplierName As String = If(String.IsNullOrWhiteSpace(IdcariSpinEdit.Text), "Seçilmiş tədarükçü", IdcariSpinEdit.Text.Trim())
            supplierProductsHintLink.Text = supplierName + " tədarükçüsündən əvvəl alınan məhsullar" + Environment.NewLine + "Siyahını açmaq üçün buraya klikləyin"
            supplierProductsHintLink.Visible = True
        Else
            supplierProductsHintLink.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub SupplierProductsHintLink_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        OpenSelectedSupplierProducts()
    End Sub

    ''' <summary>
    ''' Checks that a supplier is selected, loads that supplier's products into the
    ''' Tedarukcumehsullar form and shows it modally; any error is shown as a message.
    ''' </summary>
    Private Sub OpenSelectedSupplierProducts()
        Try
            If ParseDecSafe(IdcariSpinEdit.EditValue) <= 0 Then
                MessageBox.Show("Əvvəl alınan məhsulları görmək üçün əvvəlcə cari hesab seçin.", "")
                Return
            End If

            Dim selectedSupplier As String = IdcariSpinEdit.EditValue.ToString()
            ' The fill must run before ShowDialog so the dialog opens with this supplier's rows,
            ' and CInt turns the supplier's EditValue text into the id the adapter takes.
            Tedarukcumehsullar.MehsultedarukcuTableAdapter.Fill(Tedarukcumehsullar.Setmehsul.Mehsultedarukcu, CInt(selectedSupplier))
            Tedarukcumehsullar.ShowDialog()
            ' Disposing the default form instance makes the next access create a fresh one, so
            ' rows from this supplier do not carry over to the next opening.
            Tedarukcumehsullar.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Tedarukcumehsullar.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Ignores events with no product id or events that arrive after the form is disposed, and
    ''' moves work to the UI thread because the grid may only be changed there.
    ''' </summary>
    Private Sub ProductIdentityChangeNotifier_ProductIdentityChanged(sender As Object, e As ProductIdentityChangedEventArgs)
        Try
            If e Is Nothing OrElse String.IsNullOrWhiteSpace(e.ProductId) Then
                Exit Sub
            End If
            If Me.IsDisposed Then
                Exit Sub
            End If
            If Me.InvokeRequired Then
                ' BeginInvoke queues the update and returns at once, so the raising thread never
                ' waits for the grid.
                Me.BeginInvoke(New Action(Sub()
                                               ApplyProductIdentityChange(e)
                                           End Sub))
                Exit Sub
            End If

            ApplyProductIdentityChange(e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies a renamed product's name and barcode into every invoice line with the same idmal; a
    ''' blank name or barcode in the event leaves the old value in place.
    ''' </summary>
    Private Sub ApplyProductIdentityChange(e As ProductIdentityChangedEventArgs)
        Try
            If GridView1.DataRowCount = 0 Then
                Exit Sub
            End If

            ' Closing the editor and committing the current row first keeps a half-typed cell from
            ' being lost or overwritten by the loop.
            GridView1.CloseEditor()
            GridView1.UpdateCurrentRow()
            Dim isChangesProcessed As Boolean = False
            ' All rows are checked, because with merging off the same product can appear on
            ' several lines.
            For rowIndex As Integer = 0 To GridView1.DataRowCount - 1
                If Not ProductIdentityChangeNotifier.SameProductId(GridView1.GetRowCellValue(rowIndex, "idmal"), e.ProductId) Then
                    Continue For
                End If
                If Not String.IsNullOrWhiteSpace(e.ProductName) Then
                    GridView1.SetRowCellValue(rowIndex, "mehsulad", e.ProductName)
                End If
                If Not String.IsNullOrWhiteSpace(e.Barcode) Then
                    GridView1.SetRowCellValue(rowIndex, "barkod", e.Barcode)
                End If
                isChangesProcessed = True
            Next

            ' Refreshes only when at least one line changed, so unrelated events do not redraw the
            ' grid.
            If isChangesProcessed Then
                GridView1.UpdateCurrentRow()
                GridView1.RefreshData()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Plays ses.wav without waiting for it to finish, and shows the error text if the file cannot
    ''' be played.
    ''' </summary>
    Sub ses()
        Try

            My.Computer.Audio.Play("ses.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Entry point for pushing a barcode from outside: Nothing becomes an empty string, which
    ''' axtaris then ignores.
    ''' </summary>
    Sub MehsuluAlisaGonder(ByVal barkod As String)
        TextEdit1.Text = If(barkod, "").Trim()
        axtaris()

    End Sub
    ''' <summary>
    ''' Main scan handler: looks up the barcode, then warns or creates a product when it finds 0
    ''' rows, and adds or merges a line when it finds exactly 1; with more than 1 match nothing is
    ''' added and the text stays in the box.
    ''' </summary>
    Sub axtaris()

        Try
            Dim barcode1 As String = (If(TextEdit1.Text, "").ToString()).Trim()
            If String.IsNullOrWhiteSpace(barcode1) Then
                Exit Sub
            End If

            ' FillBy returns the number of rows it loaded into mehsulaxtar, and that count selects
            ' the branch.
            Dim recordsFound As Integer = MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, barcode1)
            If recordsFound = 0 Then
                If CheckEdit1.Checked = False Then


                    ses()
                    MessageBox.Show(barcode1 & " " & "Barkod məlumat bazasında  yoxdur", "Xəbərdarlıq", MessageBoxButtons.OK)
                    TextEdit1.Text = ""
                Else
                    ses()
                    ' The defaults are set before AddNew so the new product row starts with
                    ' today's date and the scanned barcode; the barcode is read here because
                    ' TextEdit1 is cleared just below.
                    yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
                    yenistok.Setmehsul.mehsul.barkodColumn.DefaultValue = TextEdit1.Text
                    yenistok.SimpleButton12.Visible = True

                    yenistok.MehsulBindingSource.AddNew()
                    TextEdit1.Focus()
                    TextEdit1.Text = ""
                    yenistok.ShowDialog()
                    yenistok.Dispose()


                End If
            ElseIf recordsFound = 1 Then

                ' For example, a SpinEdit5 value of 0 gives a quantity of 1, and 2.5 stays 2.5.
                Dim qty As Decimal = ParseDecSafe(SpinEdit5.EditValue)
                If qty <= 0 Then qty = Decimal.One

                Dim aliqiymet1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("aqiymet"))
                Dim satisqiymeti1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("sqiymet"))
                Dim edv1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("edv"))

                ' Qaliq dəyəri – ƏVVƏL burada tut
                Dim qaliq = GetCurrentSearchValue("qaliq")

                ' With merging off, every scan adds its own line, even for a barcode already on
                ' the invoice.
                If CheckEdit2.Checked = False Then
                    ' Grid-ə yeni sətir əlavə et
                    GridView1.AddNewRow()

                    ' Late-bound writes into the focused row's data object, which is the new row
                    ' just made by AddNewRow.
                    GridView1.GetFocusedRow("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow("mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
                    GridView1.GetFocusedRow("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow("qiymet") = aliqiymet1
                    GridView1.GetFocusedRow("satisqiymeti") = satisqiymeti1
                    GridView1.GetFocusedRow("edv") = edv1
                    GridView1.GetFocusedRow("miqdar") = qty
                    qaliqgoster(qaliq)
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    ' Committing the new row makes it visible to MalhereketBindingSource.Find on
                    ' the next scan.
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()
                    TextEdit1.Focus()

                ElseIf CheckEdit2.Checked Then
                    ' Tək sətir, miqdarı artır
                    Dim index As Integer = MalhereketBindingSource.Find("barkod", barcode1)

                    If index = -1 Then
                        ' Yeni məhsul
                        GridView1.AddNewRow()

                        GridView1.GetFocusedRow("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow("mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
                        GridView1.GetFocusedRow("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow("qiymet") = aliqiymet1
                        GridView1.GetFocusedRow("satisqiymeti") = satisqiymeti1
                        GridView1.GetFocusedRow("edv") = edv1
                        GridView1.GetFocusedRow("miqdar") = qty
                        qaliqgoster(qaliq)
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()
                        TextEdit1.Focus()

                    Else
                        TextEdit1.Text = ""
                        ' Moving the binding source position moves grid focus, so the next
                        ' GetFocusedRow reads the matching line.
                        MalhereketBindingSource.Position = index


                        GridView1.UpdateCurrentRow()
                        Dim curQty As Decimal = ParseDecSafe(GridView1.GetFocusedRow("miqdar"))
                        ' For example, an existing line with 3 and a scan quantity of 2 becomes 5.
                        GridView1.GetFocusedRow("miqdar") = curQty + qty
                        qaliqgoster(qaliq)
                        SpinEdit5.EditValue = 1
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()

                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Variant of axtaris that reads EditValue directly, so a Nothing value throws and ends in the
    ''' message box; unknown barcodes always warn, and whether an existing line exists is checked
    ''' before CheckEdit2.
    ''' </summary>
    Sub kgaxtaris()

        Try
            Dim barcode1 As String = TextEdit1.EditValue.ToString()


            Dim recordsFound As Integer = MehsulaxtarTableAdapter.FillBy(Setalis.mehsulaxtar, barcode1)
            If recordsFound = 0 Then


                ses()
                MessageBox.Show(barcode1 & " " & "Barkod məlumat bazasında  yoxdur", "Xəbərdarlıq", MessageBoxButtons.OK)
                TextEdit1.Text = ""
                ' Only this lookup resets SpinEdit5 after an unknown barcode.
                SpinEdit5.EditValue = 1

            ElseIf recordsFound = 1 Then

                Dim qty As Decimal = ParseDecSafe(SpinEdit5.EditValue)
                If qty <= 0 Then qty = Decimal.One

                Dim aliqiymet1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("aqiymet"))
                Dim satisqiymeti1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("sqiymet"))
                Dim edv1 As Decimal = ParseDecSafe(MehsulaxtarBindingSource.Current("edv"))

                ' Qaliq dəyəri – ƏVVƏL burada tut
                Dim qaliq = GetCurrentSearchValue("qaliq")

                ' A barcode not yet on the invoice always gets a new line, whatever CheckEdit2
                ' says.
                If MalhereketBindingSource.Find("barkod", barcode1) = -1 Then
                    ' Əgər bu məhsul artıq malhereket içində yoxdursa → yeni sətir
                    GridView1.AddNewRow()
                    GridView1.GetFocusedRow("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow("mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
                    GridView1.GetFocusedRow("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow("qiymet") = aliqiymet1
                    GridView1.GetFocusedRow("satisqiymeti") = satisqiymeti1
                    GridView1.GetFocusedRow("edv") = edv1
                    GridView1.GetFocusedRow("miqdar") = qty
                    qaliqgoster(qaliq)
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()

                Else
                    ' Əgər məhsul artıq varsa və checkbox seçilidirsə → mövcud sətirin miqdarını artır
                    If CheckEdit2.Checked = True Then
                        TextEdit1.Text = ""
                        MalhereketBindingSource.Position = MalhereketBindingSource.Find("barkod", barcode1).ToString()
                        GridView1.UpdateCurrentRow()
                        Dim curQty As Decimal = ParseDecSafe(GridView1.GetFocusedRow("miqdar"))
                        GridView1.GetFocusedRow("miqdar") = curQty + qty
                        qaliqgoster(qaliq)
                        GridView1.RefreshData()
                        TextEdit1.Text = ""
                        SpinEdit5.EditValue = 1

                    Else
                        ' Əks halda checkbox seçilməyibsə → hər məhsuldan ayrı-ayrı yeni sətir əlavə et
                        GridView1.AddNewRow()

                        GridView1.GetFocusedRow("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow("mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
                        GridView1.GetFocusedRow("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow("qiymet") = aliqiymet1
                        GridView1.GetFocusedRow("satisqiymeti") = satisqiymeti1
                        GridView1.GetFocusedRow("edv") = edv1
                        GridView1.GetFocusedRow("miqdar") = qty
                        qaliqgoster(qaliq)
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()

                    End If

                End If
            End If

            ' Clearing and focusing happens on every path that does not throw, including when more
            ' than one product matches.
            TextEdit1.Text = ""
            TextEdit1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Has no Handles clause; it opens the supplier selection form modally and then disposes it, so
    ''' a fresh instance is made next time.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Fills the print form's header and line tables with the current invoice's id before it is
    ''' shown, so both parts of the report show the same invoice; errors are shown as a message.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try


            Dim id As String = QaimelerBindingSource.Current("id")
            aliscapetme.RaporqaimeTableAdapter.FillBy(aliscapetme.Set_alisrapor.Raporqaime, id)
            aliscapetme.RapormalhereketTableAdapter.FillBy(aliscapetme.Set_alisrapor.rapormalhereket, id)
            aliscapetme.ShowDialog()
            aliscapetme.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds 25 columns given only by name, so each column has the String type; calling it again on
    ''' the same table throws because the column names would repeat.
    ''' </summary>
    Private Sub SutunlariOlustur(ByVal dataTable As DataTable)
        dataTable.Columns.Add("mehsul")
        dataTable.Columns.Add("kod")
        dataTable.Columns.Add("barkod")
        dataTable.Columns.Add("marka")
        dataTable.Columns.Add("model")
        dataTable.Columns.Add("idmal")
        dataTable.Columns.Add("tarix1")
        dataTable.Columns.Add("tarix2")
        dataTable.Columns.Add("saat")
        dataTable.Columns.Add("giren")
        dataTable.Columns.Add("cixan")
        dataTable.Columns.Add("miqdar")
        dataTable.Columns.Add("qiymet")
        dataTable.Columns.Add("edv")
        dataTable.Columns.Add("edvmebleg")
        dataTable.Columns.Add("endirimfaiz")
        dataTable.Columns.Add("endirimmebleg")
        dataTable.Columns.Add("girenqiymet")
        dataTable.Columns.Add("idqaime")
        dataTable.Columns.Add("idqaimetipi")
        dataTable.Columns.Add("idolcu")
        dataTable.Columns.Add("olcu")
        dataTable.Columns.Add("endrimsonraqiymet")
        dataTable.Columns.Add("id")
        dataTable.Columns.Add("etiketsatisqiymeti")
    End Sub
End Class
