Partial Public Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prepares a new blank invoice header: it sets defaults on the Qaimeler and
    ''' Perakendemalhereket columns first, so the row that AddNew creates picks them up. The user id
    ''' comes from the current selection of giris.LookUpEdit1, and both dates default to the moment
    ''' this runs.
    ''' </summary>
    Sub yeni()


        Try
            Setperakende.Qaimeler.tarix1Column.DefaultValue = Now
            Setperakende.Qaimeler.tarix2Column.DefaultValue = Now
            Setperakende.Qaimeler.idcariColumn.DefaultValue = 1
            Setperakende.Qaimeler.idqaimetipColumn.DefaultValue = 5
            Setperakende.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5
            Setperakende.Qaimeler.idqaimeColumn.DefaultValue = 0
            Setperakende.Qaimeler.idkartColumn.DefaultValue = 0
            Setperakende.Qaimeler.satistipidColumn.DefaultValue = 1
            ' This must come after the DefaultValue assignments, because defaults only apply to
            ' rows created after they are set.
            QaimelerBindingSource.AddNew()


        Catch ex As Exception
            MsgBox(ex.StackTrace + "    0088")

        End Try

    End Sub
    ''' <summary>
    ''' Used by hesabla when the grid has no rows, so the totals never keep values from lines that
    ''' have been deleted.
    ''' </summary>
    Private Sub SetSpinEditsToZero()
        meblegspin.Value = 0.00D
        edvspin.Value = 0.00D
        yekunspin.Value = 0.00D
        endirimspin.Value = 0.00D
        faizspin.Value = 0.00D
    End Sub
    ''' <summary>
    ''' Copies the grid's footer summaries into the total editors. Umumitoplam goes to meblegspin,
    ''' edvtoplam to edvspin, endirimfaiz to faizspin, GridColumn17 to endirimspin and GridColumn16
    ''' to yekunspin. A DBNull or zero summary becomes 0.00. For example, an empty edvtoplam summary
    ''' sets edvspin to 0.00, and a sum of 12.5 sets it to 12.5.
    ''' </summary>
    Sub hesabla()
        Try
            ' An empty grid skips the summaries entirely, since their values would describe rows
            ' that no longer exist.
            If GridView1.RowCount = 0 Then
                SetSpinEditsToZero()
                Exit Sub
            Else
                Dim deyer As Object = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue
                Dim deyer3 As Object = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue
                Dim deyer6 As Object = GridView1.Columns("GridColumn17").SummaryItem.SummaryValue
                Dim deyer8 As Object = GridView1.Columns("endirimfaiz").SummaryItem.SummaryValue
                Dim deyer9 As Object = GridView1.Columns("GridColumn16").SummaryItem.SummaryValue
                meblegspin.Value = If(Not IsDBNull(deyer) AndAlso Convert.ToDecimal(deyer) <> 0, Convert.ToDecimal(deyer), 0.00D)
                edvspin.Value = If(Not IsDBNull(deyer3) AndAlso Convert.ToDecimal(deyer3) <> 0, Convert.ToDecimal(deyer3), 0.00D)
                faizspin.Value = If(Not IsDBNull(deyer8) AndAlso Convert.ToDecimal(deyer8) <> 0, Convert.ToDecimal(deyer8), 0.00D)
                endirimspin.Value = If(Not IsDBNull(deyer6) AndAlso Convert.ToDecimal(deyer6) <> 0, Convert.ToDecimal(deyer6), 0.00D)
                yekunspin.Value = If(Not IsDBNull(deyer9) AndAlso Convert.ToDecimal(deyer9) <> 0, Convert.ToDecimal(deyer9), 0.00D)
            End If

        Catch ex As Exception
            MsgBox(ex.StackTrace + "    XƏTA 2796")

        End Try
    End Sub
    ''' <summary>
    ''' Clears and focuses the barcode box before showing the stock picker modally, then disposes
    ''' the picker once it closes.
    ''' </summary>
    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs)

        Try

            Me.TextEdit1.Text = ""


            Me.TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles one scanned barcode. It fills mehsulqaliq (stock) and mehsulaxtar (product lookup)
    ''' for that barcode and branches on the number of lookup rows Fill returns. Zero rows shows a
    ''' not-found warning, one inactive product shows a blocked warning, and one active product adds
    ''' a line or merges it into an existing one. More than one match takes no branch and does
    ''' nothing.
    ''' </summary>
    Sub axtaris()
        Try
            Dim sure As String = Me.TextEdit1.Text
            Me.MehsulqaliqTableAdapter.Fill(Me.Setperakende.mehsulqaliq, sure)
            Dim exist As Integer
            exist = Me.MehsulaxtarTableAdapter.Fill(Me.Setperakende.mehsulaxtar, sure)
            If exist = 0 Then
                ses()
                xeberdarliq.LabelControl1.Text = "Barkod tapılmadı"
                xeberdarliq.LabelControl2.Text = ""
                Me.TextEdit1.Focus()
                Me.TextEdit1.Text = ""
                xeberdarliq.ShowDialog()
                xeberdarliq.Dispose()
            ElseIf (exist = 1 And MehsulaxtarBindingSource.Current("aktiv") = 0) Then
                ses()
                xeberdarliq.LabelControl1.Text = MehsulaxtarBindingSource.Current("mehsul")
                xeberdarliq.LabelControl2.Text = "Satışa İcazə Yoxdur"
                Me.TextEdit1.Focus()
                Me.TextEdit1.Text = ""
                xeberdarliq.ShowDialog()
                xeberdarliq.Dispose()
            ElseIf exist = 1 Then
                ' With merging off, every scan adds a separate line with the quantity from
                ' SpinEdit2, and SpinEdit2 is left unchanged for the next scan.
                If toplamacheckedit.Checked = False Then

                    AddNewRowToGrid()
                    GridView1.GetFocusedRow()("miqdar") = SpinEdit2.EditValue
                    Me.TextEdit1.Focus()
                    Me.TextEdit1.Text = ""
                    GridView1.UpdateCurrentRow()
                Else
                    If toplamacheckedit.Checked = True Then

                        ' With merging on, Find returns -1 only when no existing invoice line has
                        ' this barcode, so a first scan of a product creates its line.
                        If PerakendemalhereketBindingSource.Find("barkod", sure) = -1 Then

                            AddNewRowToGrid()
                            ' The stock figure comes from mehsulqaliq, filled above for the same
                            ' barcode. It is copied into the lookup row and then into the new grid
                            ' line.
                            MehsulaxtarBindingSource.Current("qaliq") = MehsulqaliqBindingSource.Current("qaliq")
                            GridView1.GetFocusedRow()("qaliq") = MehsulaxtarBindingSource.Current("qaliq")

                            GridView1.GetFocusedRow()("miqdar") = SpinEdit2.EditValue

                            ' In merge mode the quantity resets to 1 after each scan, so the next
                            ' scan counts as a single unit unless changed.
                            SpinEdit2.EditValue = 1
                            TextEdit1.Text = ""
                            Me.TextEdit1.Focus()
                            GridView1.UpdateCurrentRow()

                        Else


                            TextEdit1.Text = ""
                            Me.TextEdit1.Focus()
                            ' Moving the binding source to the found index makes the grid's
                            ' focused row the existing line, which the next two lines update.
                            PerakendemalhereketBindingSource.Position = PerakendemalhereketBindingSource.Find("barkod", sure).ToString
                            Dim converttext As String = GridView1.GetFocusedRow()("miqdar").ToString
                            ' VB turns the string into a number because the other operand is
                            ' numeric, so this adds the quantities. For example, an existing 2
                            ' plus a SpinEdit2 of 3 stores 5.
                            GridView1.GetFocusedRow()("miqdar") = converttext + SpinEdit2.EditValue


                            SpinEdit2.EditValue = 1
                            GridView1.UpdateCurrentRow()

                        End If

                    End If
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.StackTrace + "    0086")
        End Try

    End Sub

    ''' <summary>
    ''' Adds a grid line and fills it from the current mehsulaxtar row, so that row must already be
    ''' the scanned product. qiymet and Satisqiymet both start at the sale price sqiymet, and
    ''' menfetqiymet takes aqiymet.
    ''' </summary>
    Private Sub AddNewRowToGrid()
        GridView1.AddNewRow()
        GridView1.GetFocusedRow()("Mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
        GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
        GridView1.GetFocusedRow()("itemquantytpye") = MehsulaxtarBindingSource.Current("olcutipi")
        GridView1.GetFocusedRow()("itemqodetype") = MehsulaxtarBindingSource.Current("codetype")
        GridView1.GetFocusedRow()("vattype") = MehsulaxtarBindingSource.Current("edvderece")
        GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")
        GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")

        GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
        GridView1.GetFocusedRow()("Satisqiymet") = MehsulaxtarBindingSource.Current("sqiymet")
        GridView1.GetFocusedRow()("sqiymet2") = MehsulaxtarBindingSource.Current("sqiymet2")

        ' Needs the new row to be focused, because edvcontrol writes edv into whichever row has
        ' focus.
        edvcontrol()
        GridView1.GetFocusedRow()("kod") = MehsulaxtarBindingSource.Current("kod")
        GridView1.GetFocusedRow()("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")
        GridView1.GetFocusedRow()("icsay") = MehsulaxtarBindingSource.Current("icsay")

    End Sub
    ''' <summary>
    ''' Plays ses.wav in the background so the warning dialog opens without waiting for the sound.
    ''' The relative path depends on the working directory, and a failure is only reported in a
    ''' message box.
    ''' </summary>
    Sub ses()
        Try

            My.Computer.Audio.Play("ses.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(ex.Message + "    0084")

        End Try
    End Sub
    ''' <summary>
    ''' Sets the focused line's VAT rate. When the edvsatis setting is true it uses the product's
    ''' edv, otherwise it uses 0.
    ''' </summary>
    Sub edvcontrol()
        Try
            If AyarBindingSource.Current("edvsatis") = True Then
                GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")


            Else
                GridView1.GetFocusedRow()("edv") = 0


            End If
        Catch ex As Exception
            MsgBox(ex.Message + "  996565")
        End Try
    End Sub
    ''' <summary>
    ''' Stamps every data row of the grid with the current invoice header's id, number, dates, time,
    ''' customer and user, plus fixed type and warehouse values. It copies whatever the header holds
    ''' when called, so the header must already carry its final id.
    ''' </summary>
    Sub sonid()
        Try
            Dim current As Object
            current = QaimelerBindingSource.Current
            ' BeginUpdate stops the grid repainting after each of the many row writes
            ' until EndUpdate.
            GridView1.BeginUpdate()
            Try
            ' Every line row in the binding source, including rows the grid's filters hide, is
            ' visited exactly once.
            For Each drv As System.Data.DataRowView In PerakendemalhereketBindingSource.List

                drv.Row("idqaime") = current("id")
                ' Satır dizininde "idqaimetipi" sütununun değerini 5 olarak ayarla
                drv.Row("idqaimetipi") = 5

                ' Satır dizininde "idambar" sütununun değerini 1 olarak ayarla
                drv.Row("idambar") = 1

                ' Satır dizininde "nomre" sütununun değerini qaimelerBindingSource'ta bulunan nomre ile aynı olarak ayarla
                drv.Row("nomre") = current("nomre")

                ' Diğer sütunlar için aynı şekilde yap
                drv.Row("tarix1") = current("tarix1")
                drv.Row("tarix2") = current("tarix2")
                drv.Row("saat") = current("saat")
                drv.Row("idcari") = current("idcari")


                drv.Row("idistifadeci") = current("idistifadeci")
            Next

            Finally
                GridView1.EndUpdate()
            End Try
        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            ' Key code 13 is Enter, which a barcode scanner sends after the code.
            If e.KeyCode = 13 Then
                If TextEdit1.Text = "" Then
                    ' An empty Enter is swallowed so that it starts no search.
                    e.SuppressKeyPress = True
                Else
                    axtaris()
                End If
            End If
        Catch ex As Exception
            MsgBox("Bilinmiyən səbəbdən bir xəta baş verdi    XƏTA 2790")
            ' Clears the box after an error so the next scan starts clean.
            TextEdit1.Text = ""
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try


            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            stoksecim.ShowDialog()
            stoksecim.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected invoice lines. The totals refresh only when hesabla next runs.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)

        Try

            If GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                Exit Sub
            Else
                GridView1.DeleteSelectedRows()
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Try


            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()

            ' The product form gets today's registration date and the fixed VAT from settings
            ' (sabitedv) as defaults before AddNew creates its blank product.
            yenistok.SimpleButton12.Visible = True
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today()
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the stock-movement dialog for the focused line's product. idmal and the name are set,
    ''' and filtir is called before ShowDialog so the dialog opens already filtered.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            GridView1.GetFocusedRow()
            malhereketler.idmal = GridView1.GetFocusedRow()("idmal")

            malhereketler.LabelControl4.Text = GridView1.GetFocusedRow()("mehsulad")

            malhereketler.filtir()

            malhereketler.ShowDialog()
            malhereketler.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click

        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' Opens the audit log for the focused product with this form as owner. An empty grid
            ' returns early because there is no focused row to read.
            StokAuditLogForm.ShowForProduct(GridView1.GetFocusedRow()("idmal"), GridView1.GetFocusedRow()("mehsulad"), Me)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub yenisatisfaktura_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Filter, sorting and search text are cleared first so they are not stored in the
            ' saved layout and do not come back the next time the form opens.
            GridView1.ActiveFilter.Clear()
            GridView1.ClearSorting()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()

            ' Grid view'un layout'unu kaydediyoruz
            SafeGridLayoutManager.Save(GridView1, satisfaktura, InvoiceLayoutSchemaVersion)

        Catch ex As Exception

        End Try
    End Sub

End Class
