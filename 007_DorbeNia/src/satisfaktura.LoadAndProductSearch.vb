Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class satisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' On load the grid layout and styling are applied first, then the lookup tables are filled.
    ''' The line summary presenter is attached only after mehsulolcu is filled, because it is handed
    ''' that table. The Ayar row must be loaded before the invoice number below can be read from it.
    ''' If any step throws, the Catch shows the error, so the remaining steps are skipped and the form
    ''' opens anyway.
    ''' </summary>
    Private Sub alisfaktura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PanelControl5.Hide()
            GorunenmeblegSpinEdit.Hide()
            ' ForceInitialize builds the grid's columns before the saved layout and the style
            ' policy are applied to them.
            GridControl1.ForceInitialize()
            SafeGridLayoutManager.RestoreOrDefault(GridView1, gridLayoutPath, InvoiceLayoutSchemaVersion, "idmal", "barkod", "miqdar", "qiymet")
            InvoiceVisualStyle.ApplyInvoiceGridPolicy(GridView1)
            Me.AmbarlarTableAdapter.Fill(Me.Setalis.ambarlar)
            MehsulolcuTableAdapter.Fill(Setalis.mehsulolcu)
            Me.CarisiyahiTableAdapter.Fill(Me.Setalis.Carisiyahi)
            Me.MehsulaxtarTableAdapter.Fill(Me.Setalis.mehsulaxtar)

            Me.AyarTableAdapter.Fill(Me.Setalis.Ayar)
            _invoiceSummaryPresenter = InvoiceLineSummaryPresenter.Attach(PanelControl3, TableLayoutPanel6, GridView1, MalhereketBindingSource, Setalis.mehsulolcu)

            ' When IsNewInvoice is True, the shown number is "ST" plus the next satisno. In VB, + binds
            ' tighter than &, so a stored satisno of 41 shows as ST42. nomre later stores that
            ' increment.
            If IsNewInvoice = True Then
                ButtonEdit1.Text = "ST" & Me.AyarBindingSource.Current("satisno") + 1
            End If

            ' An IdcariSpinEdit value of 0 means no account is chosen, so the balance label is
            ' blanked. Otherwise the label shows the qaliq column of the chosen account.
            If IdcariSpinEdit.EditValue = 0 Then
                LabelControl12.Text = ""
            Else
                LabelControl12.Text = "Qalıq Hesab  " & IdcariSpinEdit.GetColumnValue("qaliq")
            End If
        Catch ex As Exception
            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Plays ses.wav in the background as an alert before unknown-barcode handling. The relative
    ''' path resolves against the current working directory, and any playback error is shown in a
    ''' message box.
    ''' </summary>
    Public Sub ses()
        Try
            My.Computer.Audio.Play("ses.wav", AudioPlayMode.Background)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handles one scan. FillBy loads the products matching the typed barcode into mehsulaxtar and
    ''' returns how many rows it loaded. Zero goes to unknown-barcode handling and exactly one adds
    ''' or merges an invoice line. Any other count falls through, so the invoice is left unchanged.
    ''' </summary>
    Public Sub axtaris()
        Try
            Dim axtaris As String = TextEdit1.Text

            Dim malvarmi As Integer

            malvarmi = Me.MehsulaxtarTableAdapter.FillBy(Me.Setalis.mehsulaxtar, axtaris)

            If malvarmi = 0 Then

                ' With CheckEdit1 off, an unknown barcode only raises a warning and clears the
                ' box. With it on, the new-product dialog opens with the scanned barcode filled
                ' in.
                If CheckEdit1.Checked = False Then
                    ses()
                    MessageBox.Show(axtaris & " Barkod məlumat bazasında yoxdur", "Xəbərdarlıq", MessageBoxButtons.OK)
                    TextEdit1.Text = ""
                    Exit Sub
                Else
                    ses()
                    ' 1. Default dəyəri set edirik
                    yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = DateTime.Today

                    yenistok.Setmehsul.mehsul.barkodColumn.DefaultValue = TextEdit1.Text
                    yenistok.SimpleButton12.Visible = True
                    yenistok.MehsulBindingSource.AddNew()
                    TextEdit1.Focus()
                    TextEdit1.Text = ""
                    ' ShowDialog blocks until the product dialog closes, and the form is disposed
                    ' right after. No invoice line is added for this scan.
                    yenistok.ShowDialog()
                    yenistok.Dispose()
                    Exit Sub

                End If
            ElseIf malvarmi = 1 Then

                ' With CheckEdit2 off, every scan adds a separate line, even when the same barcode
                ' is already on the invoice. With it on, a matching line has its quantity raised
                ' instead.
                If CheckEdit2.Checked = False Then
                    ' The new row copies the product id, unit, name, barcode and edv from the
                    ' search result. Its qiymet comes from sqiymet and its menfetqiymet from
                    ' aqiymet.
                    GridView1.AddNewRow()
                    GridView1.SetFocusedRowCellValue("idmal", MehsulaxtarBindingSource.Current("id"))
                    GridView1.SetFocusedRowCellValue("idolcu", MehsulaxtarBindingSource.Current("idolcu"))
                    GridView1.SetFocusedRowCellValue("mehsulad", MehsulaxtarBindingSource.Current("mehsul"))
                    GridView1.SetFocusedRowCellValue("barkod", MehsulaxtarBindingSource.Current("barkod"))
                    GridView1.SetFocusedRowCellValue("qiymet", MehsulaxtarBindingSource.Current("sqiymet"))
                    GridView1.SetFocusedRowCellValue("menfetqiymet", MehsulaxtarBindingSource.Current("aqiymet"))
                    GridView1.SetFocusedRowCellValue("edv", MehsulaxtarBindingSource.Current("edv"))

                    ' The quantity comes from SpinEdit5, which the Multiply key sets. SpinEdit5 is
                    ' not reset here, so a quantity entered with * applies to every later scan
                    ' until it is changed.
                    GridView1.SetFocusedRowCellValue("miqdar", SpinEdit5.EditValue)

                    qaliqgoster()
                    SpinEdit1.EditValue = 1
                    TextEdit1.Text = ""
                    ' UpdateCurrentRow commits the new row to the bound source before the grid is
                    ' refreshed, so it no longer sits in the grid as an uncommitted new row.
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()
                    TextEdit1.Focus()
                    Exit Sub
                ElseIf CheckEdit2.Checked = True Then
                    ' Find searches the rows already bound to MalhereketBindingSource for the
                    ' scanned barcode. It returns the row's index, or -1 when no line matches.
                    Dim foundIndex As Integer = Me.MalhereketBindingSource.Find("barkod", axtaris)

                    ' Eğer barkod bulunamadıysa
                    If foundIndex = -1 Then
                        GridView1.AddNewRow()
                        GridView1.SetFocusedRowCellValue("idmal", MehsulaxtarBindingSource.Current("id"))
                        GridView1.SetFocusedRowCellValue("idolcu", MehsulaxtarBindingSource.Current("idolcu"))
                        GridView1.SetFocusedRowCellValue("mehsulad", MehsulaxtarBindingSource.Current("mehsul"))
                        GridView1.SetFocusedRowCellValue("barkod", MehsulaxtarBindingSource.Current("barkod"))
                        GridView1.SetFocusedRowCellValue("qiymet", MehsulaxtarBindingSource.Current("sqiymet"))
                        GridView1.SetFocusedRowCellValue("menfetqiymet", MehsulaxtarBindingSource.Current("aqiymet"))
                        GridView1.SetFocusedRowCellValue("edv", MehsulaxtarBindingSource.Current("edv"))
                        GridView1.SetFocusedRowCellValue("miqdar", SpinEdit5.EditValue)
                        qaliqgoster()
                        SpinEdit1.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()
                        TextEdit1.Focus()

                        Exit Sub
                    Else
                        TextEdit1.Text = ""


                        ' Satır bulundu, MalhereketBindingSource'un pozisyonunu ayarla
                        Me.MalhereketBindingSource.Position = foundIndex

                        ' Gerekirse Dataset'teki değeri güncelle
                        GridView1.UpdateCurrentRow()
                        ' GridView üzerindeki miktar sütunundaki değeri al
                        Dim eskimiqdarvalue As Decimal
                        ' Reads the quantity from the focused grid row, which follows the binding
                        ' source position set above, and adds the SpinEdit5 amount. For example, a
                        ' line holding 3 with SpinEdit5 at 2 becomes 5.
                        eskimiqdarvalue = Convert.ToDecimal(GridView1.GetFocusedRowCellValue("miqdar"))
                        eskimiqdarvalue = Decimal.Add(eskimiqdarvalue, Convert.ToDecimal(SpinEdit5.EditValue))
                        GridView1.SetFocusedRowCellValue("miqdar", eskimiqdarvalue)

                        qaliqgoster()
                        SpinEdit1.EditValue = 1
                        ' Gerekirse Dataset'i güncelle
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()


                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any error during the lookup or the row edits is reported in a message box. The
            ' barcode text may stay in the box.
            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the account selection dialog modally and disposes it when it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Prints the current invoice. The three report tables on satiscapetme are filled with the
    ''' current invoice id and the chosen account id, then the report dialog is shown. The invoice
    ''' id is passed as text to one FillBy and through CInt to the other, so it must be numeric. A
    ''' missing current row or account value throws, and the message is shown instead.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try

            Dim idqaimepe As String = QaimelerBindingSource.Current("id")
            Dim idcari As String
            idcari = IdcariSpinEdit.EditValue.ToString
            satiscapetme.RaporqaimeTableAdapter.FillBy(satiscapetme.Set_satisrapor.Raporqaime, idqaimepe)
            satiscapetme.RapormalhereketTableAdapter.FillBy(satiscapetme.Set_satisrapor.Rapormalhereket, CInt(idqaimepe))
            satiscapetme.CarisiyahiTableAdapter.Fill(satiscapetme.Set_satisrapor.Carisiyahi, idcari)
            satiscapetme.ShowDialog()
            satiscapetme.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Adds 25 named columns to the given table. Columns.Add(name) creates String columns, so every
    ''' value is stored as text. Calling this twice on the same table throws, because the column
    ''' names would repeat.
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

    ''' <summary>
    ''' The barcode box also acts as the keypad for the invoice. Enter looks up the typed barcode, *
    ''' sets the scan quantity, + and - change the focused line, and Up and Down move between lines.
    ''' Any error in here is swallowed silently.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then
                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                    Exit Sub

                Else
                    axtaris()
                End If


            ElseIf e.KeyCode = Keys.Multiply Then
                ' Typing a number and then * moves it into SpinEdit5 and clears the box, so typing
                ' 5, pressing * and then scanning adds 5 units. Empty or zero input is just
                ' cleared. Text that is not a number fails the late-bound comparison with 0 and
                ' ends in the outer Catch.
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
            If e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True

                Else
                    e.SuppressKeyPress = True
                    ' The quantity is read as a String, and VB late binding converts it for the
                    ' arithmetic, so "3" becomes 4. The value is written straight into the focused
                    ' row.
                    Dim tmp1 As String = GridView1.GetFocusedRow()("miqdar")
                    GridView1.GetFocusedRow()("miqdar") = tmp1 + 1
                End If
            ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then

                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True

                Else
                    e.SuppressKeyPress = True
                    Dim tmp1 As String = GridView1.GetFocusedRow()("miqdar")
                    ' Minus never takes a quantity below 1: a line holding 4 becomes 3, while a
                    ' line holding 1 stays at 1.
                    If tmp1 <= 1 Then
                        tmp1 = 1

                    Else
                        GridView1.GetFocusedRow()("miqdar") = tmp1 - 1
                    End If
                    e.Handled = True

                End If
            End If
            ' Up and Down move the grid's focused line while typing focus stays in the barcode
            ' box. The newly focused row is then committed with UpdateCurrentRow.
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

        End Try
    End Sub
    ''' <summary>
    ''' Uses up the invoice number shown at load. While IsNewInvoice is True, satisno is raised by one and
    ''' written back through the table adapter, then IsNewInvoice is cleared so repeat calls change nothing.
    ''' For example, a stored 41 becomes 42, matching the ST42 shown on the form.
    ''' </summary>
    Public Sub nomre()
        Try
            If IsNewInvoice = True Then
                Me.AyarBindingSource.Current("satisno") = Convert.ToInt32(Me.AyarBindingSource.Current("satisno")) + 1
                Me.AyarBindingSource.EndEdit()
                Me.AyarTableAdapter.Update(Me.Setalis.Ayar)
                IsNewInvoice = False
            End If

        Catch ex As Exception
            Throw
        End Try


    End Sub

End Class
