Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports WeldaRio

''' <summary>
''' Sales, discounts, returns and held sales from the login with the seed PIN, through the sale screen perakendesatis as
''' giris's sale button opens it and the screen's own buttons and dialogs, on the database JobsDatabase
''' makes; the licence is set valid in the test code, as FiscalLoginTests does.
''' </summary>
Public Class SaleJobsTests

    ''' <summary>
    ''' A cash and a card sale with the CashPOS register (stubs/fiscal) and the receipt printer terminal.mdb names (the CUPS
    ''' printer PDF, receipts printed as files in ~/PDF): a cash sale (Nağd, then the receipt button of the
    ''' payment window) and a card sale (Bank) of two products each, the cheese by a weighed barcode (its
    ''' EAN-13 holds the weight), are sent to the register and saved with their lines, numbered from
    ''' dbo.Ayar, the tea campaign's 10 % applied and recorded, a receipt printed for each (the cash sale's,
    ''' shown again by the history, with its number); a barcode that does not exist is reported.
    ''' </summary>
    <Fact>
    Public Sub Sale_CashAndCard_SavedNumberedAndPrinted_CampaignApplied_UnknownBarcodeSaid()
        Dim tag = DateTime.UtcNow.Ticks.ToString().Substring(9)
        Dim tea = "469" & tag, cheese = "27" & tag.Substring(tag.Length - 5)
        JobsDatabase.Prepare()
        Product("Çay 100q", tea, 10D)
        Product("Pendir", cheese, 12D, 2)
        Dim campaign = CInt(JobsDatabase.Scalar("INSERT INTO dbo.SatisKampaniyasi (Ad, Veziyyet, HedefNovu, EndirimNovu, EndirimDeyeri, BaslamaVaxti, BitmeVaxti) OUTPUT INSERTED.Id VALUES (@p0, 1, 2, 1, 10, @p1, @p2)",
                                                "Çay həftəsi " & tag, Date.Today.AddDays(-1), Date.Today.AddYears(5)))
        JobsDatabase.Scalar("INSERT INTO dbo.SatisKampaniyaMehsul (KampaniyaId, MehsulId) SELECT @p0, id FROM dbo.mehsul WHERE barkod = @p1", campaign, tea)
        Dim number = CDec(JobsDatabase.Scalar("SELECT TOP (1) ISNULL(perakendeqebzno, 0) FROM dbo.Ayar ORDER BY id"))
        Dim printed = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim receiptFiles = Function() If(Directory.Exists(printed), Directory.GetFiles(printed).Length, 0)
        Dim printedBefore = receiptFiles()

        Dim register As New FiscalStandIn("cashpos", "user=kassir", "password=5555")
        Try
            PosProgram.SetRegister(register.Port.ToString(), "kassir", "5555", "")
            PosProgram.Terminal("UPDATE ayar SET cekprinter = 'PDF', qebzcixsin = 1")
            Using program = PosProgram.LoggedIn("cashpos")
                Dim login = program.LoginForm
                login.ButtonOpenShift.Enabled = True ' what a valid licence leaves
                program.Run(AddressOf login.ButtonOpenShift.PerformClick, Function() login.Enabled AndAlso login.Buttonsales.Enabled, 60)
                program.WhileShown(Of perakendesatis)(AddressOf login.Buttonsales.PerformClick,
                    Sub(sale)
                        Scan(sale, "4699999999999")
                        Assert.Contains(program.Said, Function(s) s.Contains("Barkod tapılmadı"))
                        Scan(sale, tea)
                        Scan(sale, cheese & "012345") ' 1.234 kg
                        Assert.Equal(2, sale.GridView1.RowCount)
                        ' the lines and the header row as the grid shows them: each at least one line of its text high
                        Dim shown = sale.GridControl1.Controls.OfType(Of DataGridView)().Single()
                        Assert.All(Enumerable.Range(0, shown.RowCount).Select(Function(i) shown.Rows(i)),
                                   Sub(r) Assert.True(r.Height >= r.Cells(0).InheritedStyle.Font.Height, $"row {r.Height} px, text line {r.Cells(0).InheritedStyle.Font.Height} px"))
                        Dim headerFont = If(shown.ColumnHeadersDefaultCellStyle.Font, shown.Font)
                        Assert.True(shown.ColumnHeadersHeight >= headerFont.Height, $"header {shown.ColumnHeadersHeight} px, text line {headerFont.Height} px")
                        program.WhileShown(Of nbaodenis)(AddressOf sale.nagdbutton.PerformClick,
                            Sub(pay)
                                Assert.Equal(23.81D, CDec(pay.satismeblegiSpinEdit.EditValue)) ' 10 - 10 % + 1.234 x 12
                                pay.nagd_qebzvar_button.PerformClick()
                                program.Run(Sub()
                                            End Sub, Function() Not pay.Visible, 60)
                            End Sub)
                        Assert.Equal(0, sale.GridView1.RowCount)

                        Scan(sale, tea)
                        Scan(sale, cheese & "020005") ' 2 kg
                        Assert.True(program.Run(AddressOf sale.bankbutoon.PerformClick, Function() sale.GridView1.RowCount = 0, 60), String.Join(" | ", program.Said))
                    End Sub)
                ' the cash sale's receipt as it printed, shown again by the history (Baxmaq) from the same template and data
                Dim cashSale = JobsDatabase.Scalar("SELECT MIN(id) FROM dbo.Qaimeler WHERE idqaimetip = 5 AND id IN (SELECT idqaime FROM dbo.malhereket WHERE barkod = @p0)", tea)
                program.WhileShown(Of tarixce)(AddressOf login.btntarixce.PerformClick,
                    Sub(history)
                        history.GridView1.FocusedRowHandle = history.GridView1.LocateByValue("id", cashSale)
                        program.WhileShown(Of qebzreport)(AddressOf history.Button2.PerformClick,
                            Sub(receipt) Assert.Contains($"Qəbz № {number + 1}", PosProgram.Printed(receipt.PreviewControl1.Report)))
                    End Sub)
            End Using
        Finally
            PosProgram.Terminal("UPDATE ayar SET cekprinter = '', qebzcixsin = 0")
            WeldaRio.My.MySettings.Default("cashpos") = False
            register.Dispose()
        End Try

        Dim receipts = Table("SELECT id, nomre, idodenistip, nagdodeme, kreditodeme, endirim, yekunmebleg, odendi, documentid, documentnumber FROM dbo.Qaimeler WHERE idqaimetip = 5 AND id IN (SELECT idqaime FROM dbo.malhereket WHERE barkod = @p0) ORDER BY id", tea)
        Assert.Equal(2, receipts.Rows.Count)
        Dim saved = receipts.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("nomre"), r("idodenistip"), Money(r("nagdodeme")), Money(r("kreditodeme")), Money(r("endirim")), Money(r("yekunmebleg")), Money(r("odendi")), r("documentnumber"))).ToArray()
        Assert.Equal({$"{number + 1} 1 23.81 0 1 23.81 23.81 1", $"{number + 2} 2 0 33 1 33 33 2"}, saved)
        Dim cash = receipts.Rows(0)
        Assert.NotEqual("", cash("documentid").ToString())
        Assert.Equal(number + 2, CDec(JobsDatabase.Scalar("SELECT TOP (1) perakendeqebzno FROM dbo.Ayar ORDER BY id")))
        Dim lines = Table("SELECT mehsulad, miqdar, cixan, setirtoplam FROM dbo.malhereket WHERE idqaime = @p0 ORDER BY mehsulad", cash("id"))
        Assert.Equal({"Pendir 1.234 1.234 14.81", "Çay 100q 1 1 9"},
                     lines.Rows.Cast(Of DataRow)().Select(Function(r) r("mehsulad") & " " & Money(r("miqdar")) & " " & Money(r("cixan")) & " " & Money(r("setirtoplam"))).OrderBy(Function(s) s, StringComparer.Ordinal))
        For Each receipt As DataRow In receipts.Rows
            Assert.Equal(1D, CDec(JobsDatabase.Scalar("SELECT SUM(EndirimMeblegi) FROM dbo.SatisKampaniyaTetbiqi WHERE QaimeId = @p0 AND KampaniyaId = @p1", receipt("id"), campaign)))
        Next
        Dim limit = Date.Now.AddSeconds(60)
        While receiptFiles() < printedBefore + 2 AndAlso Date.Now < limit
            Threading.Thread.Sleep(200)
        End While
        Assert.Equal(printedBefore + 2, receiptFiles())
    End Sub

    ''' <summary>
    ''' Line and total discount, seller, bonus card, return: two products scanned, 10 % off the
    ''' tea (M/Endirim), 2.00 off the whole sale (S/Endirim, Məbləğ), the seller chosen (Satıcılar) and a
    ''' new bonus card made from the card search (Bonus: the card is not found yet; Yeni Kart refuses it
    ''' without a bonus percent, then saves it and puts it on the sale); paid in cash; then the receipt is
    ''' returned by its number (Qaytar, Qəbzlə qaytarma, qaimeqaytarma, its lines drawn in the window's
    ''' grid) and the return paid back in cash.
    ''' </summary>
    <Fact>
    Public Sub Sale_DiscountsSellerAndNewBonusCard_ThenReturnedByReceipt_CardWithoutPercentRefused()
        Dim tag = DateTime.UtcNow.Ticks.ToString().Substring(9)
        Dim tea = "469" & tag, sugar = "470" & tag, card = "BK" & tag, seller = "Leyla " & tag
        JobsDatabase.Prepare()
        Product("Çay 100q", tea, 10D)
        Product("Şəkər 1kq", sugar, 5D)
        JobsDatabase.Scalar("INSERT INTO dbo.Saticilar (saticiadsoyad, aktiv) VALUES (@p0, 1)", seller)
        Selling(
            Sub(program, sale)
                Scan(sale, tea)
                Scan(sale, sugar)
                Scan(sale, sugar)
                sale.GridView1.FocusedRowHandle = 0
                program.WhileShown(Of faizdeyis)(AddressOf sale.mendirimbutton.PerformClick,
                    Sub(f)
                        f.SpinEdit1.EditValue = 10D
                        f.SimpleButton1.PerformClick() ' Faiz
                    End Sub)
                Assert.Equal({"1,00", "19,00"}, {sale.LabelControl4.Text, sale.LabelControl5.Text})
                program.WhileShown(Of faizform)(AddressOf sale.sendirimbutton.PerformClick,
                    Sub(f)
                        f.SpinEdit1.EditValue = 2D
                        f.SimpleButton6.PerformClick() ' Məbləğ
                    End Sub)
                Assert.Equal({"2,00", "18,00"}, {sale.LabelControl4.Text, sale.LabelControl5.Text})
                program.WhileShown(Of emekdaslar)(AddressOf sale.emekdasbutton.PerformClick,
                    Sub(f)
                        f.TextEdit1.EditValue = seller
                        PosProgram.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                    End Sub)
                program.WhileShown(Of kartaxtar)(AddressOf sale.bonusbuton.PerformClick,
                    Sub(search)
                        search.TextEdit1.EditValue = card
                        search.SimpleButton2.PerformClick()
                        Assert.Equal("Kart tapılmadı", search.LabelControl2.Text)
                        program.WhileShown(Of yenikart)(AddressOf search.SimpleButton1.PerformClick, ' Yeni Kart
                            Sub(f)
                                f.AdsoyadTextEdit.EditValue = "Aysel Məmmədova"
                                f.KartnoTextEdit.EditValue = card
                                f.FaizSpinEdit.EditValue = 0D
                                f.qaytarbutton.PerformClick() ' Saxla Və Bonus
                                Assert.Equal("Bonus Faizi Əlavə Olunmuyub", f.LabelControl1.Text)
                                f.FaizSpinEdit.EditValue = 5D
                                f.qaytarbutton.PerformClick()
                            End Sub)
                    End Sub)
                Pay(program, sale)

                Dim sold = Convert.ToString(JobsDatabase.Scalar("SELECT nomre FROM dbo.Qaimeler WHERE idqaimetip = 5 AND id = (SELECT MAX(idqaime) FROM dbo.malhereket WHERE barkod = @p0)", tea))
                program.WhileShown(Of qaimeqaytarma)(
                    Sub() program.WhileShown(Of qaytarmamenu)(AddressOf sale.qaytarbutton.PerformClick, Sub(menu) menu.SimpleButton1.PerformClick()),
                    Sub(f)
                        f.TextEdit4.EditValue = "Yox" & tag ' no such receipt: nothing found, the units' names kept
                        f.Button4.PerformClick()
                        f.TextEdit4.EditValue = sold ' Qəbz Nö
                        f.Button4.PerformClick()
                        Dim found = f.GridView1
                        Assert.Equal({"Çay 100q 1,000 9,00", "Şəkər 1kq 2,000 9,00"},
                                     Enumerable.Range(0, found.RowCount).Select(Function(r) String.Join(" ", found.GetRowCellDisplayText(r, "mehsulad"), found.GetRowCellDisplayText(r, "miqdar"), found.GetRowCellDisplayText(r, "GridColumn16"))))
                        Application.DoEvents()
                        For Each column In found.VisibleColumns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)()
                            Assert.True(Drawn(f.GridControl1, 0, column) AndAlso Drawn(f.GridControl1, 1, column), column.FieldName & " drawn blank")
                        Next
                        f.SimpleButton3.PerformClick() ' Hamısını Seç
                    End Sub)
                Assert.Equal({"6", "2", "18,00"}, {Convert.ToString(sale.IdtipSpinEdit.EditValue), sale.GridView1.RowCount.ToString(), sale.LabelControl5.Text})
                Assert.True(program.Run(AddressOf sale.nagdbutton.PerformClick, Function() sale.GridView1.RowCount = 0, 60), String.Join(" | ", program.Said))
            End Sub)

        Dim cardId = JobsDatabase.Scalar("SELECT id FROM dbo.Kartlar WHERE kartno = @p0 AND faiz = 5", card)
        Dim receipts = Table("SELECT id, idqaimetip, idkart, bonusbarkod, bonusfaiz, mebleg, endirim, yekunmebleg, nagdodeme FROM dbo.Qaimeler WHERE id IN (SELECT idqaime FROM dbo.malhereket WHERE barkod = @p0) ORDER BY id", tea)
        Assert.Equal({"5 " & cardId.ToString() & " " & card & " 5 20 2 18 18", "6 0 0 0 20 2 18 18"},
                     receipts.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("idqaimetip"), r("idkart"), r("bonusbarkod"), Money(r("bonusfaiz")), Money(r("mebleg")), Money(r("endirim")), Money(r("yekunmebleg")), Money(r("nagdodeme")))))
        Dim lines = Table("SELECT q.idqaimetip, m.mehsulad, m.cixan, m.giren, m.endirimfaiz, m.satici FROM dbo.malhereket m JOIN dbo.Qaimeler q ON q.id = m.idqaime WHERE q.id IN (@p0, @p1) ORDER BY q.id, m.mehsulad", receipts.Rows(0)("id"), receipts.Rows(1)("id"))
        Assert.Equal({"5 Çay 100q 1 0 10", "5 Şəkər 1kq 2 0 10", "6 Çay 100q 0 1 10", "6 Şəkər 1kq 0 2 10"},
                     lines.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("idqaimetip"), r("mehsulad"), Money(r("cixan")), Money(r("giren")), Money(r("endirimfaiz")))))
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(seller, r("satici")))
    End Sub

    ''' <summary>
    ''' A held, recalled and cancelled sale: with two products on the screen the basket (Səbət) does
    ''' not open; the sale is held (Gözləmə, with a note) and the screen emptied; the basket brings it back
    ''' (Satışa Göndər) and forgets it; then the sale is cancelled (İmtina), its lines logged as cancelled.
    ''' </summary>
    <Fact>
    Public Sub Sale_HeldRecalledAndCancelled_BasketClosedWhileSelling()
        Dim tag = DateTime.UtcNow.Ticks.ToString().Substring(9)
        Dim tea = "469" & tag, sugar = "470" & tag, note = "Müştəri qayıdacaq " & tag
        JobsDatabase.Prepare()
        Product("Çay 100q", tea, 10D)
        Product("Şəkər 1kq", sugar, 5D)
        Selling(
            Sub(program, sale)
                Scan(sale, tea)
                Scan(sale, sugar)
                sale.sebetbutton.PerformClick()
                Application.DoEvents()
                Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is sebet)

                program.WhileShown(Of gozletme)(AddressOf sale.gozlebutton.PerformClick,
                    Sub(f)
                        f.QeydTextBox.Text = note
                        f.SimpleButton1.PerformClick() ' Gözlət
                    End Sub)
                Assert.Equal(0, sale.GridView1.RowCount)
                Dim held = JobsDatabase.Scalar("SELECT id FROM dbo.Pegozlemebasliq WHERE qeyd = @p0", note)
                Assert.Equal(2, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM dbo.Perakendegozleyenmallar WHERE idbasliq = @p0", held)))

                program.WhileShown(Of sebet)(AddressOf sale.sebetbutton.PerformClick,
                    Sub(f)
                        f.GridView2.FocusedRowHandle = f.GridView2.LocateByValue("qeyd", note)
                        Assert.Equal(2, f.GridView1.RowCount)
                        f.SimpleButton5.PerformClick() ' Satışa Göndər
                    End Sub)
                Assert.Equal({"Çay 100q", "Şəkər 1kq"}, {sale.GridView1.GetRowCellValue(0, "mehsulad"), sale.GridView1.GetRowCellValue(1, "mehsulad")})
                Assert.Equal("15,00", sale.LabelControl5.Text)
                Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM dbo.Pegozlemebasliq WHERE qeyd = @p0", note)))

                sale.imtinaButton.PerformClick()
                Assert.Equal(0, sale.GridView1.RowCount)
            End Sub)
        Dim cancelled = Table("SELECT mehsulad, silinme, miqdar FROM dbo.malhereket WHERE qeydler = N'Kassa satış imtina' AND idmal IN (SELECT id FROM dbo.mehsul WHERE barkod IN (@p0, @p1)) ORDER BY mehsulad", tea, sugar)
        Assert.Equal({"Çay 100q 1 0", "Şəkər 1kq 1 0"}, cancelled.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("mehsulad"), Money(r("silinme")), Money(r("miqdar")))))
    End Sub

    ''' <summary>
    ''' A split payment (Fərqli ödəniş, nagdodenis): the whole sale given as cash, then cleared (X),
    ''' is unpaid again, so finishing (Satışı Bitir) is refused for the retail customer and the sale stays.
    ''' </summary>
    <Fact>
    Public Sub Sale_SplitPaymentClearedThenFinished_Refused()
        Dim tea = "469" & DateTime.UtcNow.Ticks.ToString().Substring(9)
        JobsDatabase.Prepare()
        Product("Çay 100q", tea, 10D)
        Selling(
            Sub(program, sale)
                Scan(sale, tea)
                program.WhileShown(Of nagdodenis)(AddressOf sale.ferqliButton.PerformClick,
                    Sub(pay)
                        pay.odenisspinedit.EditValue = 10D
                        pay.Button13.PerformClick() ' Nağd
                        pay.Button10.PerformClick() ' X
                        pay.qaliqbutton.PerformClick()
                        Assert.Equal("Pərakəndə müştəriyə nisiyə satış oluna bilməz", pay.LabelControl5.Text)
                        pay.Button16.PerformClick() ' İmtina
                    End Sub)
                Assert.Equal(1, sale.GridView1.RowCount)
                sale.imtinaButton.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' With no fiscal register chosen in the settings (sales saved by the program alone), from the login
    ''' through the main page's Satış button; work is the cashier's on the sale screen.
    ''' </summary>
    Private Shared Sub Selling(work As Action(Of PosProgram, perakendesatis))
        Using program = PosProgram.LoggedIn()
            program.WhileShown(Of perakendesatis)(AddressOf program.LoginForm.btnsatis.PerformClick, Sub(sale) work(program, sale))
        End Using
    End Sub

    ''' <summary>
    ''' Whether the screen shows something in a cell of the grid: within its borders, pixels other than
    ''' its background (the grid stand-in draws the view's rows in a DataGridView).
    ''' </summary>
    Private Shared Function Drawn(grid As DevExpress.XtraGrid.GridControl, rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As Boolean
        Dim table = grid.Controls.OfType(Of DataGridView)().Single()
        Dim cell = table.GetCellDisplayRectangle(table.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is column).Index, rowHandle, False)
        cell.Inflate(-2, -2)
        Using shot As New Drawing.Bitmap(cell.Width, cell.Height), g = Drawing.Graphics.FromImage(shot)
            g.CopyFromScreen(table.PointToScreen(cell.Location), Drawing.Point.Empty, cell.Size)
            Return Enumerable.Range(0, cell.Width * cell.Height).Any(Function(i) shot.GetPixel(i Mod cell.Width, i \ cell.Width) <> shot.GetPixel(0, 0))
        End Using
    End Function

    ''' <summary>A product on sale at that price, by the piece (unit 1) or by the kg (unit 2).</summary>
    Private Shared Sub Product(name As String, barcode As String, price As Decimal, Optional unit As Integer = 1)
        JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, sqiymet, aktiv, idolcu) VALUES (@p0, @p1, @p2, 1, @p3)", name, barcode, price, unit)
    End Sub

    ''' <summary>What the scanner does: the barcode typed into the sale screen's input and Enter.</summary>
    Private Shared Sub Scan(sale As perakendesatis, barcode As String)
        sale.TextEdit1.Text = barcode
        PosProgram.Raise(sale.TextEdit1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Application.DoEvents()
    End Sub

    ''' <summary>Nağd, then the payment window's receipt button; the window closes itself once the sale is saved.</summary>
    Private Shared Sub Pay(program As PosProgram, sale As perakendesatis)
        program.WhileShown(Of nbaodenis)(AddressOf sale.nagdbutton.PerformClick,
            Sub(pay)
                pay.nagd_qebzvar_button.PerformClick()
                program.Run(Sub()
                            End Sub, Function() Not pay.Visible, 60)
            End Sub)
        Assert.Equal(0, sale.GridView1.RowCount)
    End Sub

    ''' <summary>An amount as the invariant culture writes it, without trailing zeros (1.230 gives 1.23).</summary>
    Private Shared Function Money(value As Object) As String
        Return CDec(value).ToString("0.###", Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function Table(sql As String, ParamArray values() As Object) As DataTable
        Using con As New SqlConnection(JobsDatabase.Prepare()), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim rows As New DataTable()
            con.Open()
            rows.Load(cmd.ExecuteReader())
            Return rows
        End Using
    End Function
End Class
