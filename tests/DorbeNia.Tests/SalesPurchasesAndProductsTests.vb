' Drives the app's own Windows Forms to create, edit, print and delete sales, purchases, returns
' and product cards, then checks the rows they leave in the database. Every test seeds its own
' customer and products under a six-character GUID tag, opens a list control, and clicks its menu
' item inside FormDriver.WhileShown, which hands over the opened dialog. FormDriver.Answering
' gives the answer for prompts, and FormDriver.Said collects the messages shown, so it is cleared
' before each flow. Goods, ScanLines and Scan supply the input, Printed reads back the exported
' print document, and AssertLinesSaved checks the invoice lines.
Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Sales, purchases and products through the forms their tabs' menus open (the tabs
''' sit behind the licence lock: each test opens the tab's control), on the stand-in.
''' </summary>
Public Class SalesPurchasesAndProductsTests
    Implements IClassFixture(Of JobsDatabase)

    ''' <summary>
    ''' Taking the fixture makes xUnit build the shared JobsDatabase before the class's first test;
    ''' the tests reach it through its shared Scalar and Rows members.
    ''' </summary>
    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>Məhsullar → "Yeni Məhsul": a card without a name is refused; two cards are saved with barcode, group and category.</summary>
    <Fact>
    Public Sub Product_cards_save_barcode_group_and_category_and_refuse_a_missing_name()
        ' Six hex characters of a fresh GUID keep this run's names unique, so the LIKE patterns
        ' below match only rows made here.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' SCOPE_IDENTITY returns the id inserted in the same batch, as a decimal, hence the cast
        ' to int before CInt.
        Dim group = CInt(JobsDatabase.Scalar("INSERT INTO mehsulqrub (qrubad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-qrub-" & tag))
        Dim category = CInt(JobsDatabase.Scalar("INSERT INTO mehsulkateqroiya (kateqoriyad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-kat-" & tag))
        ' The prefix "29", the time to the millisecond, then 1 or 2: the two codes differ from
        ' each other and from the "28" codes Goods makes. At 13:05:07.123 they are 291305071231
        ' and 291305071232.
        Dim barcodes = {"29" & DateTime.UtcNow.ToString("HHmmssfff") & "1", "29" & DateTime.UtcNow.ToString("HHmmssfff") & "2"}
        ' Cleared so the message check below sees only what this flow said.
        FormDriver.Said.Clear()
        Dim list As stoklarcontrol = Nothing
        ' Building and loading the list runs under Answering, so any prompt it raises gets OK
        ' instead of blocking.
        FormDriver.Answering(Sub()
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        For i = 0 To 1
            ' Copies the loop counter so each lambda sees its own pass number.
            Dim n = i
            ' The first action opens the card through the list's menu item; the second fills in
            ' the open card.
            FormDriver.WhileShown(Of yenistok)(
                Sub() CType(FormDriver.Member(list, "ToolStripMenuItem1"), ToolStripMenuItem).PerformClick(),
                Sub(f)
                    ' First pass only: saving the empty card must give the missing-name message
                    ' checked below, and the card stays open for the real entry.
                    If n = 0 Then f.SimpleButton5.PerformClick()
                    FormDriver.Enter(f.MehsulTextEdit, "jobs-mehsul-" & tag & "-" & n)
                    ' Unit id 1, checked on both saved rows.
                    FormDriver.Enter(f.IdolcuSpinEdit, 1)
                    FormDriver.Enter(f.BarkodTextEdit, barcodes(n))
                    FormDriver.Enter(f.IdqrubSpinEdit, group)
                    FormDriver.Enter(f.IdkateqoriyaSpinEdit, category)
                    f.SimpleButton5.PerformClick()
                End Sub, DialogResult.OK)
        Next

        ' The joined messages are the failure text, so a refused save shows why.
        Assert.True(2 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsul WHERE mehsul LIKE @p0", "jobs-mehsul-" & tag & "-%")), String.Join(" | ", FormDriver.Said))
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Məhsul adı qeyd olunmayıb"))
        ' ORDER BY id keeps the save order, so card 0's barcode comes first when compared with the
        ' array.
        Dim saved = JobsDatabase.Rows("SELECT m.barkod, m.idqrub, m.idkateqoriya, m.idolcu FROM mehsul AS m WHERE m.mehsul LIKE @p0 ORDER BY m.id", "jobs-mehsul-" & tag & "-%")
        Assert.Equal(barcodes, saved.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("barkod"))).ToArray())
        Assert.All(saved.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(group, CInt(r("idqrub")))
                                                      Assert.Equal(category, CInt(r("idkateqoriya")))
                                                      Assert.Equal(1, CInt(r("idolcu")))
                                                  End Sub)
    End Sub

    ''' <summary>Two products on sale and a customer without movements (ids returned; barcodes set).</summary>
    Private Shared Function Goods(tag As String, ByRef cari As Integer, ByRef barcodes As String()) As Integer()
        ' The "28" prefix keeps these codes apart from the product-card test's "29" codes.
        barcodes = {"28" & DateTime.UtcNow.ToString("HHmmssfff") & "1", "28" & DateTime.UtcNow.ToString("HHmmssfff") & "2"}
        Dim ids(1) As Integer
        For i = 0 To 1
            ' Pass 0 gives purchase price 2 and sale price 4; pass 1 gives 3 and 5. Unit 1, group
            ' and category 0, active. The capitalised name is what the print and search checks
            ' look for.
            ids(i) = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, idqrub, idkateqoriya, aqiymet, sqiymet, edv, aktiv, icsay) VALUES (@p0, @p1, 1, 0, 0, @p2, @p3, 0, 1, 1); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                              "Jobs-goods-" & tag & "-" & i, barcodes(i), 2D + i, 4D + i))
        Next
        ' A fresh customer, so every invoice and movement found by its id comes from the test that
        ' made it.
        cari = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-cari-" & tag))
        Return ids
    End Function

    ''' <summary>What a scanner does in the barcode box: the code, then Enter.</summary>
    Private Shared Sub Scan(box As Control, barcode As String)
        ' The text goes in first; the Enter handler then reads it as the scanned code.
        box.Text = barcode
        ' OnKeyDown is protected, so reflection calls it to run the box's KeyDown handlers as a
        ' real Enter key would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>Satışlar → "Yeni Satış Faktura": without a customer the invoice is refused; with one, two scanned lines are saved as a type 5 invoice.</summary>
    <Fact>
    Public Sub Sales_invoice_saves_two_lines_and_refuses_a_missing_customer()
        ' Fresh tag, customer and two products for this test alone.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        ' The expected number is the counter in Ayar plus one: with satisno 41 the invoice must be
        ' "ST42".
        Dim number = CInt(JobsDatabase.Scalar("SELECT satisno FROM Ayar")) + 1
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing
        FormDriver.Answering(Sub() list = New satiscontrol(), DialogResult.OK)
        ' True makes the helper try a save before choosing the customer.
        NewSalesInvoice(list, barcodes, cari, True)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab seçilməyib"))
        ' The customer is new, so exactly one row means the refused save wrote nothing and the
        ' second save wrote one invoice.
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip, nomre, mebleg, yekunmebleg FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(5, CInt(invoice.Rows(0)("idqaimetip")))
        Assert.Equal("ST" & number, CStr(invoice.Rows(0)("nomre")))
        Dim lines = JobsDatabase.Rows("SELECT idmal, miqdar, qiymet, idqaimetipi, idcari FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        ' Quantities 2 and 3 come from ScanLines, in idmal order.
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("miqdar"))).ToArray())
        ' The line prices are the products' sale prices from Goods, 4 and 5.
        Assert.Equal({4D, 5D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("qiymet"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(5, CInt(r("idqaimetipi")))
                                                      Assert.Equal(cari, CInt(r("idcari")))
                                                  End Sub)
        ' 2 × 4 + 3 × 5 = 8 + 15 = 23, with the same value before and after the final amount.
        Assert.Equal(23D, CDec(invoice.Rows(0)("mebleg")))
        Assert.Equal(23D, CDec(invoice.Rows(0)("yekunmebleg")))
    End Sub

    ''' <summary>
    ''' A saved invoice (the middle of three) opened from the main form's sales list with "Satış Faktura Düzəliş" takes a
    ''' new quantity and prints (the template filled with its lines); the saves say nothing and refresh the main form's
    ''' customer and product lists; "Silmək" deletes it only on Yes.
    ''' </summary>
    <Fact>
    Public Sub Sales_invoice_is_edited_printed_and_deleted_only_on_yes()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing ' the save reloads the main form's own lists
        ' The main form's own list is used so that the save's reload of the main form's lists can
        ' be checked.
        FormDriver.Answering(Sub() list = DorbeNia.My.MyProject.Forms.Esasform.Satiscontrol1, DialogResult.OK)
        ' Shown moves the list into its host form, so the original parent is kept to put it back
        ' at the end.
        Dim tab = list.Parent
        Using host = Shown(list)
            ' Three invoices for one customer make sure the edit and delete find the right one,
            ' not just the only one.
            For n = 1 To 3
                NewSalesInvoice(list, barcodes, cari, False)
            Next
            ' Ordered by id, OFFSET 1 skips the first invoice and FETCH 1 takes the second of the
            ' three.
            Dim id = CInt(JobsDatabase.Scalar("SELECT id FROM Qaimeler WHERE idcari = @p0 ORDER BY id OFFSET 1 ROWS FETCH NEXT 1 ROWS ONLY", cari))
            Dim stock = DorbeNia.My.MyProject.Forms.Esasform.Stoklarcontrol1
            ' The main form's product list is loaded now, so after the save its row for product 0
            ' can be compared with the database.
            FormDriver.Answering(AddressOf stock.EnsureDataLoaded, DialogResult.OK)
            Dim document As String = Nothing
            Focus(list, id)
            FormDriver.WhileShown(Of yenisatisfaktura)(
                Sub() list.SatışFakturaDüzəlişToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' Row 0 is product 0 (quantity 2, price 4); its quantity becomes 5.
                    f.GridView1.FocusedRowHandle = 0
                    f.GridView1.SetRowCellValue(0, "miqdar", 5D)
                    ' UpdateCurrentRow commits the cell edit to the data source before Save reads
                    ' it.
                    f.GridView1.UpdateCurrentRow()
                    f.btnsave.PerformClick()
                    ' Printing comes after the save, so the document shows the edited invoice.
                    document = Printed(Of satiscapetme)(Sub() f.btnprinter.PerformClick())
                End Sub, DialogResult.OK)
            ' Both the save and the print must pass without any message.
            Assert.Empty(FormDriver.Said)
            Dim customers = DorbeNia.My.MyProject.Forms.Esasform.Caricontrol1.GridView1
            ' The customer grid's qaliq must equal the customer's outgoing minus incoming totals
            ' as stored after the save, which shows the main form's customer list was reloaded.
            Assert.Equal(CDec(JobsDatabase.Scalar("SELECT SUM(mexaric) - SUM(medaxil) FROM hereketler WHERE idcari = @p0", cari)), CDec(customers.GetRowCellValue(customers.LocateByValue("id", cari), "qaliq")))
            ' Likewise, the product grid's qaliq must match mehsul.qalan for product 0.
            Assert.Equal(CDec(JobsDatabase.Scalar("SELECT qalan FROM mehsul WHERE id = @p0", ids(0))), CDec(stock.GridView1.GetRowCellValue(stock.GridView1.LocateByValue("id", ids(0)), "qaliq")))

            Dim lines = JobsDatabase.Rows("SELECT miqdar FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", id)
            ' Ordered by idmal: product 0 now holds 5, product 1 keeps 3.
            Assert.True({5D, 3D}.SequenceEqual(lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("miqdar")))), String.Join(" | ", FormDriver.Said))
            ' 5 × 4 + 3 × 5 = 20 + 15 = 35.
            Assert.Equal(35D, CDec(JobsDatabase.Scalar("SELECT yekunmebleg FROM Qaimeler WHERE id = @p0", id)))
            Assert.Contains("Jobs-goods-" & tag & "-0", document)
            Assert.Contains("Jobs-goods-" & tag & "-1", document)
            Assert.Contains("jobs-cari-" & tag, document)
            ' The number printed after "№ " must be the one stored for this invoice.
            Assert.Contains("№ " & CStr(JobsDatabase.Scalar("SELECT nomre FROM Qaimeler WHERE id = @p0", id)), document)

            ' No comes first: the invoice must still be there (count 1). Then Yes must remove it
            ' (count 0).
            For Each answer In {DialogResult.No, DialogResult.Yes}
                ' Reloads and refocuses before each click, since the delete works on the focused
                ' row.
                Focus(list, id)
                FormDriver.Answering(Sub() list.SilməkToolStripMenuItem.PerformClick(), answer)
                Assert.Equal(If(answer = DialogResult.Yes, 0, 1), CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM Qaimeler WHERE id = @p0", id)))
            Next
            ' Deleting the invoice also removes its lines.
            Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM malhereket WHERE idqaime = @p0", id)))
            ' Disposing the host at End Using also disposes its child controls, so the main form's
            ' list has to leave it first.
            tab.Controls.Add(list) ' back on the main form's tab
        End Using
    End Sub

    ''' <summary>The sales list of a user who has no permission row offers no "Silmək".</summary>
    <Fact>
    Public Sub Sales_list_of_a_user_without_permissions_offers_no_delete()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A new active user; the insert's trigger makes a permission row, which the next line
        ' removes.
        Dim user = CInt(JobsDatabase.Scalar("INSERT INTO istifadeciler (istifadeci, parol, adsoyad, aktiv, idambar, idkassa) VALUES (@p0, '1111', @p0, 1, 1, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-user-" & tag))
        JobsDatabase.Scalar("DELETE FROM selahiyetler WHERE idistifadeci = @p0", user) ' the user's row the trigger made
        Dim main = DorbeNia.My.MyProject.Forms.Esasform
        ' The current permission id is kept and restored in Finally, so later tests see the same
        ' value.
        Dim before = main.idselahiyet
        Dim list As satiscontrol = Nothing
        Using host As New Form()
            Try
                FormDriver.Answering(Sub()
                                         main.idselahiyet = CStr(user) ' as giris leaves it for this user
                                         list = New satiscontrol()
                                         host.Controls.Add(list)
                                         ' Show raises the list's Load, which reads the
                                         ' permissions for the id set above. Hide follows at once,
                                         ' as in Shown.
                                         host.Show()
                                         host.Hide()
                                     End Sub, DialogResult.OK)
            Finally
                main.idselahiyet = before
            End Try
            ' With no permission row, the delete item must stay disabled.
            Assert.False(list.SilməkToolStripMenuItem.Enabled)
        End Using
    End Sub

    ''' <summary>Satışlar → "Satışı Qaytarma": without a customer the return is refused; with one, two scanned lines come back as a type 6 invoice, which prints.</summary>
    <Fact>
    Public Sub Sales_return_saves_type_6_refuses_a_missing_customer_and_prints()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing, document As String = Nothing
        FormDriver.Answering(Sub() list = New satiscontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of satisqaytarma)(
            Sub() list.SatışıQaytarmaToolStripMenuItem.PerformClick(),
            Sub(f)
                ' SpinEdit5 takes the quantity and TextEdit1 the scanned code, giving lines of 2
                ' and 3.
                ScanLines(f.SpinEdit5, f.TextEdit1, barcodes)
                ' Saved before a customer is chosen, so the save must be refused with the message
                ' checked below.
                f.SimpleButton2.PerformClick()
                FormDriver.Enter(f.IdcariSpinEdit, cari)
                f.SimpleButton2.PerformClick()
                ' SimpleButton4 opens the return's print form; Printed returns the exported text.
                document = Printed(Of satisqaytarmacap)(Sub() f.SimpleButton4.PerformClick())
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab qeyd olunmuyub"))
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip, nomre FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(6, CInt(invoice.Rows(0)("idqaimetip")))
        ' A sales return brings goods back in, so the quantities are in giren.
        Dim lines = JobsDatabase.Rows("SELECT idmal, giren, idqaimetipi FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        ' Quantities 2 and 3 from ScanLines, in idmal order.
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("giren"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(6, CInt(r("idqaimetipi"))))
        Assert.Contains("Jobs-goods-" & tag & "-1", document)
        Assert.Contains("№ " & CStr(invoice.Rows(0)("nomre")), document)
    End Sub

    ''' <summary>A return saved while the grid's search shows one of its two lines saves both lines with the return.</summary>
    <Fact>
    Public Sub Sales_return_saves_the_lines_a_search_hides()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing, shown = -1
        FormDriver.Answering(Sub() list = New satiscontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of satisqaytarma)(
            Sub() list.SatışıQaytarmaToolStripMenuItem.PerformClick(),
            Sub(f)
                ScanLines(f.SpinEdit5, f.TextEdit1, barcodes)
                FormDriver.Enter(f.IdcariSpinEdit, cari)
                ' The search leaves only product 1's line visible.
                f.GridView1.FindFilterText = "Jobs-goods-" & tag & "-1"
                ' DataRowCount counts visible rows only; the check below expects 1, so the filter
                ' really hid a line.
                shown = f.GridView1.DataRowCount
                f.SimpleButton2.PerformClick()
            End Sub, DialogResult.OK)

        Assert.Equal(1, shown)
        ' Both products must still be saved as lines of a type 6 invoice.
        AssertLinesSaved(cari, ids, 6)
    End Sub

    ''' <summary>A sales invoice saved while the grid's search shows one of its two lines saves both lines with the invoice.</summary>
    <Fact>
    Public Sub Sales_invoice_saves_the_lines_a_search_hides()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing, shown = -1
        FormDriver.Answering(Sub() list = New satiscontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of yenisatisfaktura)(
            Sub() list.YeniSatışFakturaToolStripMenuItem.PerformClick(),
            Sub(f)
                ScanLines(f.SpinEdit2, f.TextEdit1, barcodes)
                FormDriver.Enter(f.idcarispinedit, cari)
                ' Same as the return test: the find filter hides product 0's line before the save.
                f.GridView1.FindFilterText = "Jobs-goods-" & tag & "-1"
                shown = f.GridView1.DataRowCount
                f.btnsave.PerformClick()
            End Sub, DialogResult.OK)

        Assert.Equal(1, shown)
        ' Both lines must be saved under a type 5 invoice.
        AssertLinesSaved(cari, ids, 5)
    End Sub

    ''' <summary>A type 15 sales invoice opened from a product's movements ("Hərəkətlərinə baxmaq") shows and saves its lines' sum (2 × 4 + 3 × 5) as its amount.</summary>
    <Fact>
    Public Sub Sales_invoice_from_the_movements_shows_and_saves_its_lines_sum()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        ' A type 15 invoice inserted directly, with no amount, in the first warehouse, dated
        ' today, numbered "SF" plus the tag. Only the form's save can fill in mebleg.
        Dim invoice = CInt(JobsDatabase.Scalar("INSERT INTO Qaimeler (idqaimetip, satistipid, idcari, idambar, tarix1, tarix2, saat, nomre) VALUES (15, 1, @p0, (SELECT MIN(id) FROM ambarlar), @p1, @p1, @p1, @p2); SELECT CAST(SCOPE_IDENTITY() AS int)", cari, Date.Today, "SF" & tag))
        For i = 0 To 1
            ' Line i has quantity and outgoing 2 + i, price 4 + i and incoming 0, giving lines of
            ' 2 at 4 and 3 at 5.
            JobsDatabase.Scalar("INSERT INTO malhereket (idqaime, idmal, idqaimetipi, idcari, idambar, miqdar, cixan, giren, qiymet, tarix1, tarix2, saat) VALUES (@p0, @p1, 15, @p2, (SELECT MIN(id) FROM ambarlar), @p3, @p3, 0, @p4, @p5, @p5, @p5)", invoice, ids(i), cari, 2D + i, 4D + i, Date.Today)
        Next
        FormDriver.Said.Clear()
        Dim list As stoklarcontrol = Nothing, amount As Object = Nothing
        FormDriver.Answering(Sub()
                                 ' The Admin user's id is set as the permission id before the list
                                 ' loads, so its menu items are enabled.
                                 DorbeNia.My.MyProject.Forms.Esasform.idselahiyet = CStr(JobsDatabase.Scalar("SELECT id FROM istifadeciler WHERE istifadeci = N'Admin'"))
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        ' Focuses product 0, so its movements list includes the invoice's line.
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", ids(0))
        FormDriver.WhileShown(Of malhereketler)(
            Sub() CType(FormDriver.Member(list, "HərəkətlərnəBaxmaqToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(m)
                ' Focuses the movement that belongs to the seeded invoice; SimpleButton5 then
                ' opens that invoice.
                m.GridView1.FocusedRowHandle = m.GridView1.LocateByValue("idqaime", invoice)
                FormDriver.WhileShown(Of satisfaktura)(
                    Sub() m.SimpleButton5.PerformClick(),
                    Sub(f)
                        f.GridControl1.Refresh() ' the grid drawn as the screen shows it
                        ' DoEvents runs the pending messages the redraw queued, so values worked
                        ' out while the grid draws are in place before the amount is read.
                        Application.DoEvents()
                        ' The amount is read before the save, since the test checks both what the
                        ' form shows and what it stores.
                        amount = f.SpinEdit1.EditValue
                        f.SimpleButton2.PerformClick()
                    End Sub, DialogResult.OK)
            End Sub, DialogResult.OK)

        ' 2 × 4 + 3 × 5 = 23 shown, and the next line expects the same value saved.
        Assert.True(23D = CDec(amount), String.Join(" | ", FormDriver.Said))
        Assert.Equal(23D, CDec(JobsDatabase.Scalar("SELECT mebleg FROM Qaimeler WHERE id = @p0", invoice)))
    End Sub

    ''' <summary>Satışlar → "Yeni Satış Faktura": two scanned lines (quantities 2 and 3) saved for the customer, whose balance the form then shows; with refuse, a save without customer first.</summary>
    Private Shared Sub NewSalesInvoice(list As satiscontrol, barcodes As String(), cari As Integer, refuse As Boolean)
        FormDriver.WhileShown(Of yenisatisfaktura)(
            Sub() list.YeniSatışFakturaToolStripMenuItem.PerformClick(),
            Sub(f)
                ' SpinEdit2 is this form's quantity box.
                ScanLines(f.SpinEdit2, f.TextEdit1, barcodes)
                ' With refuse set, a save without a customer is tried first, and its message is
                ' left in Said.
                If refuse Then f.btnsave.PerformClick()
                FormDriver.Enter(f.idcarispinedit, cari)
                f.btnsave.PerformClick()
                ' After the save, the label must read "Qalıq Hesab", two spaces, then the
                ' customer's outgoing minus incoming total from the database.
                Assert.Equal("Qalıq Hesab  " & CStr(JobsDatabase.Scalar("SELECT SUM(mexaric) - SUM(medaxil) FROM hereketler WHERE idcari = @p0", cari)), f.LabelControl12.Text)
            End Sub, DialogResult.OK)
    End Sub

    ''' <summary>The customer's one invoice holds each of ids as a line of its own, with the customer and the invoice type.</summary>
    Private Shared Sub AssertLinesSaved(cari As Integer, ids As Integer(), type As Integer)
        ' The customer is fresh, so this is the single invoice the form saved.
        Dim invoice = CInt(JobsDatabase.Scalar("SELECT id FROM Qaimeler WHERE idcari = @p0", cari))
        Dim lines = JobsDatabase.Rows("SELECT idmal, idcari, idqaimetipi FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice)
        ' Goods inserts product 0 before product 1, so ids are ascending and match the idmal
        ' order.
        Assert.True(ids.SequenceEqual(lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal")))), String.Join(" | ", FormDriver.Said))
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(cari, CInt(r("idcari")))
                                                      Assert.Equal(type, CInt(r("idqaimetipi")))
                                                  End Sub)
    End Sub

    ''' <summary>The barcodes scanned with quantities 2 and 3 (typed into the quantity box first).</summary>
    Private Shared Sub ScanLines(quantity As Control, box As Control, barcodes As String())
        For i = 0 To 1
            ' Late binding sets EditValue on whatever editor is passed. Pass 0 sets 2 and pass 1
            ' sets 3, each before its own scan.
            CObj(quantity).EditValue = 2D + i
            Scan(box, barcodes(i))
        Next
    End Sub

    ''' <summary>
    ''' The list once its tab has shown it (its Load reads the user's permissions); the user is Admin,
    ''' as giris leaves it. The host is hidden again after Load: with the list repainting under them,
    ''' the dialogs it opens failed now and then under Mono.
    ''' </summary>
    Private Shared Function Shown(list As satiscontrol) As Form
        Dim host As New Form()
        FormDriver.Answering(Sub()
                                 DorbeNia.My.MyProject.Forms.Esasform.idselahiyet = CStr(JobsDatabase.Scalar("SELECT id FROM istifadeciler WHERE istifadeci = N'Admin'"))
                                 host.Controls.Add(list)
                                 ' Show raises Load, which reads the permissions set above; Hide
                                 ' follows for the reason given in the summary.
                                 host.Show()
                                 host.Hide()
                             End Sub, DialogResult.OK)
        ' Both date edits are set to today, the date of the invoices the tests save, before Focus
        ' reloads the list.
        list.DateEdit1.EditValue = Date.Today
        list.DateEdit2.EditValue = Date.Today
        Return host
    End Function

    ''' <summary>The list reloaded with the invoice focused.</summary>
    Private Shared Sub Focus(list As satiscontrol, id As Integer)
        ' yukle reloads the grid, so invoices saved since the last load are in it.
        list.yukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        ' Stops the test here if the invoice is not in the reloaded list, before a menu acts on
        ' the wrong row.
        Assert.Equal(id, CInt(list.GridView1.GetFocusedRowCellValue("id")))
    End Sub

    ''' <summary>
    ''' The print form the action opens: its invoice template Qaime1 is clicked (the purchase form also
    ''' lists the label templates it makes; the preview shows the document filled from the invoice) and
    ''' the document is saved as PDF; its text is returned.
    ''' </summary>
    Private Shared Function Printed(Of T As Form)(open As Action) As String
        Dim document As String = Nothing
        FormDriver.WhileShown(Of T)(open,
            Sub(p)
                ' The template list is reached by name and treated as a plain ListBox.
                Dim templates = CType(FormDriver.Member(p, "ListBoxControl1"), ListBox)
                Assert.Contains("Qaime1", templates.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
                ' The template has to be present (checked above) and selected before the click.
                templates.SelectedIndex = templates.Items.IndexOf("Qaime1")
                ' OnClick is protected, so reflection calls it to run the list's click handler,
                ' which loads the selected template.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(templates, {EventArgs.Empty})
                ' The report, now filled from the invoice, is exported and its text returned for
                ' the Contains checks.
                document = FormDriver.Exported(CType(FormDriver.Member(p, "Report1"), FastReport.Report))
            End Sub, DialogResult.OK)
        Return document
    End Function

    ''' <summary>Alışlar → "Yeni Alış": without a supplier the invoice is refused; with one, two scanned lines with sale prices set ("Satış qiymətini təyin et") are saved as a type 1 invoice, which prints.</summary>
    <Fact>
    Public Sub Purchase_invoice_sets_sale_prices_refuses_a_missing_supplier_and_prints()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        ' As with sales, the expected number is the purchase counter plus one, with the prefix
        ' "AL".
        Dim number = CInt(JobsDatabase.Scalar("SELECT alisno FROM Ayar")) + 1
        FormDriver.Said.Clear()
        Dim list As alislarcontrol = Nothing, document As String = Nothing
        ' Closing after the save still finds changed lines and asks; the user leaves without saving
        ' again.
        Dim leave As New Timer() With {.Interval = 100}
        AddHandler leave.Tick, Sub()
                                   ' Each tick gives OK to any open modal dialog of that type
                                   ' name, so closing the purchase form does not block the test.
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.GetType().Name = "UnsavedInvoiceCloseDialog").ToList()
                                       d.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        ' Started before the form opens, so it is already running when the close asks.
        leave.Start()
        FormDriver.Answering(Sub() list = New alislarcontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of alisfaktura)(
            Sub() CType(FormDriver.Member(list, "YeniAlışToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' Quantities 2 and 3 again; the purchase prices come from the products, 2 and 3.
                ScanLines(f.SpinEdit5, f.TextEdit1, barcodes)
                ' "Satış qiymətini təyin et" as it opens: 10 % over the purchase price after discount.
                FormDriver.WhileShown(Of AlisSatisQiymetiTeyinForm)(
                    Sub() f.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().First(Function(m) m.Text = "Satış qiymətini təyin et").PerformClick(),
                    Sub(d) d.AcceptButton.PerformClick(), DialogResult.OK)
                ' Saved before a supplier is set, which must give the missing-account message.
                f.SimpleButton2.PerformClick()
                FormDriver.Enter(f.IdcariSpinEdit, cari)
                f.SimpleButton2.PerformClick()
                document = Printed(Of aliscapetme)(Sub() f.SimpleButton4.PerformClick())
            End Sub, DialogResult.OK)
        ' Disposing the timer stops it, so it cannot answer dialogs in later tests.
        leave.Dispose()

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab qeyd olunmuyub"))
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip, nomre, mebleg, yekunmebleg FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(1, CInt(invoice.Rows(0)("idqaimetip")))
        Assert.Equal("AL" & number, CStr(invoice.Rows(0)("nomre")))
        Assert.Equal({13D, 13D}, {CDec(invoice.Rows(0)("mebleg")), CDec(invoice.Rows(0)("yekunmebleg"))}) ' 2 x 2 + 3 x 3
        Dim lines = JobsDatabase.Rows("SELECT idmal, giren, qiymet, satisqiymeti, idqaimetipi, idcari FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("giren"))).ToArray())
        ' The line purchase prices are the products' aqiymet values, 2 and 3.
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("qiymet"))).ToArray())
        ' 10 % over the purchase price with no discount: 2 × 1.1 = 2.2 and 3 × 1.1 = 3.3.
        Assert.Equal({2.2D, 3.3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("satisqiymeti"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(1, CInt(r("idqaimetipi")))
                                                      Assert.Equal(cari, CInt(r("idcari")))
                                                  End Sub)
        ' The purchase's sale prices become the products' prices.
        Assert.Equal({2.2D, 3.3D}, ids.Select(Function(i) CDec(JobsDatabase.Scalar("SELECT sqiymet FROM mehsul WHERE id = @p0", i))).ToArray())
        Assert.Contains("Jobs-goods-" & tag & "-0", document)
        Assert.Contains("Jobs-goods-" & tag & "-1", document)
        Assert.Contains("№ " & CStr(invoice.Rows(0)("nomre")), document)
    End Sub

    ''' <summary>"Alışı Qaytarma": a quantity typed before a scan applies to that scan only.</summary>
    <Fact>
    Public Sub Purchase_return_quantity_applies_to_the_next_scan_only()
        Dim cari As Integer, barcodes As String() = Nothing, quantities As Decimal() = Nothing
        Goods(Guid.NewGuid().ToString("N").Substring(0, 6), cari, barcodes)
        Dim list As alislarcontrol = Nothing
        FormDriver.Answering(Sub() list = New alislarcontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of alisqaytarma)(
            Sub() CType(FormDriver.Member(list, "YeniAlışıQaytarmaToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' 3 is typed once, before the first scan only.
                f.SpinEdit5.EditValue = 3D
                Scan(f.TextEdit1, barcodes(0))
                Scan(f.TextEdit1, barcodes(1))
                quantities = Enumerable.Range(0, f.GridView1.DataRowCount).Select(Function(i) CDec(f.GridView1.GetRowCellValue(i, "miqdar"))).ToArray()
            End Sub, DialogResult.OK)
        ' The first scan takes the typed 3; the second, with nothing typed, is expected to get 1.
        Assert.Equal({3D, 1D}, quantities)
    End Sub

    ''' <summary>Alışlar → "Alışı Qaytarma": without a supplier the return is refused; with one, two scanned lines go out as a type 2 invoice, which prints.</summary>
    <Fact>
    Public Sub Purchase_return_saves_type_2_refuses_a_missing_supplier_and_prints()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As alislarcontrol = Nothing, document As String = Nothing
        FormDriver.Answering(Sub() list = New alislarcontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of alisqaytarma)(
            Sub() CType(FormDriver.Member(list, "YeniAlışıQaytarmaToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' Quantities 2 and 3, scanned into SpinEdit5 and TextEdit1 as in the other
                ' returns.
                ScanLines(f.SpinEdit5, f.TextEdit1, barcodes)
                ' Saved before a supplier is chosen, so it must be refused with the message
                ' checked below.
                f.SimpleButton2.PerformClick()
                FormDriver.Enter(f.IdcariSpinEdit, cari)
                f.SimpleButton2.PerformClick()
                document = Printed(Of alisqaytarcap)(Sub() f.SimpleButton4.PerformClick())
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab qeyd olunmuyub"))
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip, nomre FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(2, CInt(invoice.Rows(0)("idqaimetip")))
        ' A purchase return sends goods out, so the quantities are in cixan.
        Dim lines = JobsDatabase.Rows("SELECT idmal, cixan, idqaimetipi FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        ' Quantities 2 and 3 from ScanLines, in idmal order.
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("cixan"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(2, CInt(r("idqaimetipi"))))
        Assert.Contains("Jobs-goods-" & tag & "-1", document)
        Assert.Contains("№ " & CStr(invoice.Rows(0)("nomre")), document)
    End Sub
End Class
