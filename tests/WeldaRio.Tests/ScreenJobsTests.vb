Imports System.Data
Imports System.Windows.Forms
Imports WeldaRio

''' <summary>
''' Price check, customers, history, reports and settings from the login with the seed PIN, through the buttons a cashier
''' presses (giris's menu, the sale screen's buttons), on the SQL Server stand-in.
''' </summary>
Public Class ScreenJobsTests

    ''' <summary>A scanner on a barcode box: the code, then Enter.</summary>
    Private Shared Sub Scan(box As Control, barcode As String)
        box.Text = barcode
        PosProgram.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Two products on sale, the first with a photo, each with 10 in and 3 out; returns their barcodes.</summary>
    Private Shared Function TwoProducts(tag As String) As String()
        Dim barcodes = {"47" & tag & "1", "47" & tag & "2"}
        Dim photo As New IO.MemoryStream()
        Using picture As New Drawing.Bitmap(4, 3)
            picture.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        For i = 0 To 1
            Dim id = CInt(JobsDatabase.Scalar("INSERT INTO dbo.mehsul (mehsul, barkod, idolcu, idqrub, idkateqoriya, aqiymet, sqiymet, edv, aktiv, icsay, foto) OUTPUT INSERTED.id VALUES (@p0, @p1, 1, 0, 0, 1, @p2, 0, 1, 1, @p3)",
                                              {"Çay " & tag, "Süd " & tag}(i), barcodes(i), 2.4D + i, If(i = 0, photo.ToArray(), CType(DBNull.Value, Object))))
            JobsDatabase.Scalar("INSERT INTO dbo.malhereket (idmal, giren, cixan) VALUES (@p0, 10, 0), (@p0, 0, 3)", id)
        Next
        Return barcodes
    End Function

    ''' <summary>The sale screen's lines as "barcode quantity".</summary>
    Private Shared Function Lines(sale As perakendesatis) As String()
        Return Enumerable.Range(0, sale.GridView1.RowCount).Select(Function(r) CStr(sale.GridView1.GetRowCellValue(r, "barkod")).Trim() & " " & CDec(sale.GridView1.GetRowCellValue(r, "miqdar"))).ToArray()
    End Function

    ''' <summary>
    ''' On the sale screen: the price check shows each scanned product's name, price and stock
    ''' (10 in, 3 out) and says an unknown barcode is not found; the product list finds both by name
    ''' and sends the double-clicked one to the sale, whose photo the line's menu shows; the quick
    ''' menu puts the other on a slot picked from the product list, and its tile sells it.
    ''' </summary>
    <Fact>
    Public Sub PriceCheck_ProductListAndPhoto_QuickMenu()
        Dim tag = DateTime.UtcNow.ToString("HHmmssfff")
        Dim barcodes = TwoProducts(tag)
        Using program = PosProgram.LoggedIn()
            program.WhileShown(Of perakendesatis)(AddressOf program.LoginForm.btnsatis.PerformClick,
                Sub(sale)
                    program.WhileShown(Of qiymetgormek)(AddressOf sale.qiymetgorbutton.PerformClick,
                        Sub(check)
                            Scan(check.TextEdit1, barcodes(0))
                            Assert.Equal(("Çay " & tag, 2.4D, 7D), (check.TextEdit2.Text, CDec(check.TextEdit3.Text), CDec(check.TextEdit4.Text)))
                            Scan(check.TextEdit1, barcodes(1))
                            Assert.Equal("Süd " & tag, check.TextEdit2.Text)
                            Scan(check.TextEdit1, barcodes(1) & "9")
                            Assert.Equal({"Barkod tapılmadı", ""}, {check.LabelControl4.Text, check.TextEdit2.Text})
                        End Sub)

                    program.WhileShown(Of perakendemehsul)(AddressOf sale.mehsulbutton.PerformClick,
                        Sub(list)
                            list.TextEdit1.Text = tag
                            Assert.Equal(2, list.GridView1.RowCount)
                            list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("barkod", barcodes(0))
                            PosProgram.Raise(list.GridControl1, "OnDoubleClick", EventArgs.Empty)
                        End Sub)
                    Assert.Equal({barcodes(0) & " 1"}, Lines(sale))
                    program.WhileShown(Of fotoyabax)(AddressOf sale.FotoyaBaxmaqToolStripMenuItem.PerformClick,
                        Sub(photo) Assert.Equal(New Drawing.Size(4, 3), CType(photo.FotoPictureEdit.Image, Drawing.Image).Size))

                    program.WhileShown(Of celdmenu)(AddressOf sale.celdmenubutton.PerformClick,
                        Sub(menu)
                            menu.TileView1.FocusedRowHandle = 1
                            program.WhileShown(Of perakendemehsul)(AddressOf menu.ƏlavəEtToolStripMenuItem.PerformClick,
                                Sub(list)
                                    list.TextEdit1.Text = barcodes(1)
                                    PosProgram.Raise(list.GridControl1, "OnDoubleClick", EventArgs.Empty)
                                End Sub)
                            Assert.Equal("Süd " & tag, CStr(menu.TileView1.GetRowCellValue(1, "mehsul")))
                            Dim tile = menu.GridControl2.Controls.OfType(Of DataGridView)().Single().GetRowDisplayRectangle(1, False)
                            PosProgram.Raise(menu.GridControl2, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, tile.X + 5, tile.Y + 5, 0))
                            Assert.Equal({barcodes(0) & " 1"}, Lines(sale))   ' a right click only opens the slot menu
                            PosProgram.Raise(menu.GridControl2, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, tile.X + 5, tile.Y + 5, 0))
                        End Sub)
                    Assert.Equal({barcodes(0) & " 1", barcodes(1) & " 1"}, Lines(sale))
                    sale.imtinaButton.PerformClick() ' the sale cancelled: the screen closes only when empty
                End Sub)
            Assert.Empty(program.Said)
        End Using
    End Sub

    ''' <summary>
    ''' On the sale screen's customer list: a new customer without a name is refused, one with
    ''' a name and phone is saved and picked for the sale; then another customer found by name gets
    ''' a cash in (a zero amount refused; saved with the next number) and a cash out, and is
    ''' picked by a double click.
    ''' </summary>
    <Fact>
    Public Sub Customer_NewAndPicked_CashInAndOut()
        Dim tag = DateTime.UtcNow.ToString("HHmmssfff")
        Dim regular = CInt(JobsDatabase.Scalar("INSERT INTO dbo.cariler (cariad, satisqiymet2, aktiv) OUTPUT INSERTED.id VALUES (@p0, 1, 1)", "Aysel " & tag))
        Dim cashInNumber = CDec(JobsDatabase.Scalar("SELECT TOP (1) ISNULL(medaxilno, 0) FROM dbo.Ayar ORDER BY id")) + 1
        Using program = PosProgram.LoggedIn()
            program.WhileShown(Of perakendesatis)(AddressOf program.LoginForm.btnsatis.PerformClick,
                Sub(sale)
                    program.WhileShown(Of perakendecari)(AddressOf sale.partnyorbutton.PerformClick,
                        Sub(customers)
                            program.WhileShown(Of yenicari)(AddressOf customers.SimpleButton1.PerformClick,
                                Sub(card)
                                    card.SimpleButton2.PerformClick()
                                    program.Run(Sub() card.CariadTextEdit.EditValue = "Orxan " & tag, Function() program.Said.Any(), 5)
                                    Assert.Contains("Cari hesab adı qeyd olunmuyub", program.Said.Single())
                                    card.Tel1TextEdit.EditValue = "0501234567"
                                    card.QeydlerTextEdit.EditValue = "Qeyd " & tag
                                    card.SimpleButton2.PerformClick() ' saved, and picked for the sale
                                End Sub)
                        End Sub)
                    Dim added = CInt(JobsDatabase.Scalar("SELECT id FROM dbo.cariler WHERE cariad = @p0 AND tel1 = N'0501234567' AND qeydler = @p1", "Orxan " & tag, "Qeyd " & tag))
                    Assert.Equal((added, "Orxan " & tag), (CInt(sale.IdcariSpinEdit.EditValue), sale.Label6.Text))

                    program.WhileShown(Of perakendecari)(AddressOf sale.partnyorbutton.PerformClick,
                        Sub(customers)
                            customers.TextEdit1.Text = tag
                            Assert.Equal(2, customers.GridView1.RowCount)
                            customers.GridView1.FocusedRowHandle = customers.GridView1.LocateByValue("id", added) ' a click on each
                            customers.GridView1.FocusedRowHandle = customers.GridView1.LocateByValue("id", regular)
                            program.WhileShown(Of medaxil)(AddressOf customers.SimpleButton3.PerformClick,
                                Sub(cashIn)
                                    cashIn.MedaxilSpinEdit.EditValue = 0D
                                    cashIn.Button3.PerformClick()
                                    program.Run(Sub() cashIn.MedaxilSpinEdit.EditValue = 25D, Function() program.Said.Count = 2, 5)
                                    Assert.Contains("Məbləğ 0 ola bilməz", program.Said(1))
                                    cashIn.QeydlerTextEdit.EditValue = "avans " & tag
                                    cashIn.Button3.PerformClick()
                                    Assert.Equal("Uğurlu əməliyyat", cashIn.LabelControl1.Text)
                                End Sub)
                            program.WhileShown(Of mexaric1)(AddressOf customers.SimpleButton4.PerformClick,
                                Sub(cashOut)
                                    cashOut.MexaricSpinEdit.EditValue = 7.5D
                                    cashOut.QeydlerTextEdit.EditValue = "qaytarış " & tag
                                    cashOut.Button3.PerformClick()
                                End Sub)
                            customers.GridView1.FocusedRowHandle = customers.GridView1.LocateByValue("id", regular)
                            PosProgram.Raise(customers.GridControl1, "OnDoubleClick", EventArgs.Empty)
                        End Sub)
                    Assert.Equal((regular, "Aysel " & tag), (CInt(sale.IdcariSpinEdit.EditValue), sale.Label6.Text))
                End Sub)
        End Using
        Assert.Equal((25D, cashInNumber), (CDec(JobsDatabase.Scalar("SELECT medaxil FROM dbo.hereketler WHERE idcari = @p0 AND idherekettip = 1009 AND qeydler = @p1", regular, "avans " & tag)),
                                           CDec(JobsDatabase.Scalar("SELECT nomre FROM dbo.hereketler WHERE idcari = @p0 AND idherekettip = 1009", regular))))
        Assert.Equal(7.5D, CDec(JobsDatabase.Scalar("SELECT mexaric FROM dbo.hereketler WHERE idcari = @p0 AND idherekettip = 1010 AND qeydler = @p1", regular, "qaytarış " & tag)))
    End Sub

    ''' <summary>A retail receipt (type 5 sale, 6 return) of register 1 paid in cash, with one line of 2 of the product, numbered as a sale numbers it (nomre).</summary>
    Private Shared Sub Receipt(kind As Integer, number As String, day As Date, barcode As String)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO dbo.Qaimeler (idqaimetip, idcari, idistifadeci, idkassa, idodenistip, nomre, tarix1, saat, mebleg, yekunmebleg, nagdodeme, kreditodeme, bonusodeme, endirim, edvtoplam) OUTPUT INSERTED.id VALUES (@p0, 1, 1, 1, 1, @p1, @p2, @p2, 4.80, 4.80, 4.80, 0, 0, 0, 0)", kind, number, day))
        JobsDatabase.Scalar("INSERT INTO dbo.malhereket (idqaime, idqaimetipi, idmal, mehsulad, idolcu, miqdar, qiymet, endirimmebleg, endrimsonracixanqiymet, setirtoplam, cixan, idistifadeci, saat) SELECT @p0, @p1, id, mehsul, 1, 2, 2.40, 0, 2.40, 4.80, 2, 1, @p3 FROM dbo.mehsul WHERE barkod = @p2", id, kind, barcode, day)
    End Sub

    ''' <summary>
    ''' From the login's history button: today's sale and return are listed (found by their
    ''' number), the sale's receipt is shown, and its copy refused while the till has no receipt
    ''' printer; the previous day lists that day's receipt; the pending sales list a sale the
    ''' register did not take, with its lines.
    ''' </summary>
    <Fact>
    Public Sub History_DaysReceiptsAndReceipt_CopyWithoutPrinterRefused_PendingSales()
        Dim tag = DateTime.UtcNow.ToString("HHmmssfff")
        Dim barcodes = TwoProducts(tag)
        Receipt(5, "S" & tag, Date.Today, barcodes(0))
        Receipt(6, "Q" & tag, Date.Today, barcodes(1))
        Receipt(5, "K" & tag, Date.Today.AddDays(-1), barcodes(0))
        ' A sale the register did not take, kept as the pending sales list reads it.
        Dim pending As New DataSet("Pending")
        pending.Tables.Add("Meta").Columns.AddRange({New DataColumn("createdAt", GetType(Date)), New DataColumn("user"), New DataColumn("errorMessage")})
        pending.Tables("Meta").Rows.Add(Date.Now, "Admin", "Kassa cavab vermədi")
        pending.Tables.Add("Qaimeler").Columns.AddRange({New DataColumn("nomre"), New DataColumn("yekunmebleg", GetType(Decimal))})
        pending.Tables("Qaimeler").Rows.Add("P" & tag, 7.2D)
        pending.Tables.Add("Perakendemalhereket").Columns.AddRange({New DataColumn("mehsulad"), New DataColumn("barkod"), New DataColumn("miqdar", GetType(Decimal)), New DataColumn("qiymet", GetType(Decimal))})
        pending.Tables("Perakendemalhereket").Rows.Add("Çay " & tag, barcodes(0), 3D, 2.4D)
        pending.Tables("Perakendemalhereket").Rows.Add("Süd " & tag, barcodes(1), 0D, 3.4D)
        WindowsFolder("C:\Log\PendingSales")
        Dim pendingFile = Path.GetFullPath("C:/Log/PendingSales/" & tag & ".xml")
        pending.WriteXml(pendingFile, XmlWriteMode.WriteSchema)
        Try
            Using program = PosProgram.LoggedIn()
                program.WhileShown(Of tarixce)(AddressOf program.LoginForm.btntarixce.PerformClick,
                    Sub(history)
                        history.TextEdit1.Text = tag
                        Dim listed = Function() Enumerable.Range(0, history.GridView1.RowCount).Select(Function(r) CStr(history.GridView1.GetRowCellValue(r, "nomre"))).OrderBy(Function(n) n).ToArray()
                        Assert.Equal({"Q" & tag, "S" & tag}, listed())
                        history.GridView1.FocusedRowHandle = history.GridView1.LocateByValue("nomre", "S" & tag)
                        program.WhileShown(Of qebzreport)(AddressOf history.Button2.PerformClick,
                            Sub(receipt)
                                Dim text = PosProgram.Printed(receipt.PreviewControl1.Report)
                                Assert.Contains("Qəbz № S" & tag, text)
                                Assert.Contains("Çay " & tag, text)
                            End Sub)
                        program.Run(AddressOf history.SimpleButton8.PerformClick, Function() program.Said.Any(), 10)
                        Assert.Contains("Qəbz çap edilmədi: Lokal qəbz printeri seçilməyib.", program.Said.Single())

                        history.Button3.PerformClick() ' the day before
                        Assert.Equal({"K" & tag}, listed())

                        program.WhileShown(Of FrmPendingSales)(AddressOf history.Button7.PerformClick,
                            Sub(sales)
                                Dim views = Descendants(sales).OfType(Of DevExpress.XtraGrid.GridControl)().Select(Function(g) CType(g.MainView, DevExpress.XtraGrid.Views.Grid.GridView)).ToList()
                                Dim files = views.Single(Function(v) v.Columns("nomre") IsNot Nothing), lines = views.Single(Function(v) v.Columns("mehsulad") IsNot Nothing)
                                files.FocusedRowHandle = files.LocateByValue("nomre", "P" & tag)
                                Assert.Equal((7.2D, 1, "Kassa cavab vermədi"), (CDec(files.GetFocusedRowCellValue("yekun")), CInt(files.GetFocusedRowCellValue("itemCount")), CStr(files.GetFocusedRowCellValue("errorMessage"))))
                                Assert.Equal({("Çay " & tag, 7.2D)}, Enumerable.Range(0, lines.RowCount).Select(Function(r) (CStr(lines.GetRowCellValue(r, "mehsulad")), CDec(lines.GetRowCellValue(r, "setirToplam")))).ToArray())
                            End Sub)
                    End Sub)
            End Using
        Finally
            File.Delete(pendingFile)
        End Try
    End Sub

    Private Shared Function Descendants(control As Control) As IEnumerable(Of Control)
        Return control.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>
    ''' Mono (MONO_IOMAP) maps the backslashes of a file's name but takes a Windows folder that a
    ''' Directory call names, or that is combined with a file name, as one literal name: that name
    ''' is made a link to the folder.
    ''' </summary>
    Private Shared Sub WindowsFolder(windowsPath As String)
        Dim folder = windowsPath.Replace("\"c, "/"c)
        Using link = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("/bin/sh", $"-c ""mkdir -p '{folder}' && rm -rf '{windowsPath}' && ln -s \""$PWD/{folder}\"" '{windowsPath}'""") With {.UseShellExecute = False})
            link.WaitForExit()
        End Using
    End Sub

    ''' <summary>
    ''' From the login's reports button: the tab lists the templates, and for a day of a cash
    ''' sale, a card sale with a line discount and a cash return of the first sale's product the
    ''' sales report totals them, the products report lists the product still sold and the
    ''' discounted sales report the discounted line, also when pressed a second time.
    ''' </summary>
    <Fact>
    Public Sub Reports_TabFigures()
        Dim tag = DateTime.UtcNow.ToString("HHmmssfff")
        Dim barcodes = TwoProducts(tag)
        Dim day = New Date(2031, 5, 20)
        JobsDatabase.Scalar("DELETE FROM dbo.malhereket WHERE idqaime IN (SELECT id FROM dbo.Qaimeler WHERE saat >= @p0 AND saat < @p1)", day, day.AddDays(1))
        JobsDatabase.Scalar("DELETE FROM dbo.Qaimeler WHERE saat >= @p0 AND saat < @p1", day, day.AddDays(1))
        Receipt(5, "S" & tag, day, barcodes(0))
        Receipt(5, "C" & tag, day, barcodes(1))
        JobsDatabase.Scalar("UPDATE dbo.Qaimeler SET nagdodeme = 0, kreditodeme = yekunmebleg WHERE nomre = @p0", "C" & tag)
        JobsDatabase.Scalar("UPDATE dbo.malhereket SET endirimmebleg = 0.40, endrimsonracixanqiymet = 2.00, setirtoplam = 4.00 WHERE idqaime = (SELECT id FROM dbo.Qaimeler WHERE nomre = @p0)", "C" & tag)
        Receipt(6, "Q" & tag, day, barcodes(0))
        WindowsFolder("Raportlar\zet")
        Using program = PosProgram.LoggedIn()
            Dim login = program.LoginForm
            program.Run(AddressOf login.btnhesabat.PerformClick, Function() login.XtraTabControl1.SelectedTabPage Is login.reporttapbage, 10)
            Dim tab = login.Reportsusercontrol1
            Assert.Equal({"Endirimli satışlar", "Kassa hesabatı", "Satıcılar üzrə satış", "Satılan məhsullar", "Satış hesabatı"}, tab.ListBoxControl1.Items.Cast(Of Object)().Select(Function(i) i.ToString()).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
            tab.DateEdit1.EditValue = day
            tab.DateEdit2.EditValue = day.AddHours(23).AddMinutes(59)
            Dim shown = Function(report As String)
                            tab.ListBoxControl1.SelectedItem = report
                            PosProgram.Raise(tab.ListBoxControl1, "OnClick", EventArgs.Empty)
                            Return PosProgram.Printed(tab.Report1).Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.EndsWith(") Tj ET")).Select(Function(l) l.Substring(l.IndexOf(" Tm (") + 5).Replace(") Tj ET", "")).ToList()
                        End Function
            Dim totals = shown("Satış hesabatı")
            Assert.Contains("Dövr: 20.05.2031 - 20.05.2031", totals)
            ' amount, discount, return, cash, card, bonus, net
            Assert.Equal({9.6D, 0D, 4.8D, 0D, 4.8D, 0D, 4.8D}, totals.Skip(totals.IndexOf("Net yekun") + 1).Take(7).Select(Function(v) Decimal.Parse(v, Globalization.CultureInfo.CurrentCulture)).ToArray())
            Dim discounted = shown("Endirimli satışlar") ' only the card sale's line had a discount
            Assert.Equal({"C" & tag, "Süd " & tag, "4,80", "0,80", "16,67", "4,00", "Cəmi endirim:", "0,80"}, discounted.Skip(discounted.IndexOf("Net") + 1).Take(8).Select(Function(v) v.Replace(".", ",")).ToArray())
            Dim products = shown("Satılan məhsullar")
            Assert.Equal({"1", "Süd " & tag, barcodes(1)}, products.Skip(products.IndexOf("Məbləğ") + 1).Take(3).ToArray())
            Assert.DoesNotContain("Çay " & tag, products) ' sold and returned
            Assert.True(discounted.SequenceEqual(shown("Endirimli satışlar")), String.Join(" | ", program.Said)) ' pressed again in the same run
        End Using
    End Sub

    ''' <summary>
    ''' From the register tab with the NBA register (stubs/fiscal), whose shift is opened and
    ''' closed: the periodic Z report for these days has that Z, for the month before none, and a
    ''' range that ends before it starts is refused.
    ''' </summary>
    <Fact>
    Public Sub PeriodicZ_DaysWithTheShift_MonthBefore_WrongRangeRefused()
        Using register As New FiscalStandIn("nba", "user=admin", "password=2468", "serial=123456712345670")
            PosProgram.SetRegister(register.Port.ToString(), "admin", "2468", "123456712345670")
            Using program = PosProgram.LoggedIn("nba")
                Dim login = program.LoginForm
                login.ButtonOpenShift.Enabled = True ' as a valid licence leaves the closed shift
                program.Run(AddressOf login.ButtonOpenShift.PerformClick, Function() login.Enabled AndAlso login.ButtonCloseShift.Enabled, 60)
                program.Run(AddressOf login.ButtonCloseShift.PerformClick, Function() login.Enabled AndAlso login.ButtonOpenShift.Enabled, 60)
                ' the register's answers to the periodic Z, as the client logs them: the Z reports in each
                Dim answers = Function() File.ReadAllText(FiscalJsonExchangeLogger.GetLogFilePath("NBA")).Split({"-----------------------------------------"}, StringSplitOptions.None).
                                  Where(Function(e) e.Contains("KASSADAN CAVAB") AndAlso e.Contains("getPeriodicZReport")).Select(Function(e) Text.RegularExpressions.Regex.Matches(e, "createdAtUtc").Count).ToList()
                program.WhileShown(Of zhesabat)(AddressOf login.Gunazethesabat.PerformClick,
                    Sub(z)
                        Dim ask = Function()
                                      Dim before = answers().Count
                                      program.Run(AddressOf z.Guna2Button1.PerformClick, Function() z.statuslabel1.Text = "Proses tamamlandı.", 30)
                                      Assert.Equal(before + 1, answers().Count)
                                      Return answers().Last()
                                  End Function
                        z.DateEdit3.Value = Date.Today.AddDays(-1)
                        z.DateEdit4.Value = Date.Today.AddDays(1)
                        Assert.Equal(1, ask())
                        z.ComboBoxEdit1.SelectedIndex = (Date.Today.Month + 10) Mod 12 ' the month before
                        Assert.Equal(z.DateEdit3.Value.AddMonths(1), z.DateEdit4.Value.AddTicks(1)) ' to the end of its last day
                        Assert.Equal(0, ask())
                        z.DateEdit3.Value = z.DateEdit4.Value.AddDays(1)
                        program.Run(AddressOf z.Guna2Button1.PerformClick, Function() program.Said.Any(), 10)
                        Assert.Contains("Başlanğıc tarixi bitiş tarixindən böyük ola bilməz.", program.Said.Single())
                    End Sub)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' From the login's settings button (Parametrlər): the register's name (terminal.mdb) and
    ''' split payment (dbo.Ayar) saved; NBA chosen as the fiscal provider with the register's ip and
    ''' port (terminal.mdb nbaayar), refused while its password is empty; the receipt printer and a
    ''' second receipt template saved (terminal.mdb ayar), refused without a printer; all read back
    ''' when the program starts again: it logs in to that register, whose tab opens the settings.
    ''' </summary>
    <Fact>
    Public Sub Settings_SavedAndReadBackOnNextOpening_EmptyPasswordAndPrinterRefused()
        Dim tag = DateTime.UtcNow.ToString("HHmmssfff")
        Dim till = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "terminal.mdb")
        Dim profiles = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ayarlar", "fiscal_register_profiles.json")
        Dim template = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Qebzler", "qebz_Kicik.frx")
        File.Copy(till, till & ".bak", True)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Qebzler", "Qebz.frx"), template, True)
        Dim splitPayment = CBool(JobsDatabase.Scalar("SELECT TOP (1) ferqliodemeaktiv FROM dbo.Ayar ORDER BY id"))
        Dim register As New FiscalStandIn("nba", "user=admin", "password=2468", "serial=123456712345670")
        Dim settings As PerakendeAyarControl = Nothing
        Dim named = Function(name As String) Descendants(settings).Single(Function(c) c.Name = name)
        Dim open = Sub(program As PosProgram, button As Guna.UI2.WinForms.Guna2Button)
                       Assert.True(program.Run(AddressOf button.PerformClick, Function() Descendants(program.LoginForm).OfType(Of PerakendeAyarControl)().Any(Function(c) c.Visible), 10))
                       settings = Descendants(program.LoginForm).OfType(Of PerakendeAyarControl)().Single()
                   End Sub
        Try
            Using program = PosProgram.LoggedIn()
                open(program, program.LoginForm.btnparametr)
                settings.TextEdit1.EditValue = "Kassa " & tag
                settings.CheckEdit1.Checked = Not splitPayment
                program.Run(AddressOf settings.SimpleButton1.PerformClick, Function() program.Said.Any(), 10)
                Assert.Contains("Bütün ayarlar saxlanıldı", program.Said.Last())

                settings.TabControl1.SelectedTab = settings.TabPage1
                CType(named("CheckEditNba"), DevExpress.XtraEditors.CheckEdit).Checked = True
                settings.TextBoxEndpoint.EditValue = "127.0.0.1"
                settings.TextBoxPort.EditValue = register.Port.ToString()
                settings.TextBoxPin.EditValue = ""
                program.Run(AddressOf settings.SimpleButton5.PerformClick, Function() program.Said.Count = 2, 10)
                Assert.Contains("Lütfən şifrə/API açarını daxil edin", program.Said.Last())
                settings.TextBoxPin.EditValue = "2468"
                settings.SimpleButton5.PerformClick()
                Assert.Equal("Ayarlar saxlanıldı: NBA", settings.LabelControl10.Text)

                settings.TabControl1.SelectedTab = settings.TabPage2
                CType(named("ReceiptTemplatesButton"), Button).PerformClick()
                Dim save = CType(Descendants(settings).Single(Function(c) c.Text = "Printer və şablonu yadda saxla"), Button)
                settings.ComboBox1.Text = ""
                program.Run(AddressOf save.PerformClick, Function() program.Said.Count = 3, 10)
                Assert.Contains("Qəbz printeri seçilməyib.", program.Said.Last())
                Dim templates = Descendants(settings).OfType(Of ReceiptTemplateBrowser)().Single()
                Dim chooser = Descendants(templates).OfType(Of DevExpress.XtraEditors.ComboBoxEdit)().First()
                chooser.SelectedIndex = chooser.Properties.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToList().IndexOf("Kicik")
                settings.ComboBox1.Text = "Kassa printeri " & tag
                save.PerformClick()
                Assert.Equal(3, program.Said.Count)
            End Using

            ' The next start logs in to the register the settings name and opens them from its tab.
            Using program = PosProgram.LoggedIn(Nothing)
                Assert.Equal("Kassa " & tag, program.LoginForm.TerminalDataSet.terminalayar(0).kassaad)
                Assert.True(program.Run(Sub()
                                        End Sub, Function() program.LoginForm.LabelLogin.Text.Contains("Vəziyyət: shift_closed"), 30), program.LoginForm.LabelLogin.Text)
                open(program, program.LoginForm.GunaAdvenceTileButton3)
                Assert.Equal(("Kassa " & tag, Not splitPayment), (CStr(settings.TextEdit1.EditValue), settings.CheckEdit1.Checked))
                Assert.True(CType(named("CheckEditNba"), DevExpress.XtraEditors.CheckEdit).Checked)
                Assert.Equal(("127.0.0.1", register.Port.ToString(), "2468"), (CStr(settings.TextBoxEndpoint.EditValue), CStr(settings.TextBoxPort.EditValue), CStr(settings.TextBoxPin.EditValue)))
                Assert.Equal(("Kassa printeri " & tag, "qebz_Kicik.frx"), (settings.ComboBox1.Text, Path.GetFileName(CStr(settings.TextEdit2.EditValue).Replace("\"c, "/"c))))
                Assert.Empty(program.Said)
            End Using
        Finally
            register.Dispose()
            File.Copy(till & ".bak", till, True)
            File.Delete(template)
            File.Delete(profiles)
            JobsDatabase.Scalar("UPDATE dbo.Ayar SET ferqliodemeaktiv = @p0", splitPayment)
            For Each setting In {"cashpos", "wizarpos", "datapay", "omnitech", "nba"}
                WeldaRio.My.MySettings.Default(setting) = False
            Next
            WeldaRio.My.MySettings.Default.Save()
        End Try
    End Sub
End Class
