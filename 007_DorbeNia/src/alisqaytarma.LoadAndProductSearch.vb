Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports System.Net.Http
Imports Newtonsoft.Json
Imports ExcelDataReader
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Security.Cryptography
Partial Public Class alisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub alisfaktura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            InvoiceVisualStyle.ConfigureActionBar(PanelControl3, TableLayoutPanel6, SimpleButton2, SimpleButton1, SimpleButton3, SimpleButton4, SimpleButton5)
            PanelControl5.Hide()
            GorunenmeblegSpinEdit.Hide()
            GridControl1.ForceInitialize()
            ' The grid must be initialized first so the saved layout has columns to apply to; the
            ' listed columns are the ones passed in for the default layout.
            SafeGridLayoutManager.RestoreOrDefault(GridView1, gridLayoutPath, InvoiceLayoutSchemaVersion, New String() {"idmal", "barkod", "miqdar", "qiymet"})
            InvoiceVisualStyle.ApplyFormAndGrid(Me, GridView1)
            InvoiceVisualStyle.ApplyInvoiceGridPolicy(GridView1)

            PanelControl4.Height = 142
            PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(248, 250, 252)
            PanelControl4.Appearance.Options.UseBackColor = True

            ' The units table is filled before the summary presenter is attached, because
            ' Setalis.mehsulolcu is passed to it.
            Me.MehsulolcuTableAdapter.Fill(Me.Setalis.mehsulolcu)
            Me.AmbarlarTableAdapter.Fill(Me.Setalis.ambarlar)
            Me.CarilerTableAdapter.Fill(Me.Setalis.cariler)
            Me.MehsulTableAdapter.Fill(Me.Setalis.mehsul)
            Me.AyarTableAdapter.Fill(Me.Setalis.Ayar)
            _invoiceSummaryPresenter = InvoiceLineSummaryPresenter.Attach(PanelControl3, TableLayoutPanel6, GridView1, MalhereketBindingSource, Setalis.mehsulolcu)

            ' The next number is the "alisqaytar" counter of the current Ayar row plus one,
            ' prefixed "ALQ", so a counter of 41 gives "ALQ42"; the counter itself is not changed
            ' here. Any failure during loading is shown in a message, and the form still opens.
            If IsNewInvoice = True Then
                ButtonEdit1.Text = "ALQ" & (AyarBindingSource.Current("alisqaytar") + 1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the typed barcode and adds or updates a grid line, then clears the box for the next
    ''' scan.
    ''' </summary>
    Sub axtaris()
        Try
            Dim scannedBarcode As String
            scannedBarcode = TextEdit1.Text

            ' FillBy returns the number of matching products; zero means the barcode is unknown,
            ' and more than one match falls through without adding anything.
            If MehsulaxtarTableAdapter.FillBy(Me.Setalis.mehsulaxtar, scannedBarcode) = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                MessageBox.Show("Barkod tapılmadı", "")

            ElseIf MehsulaxtarTableAdapter.FillBy(Me.Setalis.mehsulaxtar, scannedBarcode) = 1 Then
                ' With CheckEdit2 unchecked, every scan adds a separate line, even if the same
                ' barcode is already on the return.
                If CheckEdit2.Checked = False Then
                    GridView1.AddNewRow()
                    ' The new line copies the product id, barcode, unit, purchase price
                    ' ("aqiymet") and VAT from the matched product, so the price on the return is
                    ' the product's stored purchase price.
                    GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                    GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")
                    GridView1.GetFocusedRow()("miqdar") = SpinEdit5.EditValue
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    ' Committing the row and refreshing before qaliqgoster makes it see the new
                    ' line.
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()
                    qaliqgoster()
                    TextEdit1.Focus()
                ElseIf CheckEdit2.Checked = True Then
                    ' With CheckEdit2 checked, lines are merged by barcode: Find returns -1 only
                    ' when no line has this barcode yet.
                    If MalhereketBindingSource.Find("barkod", scannedBarcode) = -1 Then
                        GridView1.AddNewRow()
                        GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                        GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")
                        GridView1.GetFocusedRow()("miqdar") = SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()
                        qaliqgoster()
                        TextEdit1.Focus()
                    Else
                        TextEdit1.Text = ""
                        ' Moving the binding position also moves the grid focus, so GetFocusedRow
                        ' below returns the matching line rather than the last one.
                        MalhereketBindingSource.Position = MalhereketBindingSource.Find("barkod", scannedBarcode)
                        GridView1.UpdateCurrentRow()
                        Dim axcem As String = GridView1.GetFocusedRow()("miqdar").ToString
                        ' The scanned quantity is added to the line's current quantity; for
                        ' example, 2 on the line plus 3 in SpinEdit5 gives 5.
                        GridView1.GetFocusedRow()("miqdar") = axcem + SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()
                        qaliqgoster()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles barcodes starting with "27". It differs from axtaris in the merge rule and in always
    ''' clearing and refocusing the box at the end.
    ''' </summary>
    Sub kgaxtaris()
        Try
            Dim scannedBarcode As String
            ' The text reaching here is either the whole code or, for long codes, just the first
            ' seven characters set by the Enter handler.
            scannedBarcode = TextEdit1.EditValue.ToString

            If MehsulaxtarTableAdapter.FillBy(Me.Setalis.mehsulaxtar, scannedBarcode) = 0 Then
                MessageBox.Show(scannedBarcode + " Barkod məlumat bazasında  yoxdur", "Xəbərdarlıq", MessageBoxButtons.OK)
                TextEdit1.Text = ""
                SpinEdit5.EditValue = 1
            ElseIf MehsulaxtarTableAdapter.FillBy(Me.Setalis.mehsulaxtar, scannedBarcode) = 1 Then
                ' A barcode not yet on the return always gets a new line; only an existing barcode
                ' consults CheckEdit2.
                If MalhereketBindingSource.Find("barkod", scannedBarcode) = -1 Then
                    GridView1.AddNewRow()
                    GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")
                    GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")
                    GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                    GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                    GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")
                    GridView1.GetFocusedRow()("miqdar") = SpinEdit5.EditValue
                    SpinEdit5.EditValue = 1
                    TextEdit1.Text = ""
                    GridView1.UpdateCurrentRow()
                    GridView1.RefreshData()
                    qaliqgoster()
                Else
                    ' When merging, the quantity is added to the existing line and SpinEdit5 is
                    ' reset to 1, so a multiplier set with * applies to one scan only.
                    If CheckEdit2.Checked = True Then
                        TextEdit1.Text = ""
                        MalhereketBindingSource.Position = MalhereketBindingSource.Find("barkod", scannedBarcode)
                        GridView1.UpdateCurrentRow()
                        Dim axcem As String = GridView1.GetFocusedRow()("miqdar").ToString
                        GridView1.GetFocusedRow()("miqdar") = axcem + SpinEdit5.EditValue
                        TextEdit1.Text = ""
                        SpinEdit5.EditValue = 1
                        GridView1.RefreshData()
                        qaliqgoster()
                    Else
                        ' With merging off, a repeat scan adds another line for the same product.
                        GridView1.AddNewRow()
                        GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")
                        GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")
                        GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("aqiymet")
                        GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
                        GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")
                        GridView1.GetFocusedRow()("miqdar") = SpinEdit5.EditValue
                        SpinEdit5.EditValue = 1
                        TextEdit1.Text = ""
                        GridView1.UpdateCurrentRow()
                        GridView1.RefreshData()
                        qaliqgoster()
                    End If
                End If
            End If
            ' Runs on every outcome, so the box is empty and focused for the next scan even after
            ' an unknown code.
            TextEdit1.Text = ""
            TextEdit1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the carilersecim dialog modally and disposes it once it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prints the return: both report tables are filled by the id of the current Qaimeler record
    ''' before the report dialog opens, so an empty binding source lands in the catch and shows the
    ''' error.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Try
            Dim id As String = QaimelerBindingSource.Current("id")
            alisqaytarcap.RaporqaimeTableAdapter.FillBy(alisqaytarcap.Set_alisrapor.Raporqaime, id)
            alisqaytarcap.RapormalhereketTableAdapter.FillBy(alisqaytarcap.Set_alisrapor.rapormalhereket, id)
            alisqaytarcap.ShowDialog()
            alisqaytarcap.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                Else
                    ' Barcodes starting with "27" go to kgaxtaris. Codes of seven characters or
                    ' fewer are looked up as typed; longer codes are split into a seven-character
                    ' product code and a weight.
                    If TextEdit1.Text.StartsWith("27") Then
                        If TextEdit1.Text.Length = 7 Then
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length > 7 Then
                            Dim ilkh As String = Microsoft.VisualBasic.Left(TextEdit1.EditValue, 7)
                            Dim xetkod = Microsoft.VisualBasic.Right(TextEdit1.EditValue, 6)
                            ' The weight is built from the last six characters: for
                            ' "2712345001234" they are "001234", the first five are "00123", and a
                            ' comma inserted at index 6-4=2 gives "00,123".
                            Dim cekikg = Microsoft.VisualBasic.Left(xetkod, 5).Insert(xetkod.Length - 4, ",")
                            TextEdit1.Text = ilkh
                            ' The parsed weight goes into SpinEdit5 before the lookup, and
                            ' TextEdit1 now holds only the seven-character product code.
                            SpinEdit5.EditValue = cekikg
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length < 7 Then
                            kgaxtaris()
                        End If
                    Else
                        axtaris()
                    End If

                End If
            ElseIf e.KeyCode = Keys.Multiply Then
                ' The * key turns the typed number into the quantity for the next scan: typing 3
                ' then * puts 3 in SpinEdit5 and clears the box. Empty or zero input is discarded.
                If TextEdit1.EditValue = "" Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""
                ElseIf TextEdit1.EditValue = 0 Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""
                ElseIf CDbl(TextEdit1.Text) > 0 Then
                    e.SuppressKeyPress = True
                    SpinEdit5.Text = TextEdit1.EditValue
                    TextEdit1.EditValue = ""
                End If
            End If

            ' + and - change the quantity of the focused grid line by one. Suppressing the key
            ' press keeps the sign out of the barcode box.
            If e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    Dim miqdar As String = GridView1.GetFocusedRow()("miqdar")
                    GridView1.GetFocusedRow()("miqdar") = CDbl(miqdar) + 1
                End If

            ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    Dim miqdar As String = GridView1.GetFocusedRow()("miqdar")
                    ' A quantity of 1 or less is left unchanged, so the minus key never takes a
                    ' line below 1.
                    If CDbl(miqdar) <= 1 Then
                        miqdar = 1
                    Else
                        GridView1.GetFocusedRow()("miqdar") = CDbl(miqdar) - 1
                    End If
                    e.Handled = True
                End If
            End If

            ' The arrow keys move the grid focus while the cursor stays in the barcode box;
            ' committing the row keeps edits made to the line just left.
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


End Class
