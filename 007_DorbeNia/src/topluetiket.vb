Imports DevExpress.XtraGrid.Columns
Imports FastReport
Imports Guna.UI2.WinForms.Suite
Imports DorbeNia.SETETIKET
Public Class topluetiket
    ''' <summary>
    ''' Relative path, resolved against the process working directory. Load reads the first grid's
    ''' layout from it and FormClosed writes it back.
    ''' </summary>
    Dim topluetiketler As String = "xml\topluetiket.xml"
    ''' <summary>
    ''' ForceInitialize builds the grid's columns before the saved layout is applied to them. The
    ''' product table is filled afterwards, so rows load into the restored column setup.
    ''' </summary>
    Private Sub topluetiket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GridControl1.ForceInitialize()
            If IO.File.Exists(topluetiketler) Then GridControl1.MainView.RestoreLayoutFromXml(topluetiketler)
            Me.MehsulTableAdapter.Fill(Me.SETETIKET.Mehsul)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The progress label stays hidden and empty until a bulk load starts.
        If LabelControl1 IsNot Nothing Then
            LabelControl1.Visible = False
            LabelControl1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Maps Nothing and DBNull to an empty string, so copied text columns never hold nulls.
    ''' </summary>
    Private Function ToStr(v As Object) As String
        If v Is Nothing OrElse v Is DBNull.Value Then Return ""
        Return v.ToString()
    End Function

    ''' <summary>
    ''' Turns a cell value into a Decimal, returning 0 for Nothing, DBNull, blank text or unparsable
    ''' text. Text is parsed with the current culture first. If that culture rejects it, spaces are
    ''' stripped and commas become dots before an invariant parse, so "1 234,5" becomes "1234.5" and
    ''' gives 1234.5.
    ''' </summary>
    Private Function ToDec0(v As Object) As Decimal
        If v Is Nothing OrElse v Is DBNull.Value Then Return 0D
        If TypeOf v Is Decimal Then Return CType(v, Decimal)
        Dim s As String = v.ToString().Trim()
        If s = "" Then Return 0D

        Dim d As Decimal
        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
        If Decimal.TryParse(s.Replace(" ", "").Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
        Return 0D
    End Function
    ''' <summary>
    ''' Copies the focused product row into the label table and gives it one label count. Called on
    ''' double-click of the product grid.
    ''' </summary>
    Sub Gonder()
        Try
            If GridView1.RowCount = 0 Then
                MsgBox("Göndəriləcək sətir yoxdur.", MsgBoxStyle.Information, "Məlumat")
                Exit Sub
            End If

            ' GetFocusedDataRow returns Nothing when no data row has focus, for example when a
            ' group row is focused.
            Dim drv = TryCast(GridView1.GetFocusedDataRow(), DataRow)
            If drv Is Nothing Then
                MsgBox("Sətir seçilmədi.", MsgBoxStyle.Exclamation, "Xəta")
                Exit Sub
            End If

            ' BindingSource-dan yeni sətir
            Dim nr = CType(MehsuletiketBindingSource.AddNew(), DataRowView)

            ' Only these fields are carried over. Text goes through ToStr and amounts go through
            ' ToDec0, so missing source values become "" or 0.
            nr("kod") = ToStr(drv("kod"))
            nr("barkod") = ToStr(drv("barkod"))
            nr("mehsul") = ToStr(drv("mehsul"))
            nr("sqiymet") = ToDec0(drv("sqiymet"))
            nr("edv") = ToDec0(drv("edv"))
            nr("kateqoriyad") = ToStr(drv("kateqoriyad"))
            nr("marka") = ToStr(drv("marka"))
            nr("model") = ToStr(drv("model"))
            nr("qrubad") = ToStr(drv("qrubad"))
            ' The initial label count is the product's "qaliq" value. A product with 7 in stock
            ' gets say = 7, and null or blank stock gives 0.
            nr("say") = ToDec0(drv("qaliq"))

            ' Commits the row that AddNew left in edit mode, so it appears in the label grid.
            MehsuletiketBindingSource.EndEdit()
            GridView2.BestFitColumns() ' ixtiyari: grid eni düzəlmək üçün
        Catch ex As Exception
            MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical, "Xəta")
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the filter and the find text first means the saved layout does not reopen with the
    ''' last search applied. Errors are swallowed so closing the form never fails.
    ''' </summary>
    Private Sub topluetiket_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try

            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(topluetiketler)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Uses the grid's find panel text as a live search over all visible product columns.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        Try
            GridView1.FindFilterText = TextEdit2.Text
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Removes the selected label rows from the in-memory Mehsuletiket table. Nothing in this class
    ''' writes that table to the database.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If GridView2.RowCount > 0 Then

                GridView2.DeleteSelectedRows()
            End If

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Sets one fixed label count on every row, then opens the print window.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If GridView2.RowCount = 0 Then
                LabelControl2.Text = "Etiket panelinə keçmək üçün ən azından bir məhsul seçməlisiniz"
                Exit Sub
            Else
                LabelControl2.Text = ""
            End If

            ' 1) SpinEdit-dən qiymət götür
            Dim miqdar As Decimal = 0D
            Try
                ' A non-numeric editor value makes Convert throw, and Nothing converts to 0. Both
                ' cases then fail the minimum check below.
                miqdar = Convert.ToDecimal(SpinEdit1.EditValue)
            Catch
                miqdar = 0D
            End Try

            ' 2) Minimum 1 şərti (qəbul edilməyənləri ekrana bildiririk və başqa halda addım atmırıq)
            If miqdar < 1D Then
                ' Any value under 1, such as 0.9, stops here before any row is changed.
                CustomMessageBox.Show("Minimum say 1 olmalıdır. 0 və ya 0.9 kimi dəyərlər qəbul edilmir.")
                Exit Sub
            End If

            ' 3) Bütün sətirlərin say sütununa int-ə kəsərək yazırıq (kəsirfərli dəyərin sonrasını atırıq)
            Dim sayint As Integer = Convert.ToInt32(Math.Truncate(miqdar))
            ' Overwrites every row, including counts taken from stock. Truncation means 2.7
            ' becomes 2. RowCount here counts only rows that pass the label-grid search.
            For i = 0 To GridView2.RowCount - 1
                GridView2.SetRowCellValue(i, "say", sayint)
            Next


            ' 4) Növbəti akışı aç 
            topluetiketcap.ShowDialog()
            ' Disposing the default instance after the dialog closes means the next reference
            ' creates a new form.
            topluetiketcap.Dispose()


        Catch

        End Try
    End Sub


    Private Sub GridControl1_DoubleClick_1(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Gonder()
    End Sub
    ''' <summary>
    ''' Live search over the label grid. It also narrows which rows the two count buttons loop over.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            GridView2.FindFilterText = TextEdit1.Text
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Keeps the stock-based counts that Gonder or the bulk load copied in, and raises every
    ''' non-positive or unreadable count to 1.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try

            ' 2) Grid boşdursa mesaj ver və çıx
            If GridView2.RowCount = 0 Then
                LabelControl2.Text = "Etiket panelinə keçmək üçün ən azından bir məhsul seçməlisiniz"
                Exit Sub
            Else
                LabelControl2.Text = ""
            End If

            ' 3) Təsdiq sorğusu
            Dim msg As String = "Qalıq miqdarı 0 olanlar 1 ədəd olaraq çıxarılacaq, " &
                            "0-dan böyük olanlar qalıq miqdarına görə çıxarılacaq. Davam edək?"
            ' Any result other than Yes leaves all counts unchanged.
            If CustomMessageBox.Show(msg) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub

            ' 4) Hər sətir üçün: say 0 və ya <=0 isə 1; say(0>) varsa dəyişmə
            For i = 0 To GridView2.RowCount - 1
                ' A DBNull cell turns into "" through Convert.ToString, fails TryParse and becomes
                ' 1. So do 0 and -3. A value of 2.5 is positive and stays as it is.
                Dim v = GridView2.GetRowCellValue(i, "say")
                Dim n As Decimal
                If Not (v IsNot Nothing AndAlso Decimal.TryParse(Convert.ToString(v), n)) _
                OrElse n <= 0D Then
                    GridView2.SetRowCellValue(i, "say", 1)
                End If
            Next

            ' 5) Növbəti akışını aç
            topluetiketcap.ShowDialog()
            topluetiketcap.Dispose()

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Adds every product row that passes the current product search to the label list. A large
    ''' list is built on a background thread so the window stays responsive.
    ''' </summary>
    Private Async Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try

            ' DataRowCount counts only data rows that pass the active filter or find text, so a
            ' search limits what is added.
            If GridView1.DataRowCount = 0 Then
                MsgBox("Göndəriləcək sətir yoxdur.", MsgBoxStyle.Information, "Məlumat")
                Exit Sub
            End If

            ' The form's other actions are disabled while the load runs.
            SimpleButton1.Enabled = False
            SimpleButton2.Enabled = False
            SimpleButton3.Enabled = False
            GridControl1.Enabled = False
            TextEdit2.Enabled = False

            If LabelControl1 IsNot Nothing Then
                LabelControl1.Visible = True
                LabelControl1.Text = "Yüklənir... Məhsul sayı çox olduğundan bu əməliyyat bir qədər çəkə bilər. Səbirli olun, yüklənən qədər gözləyin."
            End If

            ' Row values are copied into Item structures on the UI thread. This way the background
            ' task never reads grid or DataRow objects.
            Dim total As Integer = GridView1.DataRowCount
            Dim list As New List(Of Item)(total)
            For i As Integer = 0 To total - 1
                Dim dr = TryCast(GridView1.GetDataRow(i), DataRow)
                If dr Is Nothing Then Continue For

                list.Add(New Item With {
                    .kod = ToStr(dr("kod")),
                    .barkod = ToStr(dr("barkod")),
                    .mehsul = ToStr(dr("mehsul")),
                    .sqiymet = ToDec0(dr("sqiymet")),
                    .edv = ToDec0(dr("edv")),
                    .kateqoriyad = ToStr(dr("kateqoriyad")),
                    .marka = ToStr(dr("marka")),
                    .model = ToStr(dr("model")),
                    .qrubad = ToStr(dr("qrubad")),
                    .say = ToDec0(dr("qaliq"))
                })
            Next

            ' 3) Progress-reporter: UI-də hər N sətirdən bir göstəricini yenilə
            Dim prog As New Progress(Of Integer)(Sub(done)
                                                     If LabelControl1 IsNot Nothing Then
                                                         LabelControl1.Text = $"Yüklənir... ({done}/{total})"
                                                     End If
                                                 End Sub)

            ' 4) Hesablama + DataTable yığmağı arxa planda et (UI qapanmayacaq)
            Dim dt As DataTable = Await Task.Run(Function()
                                                     ' Clone copies the label table's schema without its
                                                     ' rows. The background task fills this separate
                                                     ' table and never touches the bound one.
                                                     Dim temp As DataTable = SETETIKET.Mehsuletiket.Clone()
                                                     Dim count As Integer = 0

                                                     For Each it In list
                                                         Dim row = temp.NewRow()
                                                         row("kod") = it.kod
                                                         row("barkod") = it.barkod
                                                         row("mehsul") = it.mehsul
                                                         row("sqiymet") = it.sqiymet
                                                         row("edv") = it.edv
                                                         row("kateqoriyad") = it.kateqoriyad
                                                         row("marka") = it.marka
                                                         row("model") = it.model
                                                         row("qrubad") = it.qrubad
                                                         row("say") = it.say
                                                         temp.Rows.Add(row)

                                                         count += 1
                                                         ' Hər 200 sətirdən bir progress report
                                                         If count Mod 200 = 0 Then CType(prog, IProgress(Of Integer)).Report(count)
                                                     Next

                                                     Return temp
                                                 End Function)
            ' 5) UI-də yalnız bir kərə DataSource-ə yükləyirik
            Try
                ' Suspending grid updates and table load notifications makes the merge refresh the
                ' grid once instead of once per row.
                GridView2.BeginDataUpdate()
                SETETIKET.Mehsuletiket.BeginLoadData()
                ' Merge appends the background table's rows to the bound table. preserveChanges
                ' False and MissingSchemaAction.Ignore mean columns missing from the target are
                ' dropped rather than added.
                SETETIKET.Mehsuletiket.Merge(dt, False, MissingSchemaAction.Ignore)
                SETETIKET.Mehsuletiket.EndLoadData()
                GridView2.EndDataUpdate()
                GridView2.BestFitColumns()
            Catch ex As Exception
                MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical, "Xəta")
            End Try

            ' The label stays visible with this text after the load finishes.
            If LabelControl1 IsNot Nothing Then
                LabelControl1.Text = "Bütün məhsullar yükləndi."
            End If


            SimpleButton1.Enabled = True
            SimpleButton2.Enabled = True
            SimpleButton3.Enabled = True
            GridControl1.Enabled = True
            TextEdit2.Enabled = True

        Catch ex As Exception
            MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical, "Xəta")
        End Try
    End Sub

    ' ===== Köməkçi struktur: məhsul məlumatlarını toplamaq üçün
    Private Structure Item
        Public kod As String
        Public barkod As String
        Public mehsul As String
        Public sqiymet As Decimal
        Public edv As Decimal
        Public kateqoriyad As String
        Public marka As String
        Public model As String
        Public qrubad As String
        Public say As Decimal
    End Structure
End Class
