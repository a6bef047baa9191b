' Each test drives one of the program's report, label, count, profit or audit screens the way a
' user reaches it, mostly through an item on the main form's menu. Beforehand it writes its own
' rows through JobsDatabase.Scalar. The names carry a random tag, or the rows are dated on a day
' picked for that test, so they can be told apart from other rows. While FormDriver keeps the
' screen shown, the test sets its controls, clicks its buttons and copies the grid's table or the
' preview's text before the form closes. Timers answer or close modal windows, and Pump keeps
' messages flowing while loads finish. Refusals are checked against FormDriver.Said, which each
' test clears just before the steps it inspects.
Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Count reports, reports and labels through the menus and
''' forms the program joins them with, on rows each test writes; the printed documents are read
''' back from the FastReport preview the job opens (exported as the preview's own Excel export).
''' </summary>
Public Class ReportsAndLabelsTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    ''' <summary>
    ''' The JobsDatabase fixture is taken only so xUnit creates it before these tests run. The tests
    ''' reach the database through the shared JobsDatabase.Scalar, not through this instance.
    ''' </summary>
    Public Sub New(db As JobsDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next test gets a
        ' new main form. It runs under FormDriver.Answering with OK, as the other steps that may
        ' raise a message box do.
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>Cəld Menü → Toplu Etiket: the searched products are added one by one (double-click), a count under 1 is refused; the label window previews two labels of each.</summary>
    <Fact>
    Public Sub Bulk_labels_print_each_product_as_often_as_asked_and_refuse_a_count_under_one()
        ' The tag is an 8-character GUID prefix. Searching for it finds only the two products made
        ' here.
        Dim tag = NewTag()
        Dim names = {"Etiket un " & tag, "Etiket duz " & tag}
        For Each product In names
            ' Each product gets a fresh tag as its barcode, so the two rows never share one.
            JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p1, 2, 3.5)", product, NewTag())
        Next
        WindowsPath("Raportlar\Etiket-Coxlu")
        ' Cleared here so the "Minimum say 1" check below can only match what this test provoked.
        FormDriver.Said.Clear()
        Dim labels As List(Of String) = Nothing
        FormDriver.WhileShown(Of topluetiket)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem25.PerformClick(),
            Sub(f)
                ' Typing the tag into the search box limits the grid to this test's two products.
                f.TextEdit2.Text = tag
                For Each product In names ' a double-click on each found product adds it to the labels (Gonder)
                    ' LocateByValue gives the row handle of the named product. Focusing it makes
                    ' the double-click act on that row.
                    f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue("mehsul", product)
                    ' OnDoubleClick is protected, so it is invoked by reflection on the grid
                    ' control. Each double-click adds the focused product once.
                    GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.GridControl1, {EventArgs.Empty})
                Next
                ' A count of 0 with the print button must be refused. This produces the "Minimum
                ' say 1" message asserted below, and no print window should open.
                f.SpinEdit1.EditValue = 0D
                f.SimpleButton2.PerformClick()
                ' With 2 copies the same button opens topluetiketcap. The inner WhileShown catches
                ' that window.
                f.SpinEdit1.EditValue = 2D
                FormDriver.WhileShown(Of topluetiketcap)(
                    Sub() f.SimpleButton2.PerformClick(),
                    Sub(cap)
                        ' The "Etiket" layout is chosen by its text in the list, and the list is
                        ' then clicked so the preview loads that layout.
                        cap.ListBoxControl1.SelectedIndex = cap.ListBoxControl1.Items.IndexOf("Etiket")
                        Click(cap.ListBoxControl1)
                        labels = DocumentText(cap.PreviewControl1.Report)
                    End Sub, DialogResult.OK)
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Minimum say 1"))
        ' Each product name must appear in exactly two exported cells, one per copy asked for.
        Assert.Equal({2, 2}, names.Select(Function(n) labels.Where(Function(t) t = n).Count()).ToArray())
        ' 2 products × 2 copies = 4 price cells ending in " AZN".
        Assert.Equal(4, labels.Where(Function(t) t.EndsWith(" AZN")).Count())
    End Sub

    ''' <summary>Məhsullar → "Seçilən Məhsul Üçün Etiket" (SingleProductLabelPrint opens etiket): the label previews the focused product.</summary>
    <Fact>
    Public Sub Single_label_previews_the_focused_product()
        Dim name = "Tek etiket " & NewTag()
        ' The product is stored with aktiv 1 and its own barcode. Its name is what the previewed
        ' label must contain.
        Dim product = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, aktiv) VALUES (@p0, @p1, 2, 6.25, 1)", name, NewTag())
        WindowsPath("Raportlar\Etiket-tek")
        Dim list As stoklarcontrol = Nothing
        FormDriver.Answering(Sub()
                                 DorbeNia.My.MyProject.Forms.Esasform.idselahiyet = CStr(DorbeNia.My.MyProject.Forms.giris.LookUpEdit1.EditValue) ' as the login leaves it
                                 ' The product list is built and loaded inside Answering, so any
                                 ' dialog the load raises is answered instead of blocking the
                                 ' test.
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        ' The label menu acts on the focused product, so this product must be focused before the
        ' click.
        list.FocusProduct(product)
        Dim label As List(Of String) = Nothing
        FormDriver.WhileShown(Of etiket)(
            Sub() CType(FormDriver.Member(list, "SeçilənMəhsulÜçünEtiketToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' The preview's Report is only set once the label form has loaded it. Pump waits
                ' up to 30 seconds for that.
                Pump(Function() f.PreviewControl1.Report IsNot Nothing)
                label = DocumentText(f.PreviewControl1.Report)
            End Sub, DialogResult.OK)

        Assert.Contains(name, label)
    End Sub

    ''' <summary>Cəld Menü → Sayım → Sayım Hesabatları: a completed count's surplus and shortage with their cost; a reversed range is refused;
    ''' Sayılmıyan məhsullar lists the product left out.</summary>
    <Fact>
    Public Sub Count_report_shows_surplus_and_shortage_at_cost_and_refuses_a_reversed_range()
        Dim tag = NewTag()
        ' Barcode and name are the same tagged value, given once as @p0. giren holds the stock the
        ' count is compared with, and aqiymet is the cost the value columns use.
        Dim surplus = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, giren) VALUES (@p0, @p0, 4, 6, 5)", "Sayim artiq " & tag)
        Dim shortage = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, giren) VALUES (@p0, @p0, 10, 12, 2)", "Sayim eskik " & tag)
        ' This third product is never counted. Only the uncounted-products report further down
        ' should list it.
        NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, giren) VALUES (@p0, @p0, 1, 2, 3)", "Sayim yox " & tag)
        Dim admin = CInt(DorbeNia.My.MyProject.Forms.giris.LookUpEdit1.EditValue) ' the logged-in user
        Dim counts As New MobilSayimRepository()
        counts.EnsureSchema(True)
        Dim count = counts.CreateCount(admin)
        Dim lines = counts.LoadLines(count)
        ' Worked numbers: the surplus product has giren 5 and 7 counted, so the report should show
        ' a difference of +2 and a surplus value of 2 × 4 = 8. The shortage product has giren 2
        ' and 1 counted, so it shows −1 and a shortage value of 1 × 10 = 10.
        lines.Rows.Add(0, surplus, "", "", "", 0, 0, 0, 7D, 4D)
        lines.Rows.Add(0, shortage, "", "", "", 0, 0, 0, 1D, 10D)
        ' The lines are saved first, then the count is completed. The count report is expected to
        ' show this count's lines.
        counts.SaveCount(count, "", admin, lines)
        counts.Complete(count, admin)

        FormDriver.Said.Clear()
        Dim shown As DataTable = Nothing
        FormDriver.WhileShown(Of sayimraporforum)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem45.PerformClick(),
            Sub(f)
                ' An end date of yesterday before the form's start date must be refused with the
                ' message checked below. No grid data is read after this click.
                f.DateEdit2.EditValue = Date.Today.AddDays(-1)
                f.SimpleButton1.PerformClick()
                f.DateEdit2.EditValue = Date.Today
                f.SimpleButton1.PerformClick()
                ' Copy keeps the rows readable after the form and its grid are disposed.
                shown = DirectCast(f.GridControl1.DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Son tarix ilk tarixdən əvvəl ola bilməz"))
        ' Only this test's rows are kept, ordered by name. "artiq" sorts before "eskik", so the
        ' surplus row comes first in the arrays below.
        Dim ours = shown.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("mehsul")).EndsWith(tag)).OrderBy(Function(r) CStr(r("mehsul"))).ToList()
        Assert.Equal({"Sayim artiq " & tag, "Sayim eskik " & tag}, ours.Select(Function(r) CStr(r("mehsul"))).ToArray())
        Assert.Equal({2D, -1D}, ours.Select(Function(r) CDec(r("ferqmiqdar"))).ToArray())
        Assert.Equal({8D, 0D}, ours.Select(Function(r) CDec(r("artiqmebleg"))).ToArray())
        Assert.Equal({0D, 10D}, ours.Select(Function(r) CDec(r("eksikmebleg"))).ToArray())

        ' Cəld Menü → Sayım → Sayılmıyan məhsullar: of the three, only the product left out of today's count.
        Dim uncounted As DataTable = Nothing
        FormDriver.WhileShown(Of sayilmiyanlarrapor)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem46.PerformClick(),
            Sub(f)
                f.SimpleButton1.PerformClick()
                uncounted = DirectCast(f.GridControl1.DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)
        ' Other tests' products may also be uncounted, so only names ending in this test's tag are
        ' compared.
        Assert.Equal({"Sayim yox " & tag}, uncounted.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("mehsul"))).Where(Function(n) n.EndsWith(tag)).ToArray())
    End Sub

    ''' <summary>Cəld Menü → Gün Hesabatı on a day of its own: sales, cash and card payments, an expense; a reversed range is refused; "Çap" previews the cards.</summary>
    <Fact>
    Public Sub Day_report_sums_the_days_sales_payments_and_expenses_and_prints_them()
        ' OwnDay gives a date far in the past. Sums for that day should come only from the four
        ' rows written here.
        Dim day = OwnDay()
        ' Each array holds idherekettip, idodeme, medaxil and mexaric in that order, matching the
        ' insert's parameters. The assertions tie 50, 30, 20 and 7 to four different indicators.
        For Each movement In {({2, 0, 0D, 50D}), ({3, 1, 30D, 0D}), ({3, 2, 20D, 0D}), ({1012, 1, 0D, 7D})}
            JobsDatabase.Scalar("INSERT INTO hereketler (idherekettip, idodeme, medaxil, mexaric, tarix1) VALUES (@p0, @p1, @p2, @p3, @p4)", movement(0), movement(1), movement(2), movement(3), day.AddHours(10))
        Next
        FormDriver.Said.Clear()
        Dim rows As DataTable = Nothing, printed As List(Of String) = Nothing
        FormDriver.WhileShown(Of GunHesabat)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem42.PerformClick(),
            Sub(f)
                ' The end date falls before the start date, which draws the refusal asserted
                ' below. The second call then loads the real one-day range.
                LoadRange(f, day.AddDays(1), day)
                LoadRange(f, day, day)
                ' The grid is a non-public field read by name and reached late-bound through CObj.
                ' Its table is copied before the form closes.
                rows = DirectCast(CObj(Field(f, "Grid")).DataSource, DataTable).Copy()
                ' Previewed clicks print and reads the texts of the modal preview window that
                ' opens.
                printed = Previewed(Sub() ClickField(f, "printButton"))
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("son tarix və saatdan böyük ola bilməz"))
        ' The indicator texts hold no apostrophe, so quoting them directly in the Select filter
        ' works. Each indicator is expected to have one row.
        Dim amount = Function(indicator As String) CDec(rows.Select("Gosterici = '" & indicator & "'")(0)("Mebleg"))
        Assert.Equal({50D, 30D, 20D, 7D}, {amount("Net satış"), amount("Nağd satış ödənişi"), amount("Kart satış ödənişi"), amount("Sair xərclər")})
        ' Exported values are read with the invariant culture, so the amounts appear as "50.00"
        ' and "30.00".
        Assert.Contains(printed, Function(t) t.Contains("50.00"))
        Assert.Contains(printed, Function(t) t.Contains("30.00"))
    End Sub

    ''' <summary>Cəld Menü → Cari Hesabat and Mühasibat Hesabatı on a day of their own: a customer owing more, a supplier owed; the period's sales and purchases.</summary>
    <Fact>
    Public Sub Customer_and_accounting_reports_show_the_days_balances_and_totals()
        Dim day = OwnDay()
        Dim tag = NewTag()
        Dim customer = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Musteri " & tag)
        Dim supplier = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Tedarukcu " & tag)
        ' Each array holds idcari, idherekettip, idodeme, medaxil, mexaric and a day offset. The
        ' customer's first row is 5 days before the report day, so it falls in the opening balance
        ' (100). The 50 and 30 rows fall in the period and give a change of 50 − 30 = 20, so the
        ' closing balance is 120. The supplier's 80 in medaxil gives −80.
        For Each movement In {({customer, 1013, 0, 0D, 100D, -5}), ({customer, 2, 0, 0D, 50D, 0}), ({customer, 3, 1, 30D, 0D, 0}), ({supplier, 1, 0, 80D, 0D, 0})}
            JobsDatabase.Scalar("INSERT INTO hereketler (idcari, idherekettip, idodeme, medaxil, mexaric, tarix1) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                                movement(0), movement(1), movement(2), movement(3), movement(4), day.AddDays(CInt(movement(5))).AddHours(9))
        Next

        Dim accounts As DataTable = Nothing
        FormDriver.WhileShown(Of CariHesabatReport)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem52.PerformClick(),
            Sub(f)
                LoadRange(f, day, day)
                accounts = DirectCast(CObj(Field(f, "Grid")).DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)
        ' Each account is found by its id column. Select returns an array, and the first row is
        ' used.
        Dim account = Function(id As Integer) accounts.Select("id = " & id)(0)
        Assert.Equal({100D, 20D, 120D}, {CDec(account(customer)("OpeningBalance")), CDec(account(customer)("PeriodBalanceChange")), CDec(account(customer)("ReportQaliq"))})
        Assert.Equal({"Alacaq", "Borc"}, {CStr(account(customer)("ReportStatus")), CStr(account(supplier)("ReportStatus"))})
        Assert.Equal(-80D, CDec(account(supplier)("ReportQaliq")))

        Dim summary As DataTable = Nothing
        FormDriver.WhileShown(Of MuhasibatHesabati)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem56.PerformClick(),
            Sub(f)
                LoadRange(f, day, day)
                summary = DirectCast(CObj(Field(f, "Grid")).DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)
        Dim shown = Function(indicator As String) CStr(summary.Select("Gosterici = '" & indicator & "'")(0)("Deyer"))
        ' The values come back as text. StartsWith allows anything the form appends after the
        ' amount.
        Assert.StartsWith("80.00", shown("Ümumi alış"))
        Assert.StartsWith("30.00", shown("Nağd satış"))
    End Sub

    ''' <summary>Cəld Menü → Mənfəət Paneli → Mənfəət Analizi (pmenfeet_lifo) on a day of its own: a line sold under its recorded cost is warned
    ''' about; "fix" takes the cost from the stock card (malhereket.menfetqiymet) and the profit is recomputed; Cari Mənfəət counts one customer's lines.</summary>
    <Fact>
    Public Sub Profit_panel_sums_the_days_profit_and_fixes_a_cost_above_the_sale_price_from_the_stock_card()
        Dim day = OwnDay()
        Dim tag = NewTag()
        Dim kept = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 4, 10)", "Menfeet A " & tag)
        Dim wrong = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 6, 8)", "Menfeet B " & tag)
        Dim customer = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Menfeet cari " & tag)
        ' Each array holds idmal, miqdar, qiymet, menfetqiymet and idcari. The kept line gives 3 ×
        ' (10 − 4) = 18. The wrong line is sold at 8 against a recorded cost of 12, giving 2 × (8
        ' − 12) = −8, so the first total is 18 − 8 = 10.
        For Each line In {({kept, 3D, 10D, 4D, customer}), ({wrong, 2D, 8D, 12D, DBNull.Value})}
            ' setirtoplam is written as quantity × price, so each line's total agrees with its
            ' price.
            JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, tarix1, miqdar, qiymet, setirtoplam, menfetqiymet, idcari) VALUES (@p0, 5, @p1, @p2, @p3, @p4, @p5, @p6)",
                                line(0), day.AddHours(11), line(1), line(2), line(1) * line(2), line(3), line(4))
        Next

        Dim profits As New List(Of Decimal), asked As New List(Of String)
        FormDriver.WhileShown(Of MenfeetHesablamaForm)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem55.PerformClick(),
            Sub(f) asked.AddRange(AnsweringDialog("ModernMenfeetDialog",
                Sub()
                    CObj(Field(f, "dateFromEdit")).EditValue = day
                    CObj(Field(f, "dateToEdit")).EditValue = day
                    ClickField(f, "calculateButton")
                    profits.Add(CType(Field(f, "currentResult"), MenfeetHesablamaResult).ProfitTotal)
                    ' The link is clicked through its protected OnLinkClicked. After the fix the
                    ' wrong line's cost becomes 6, giving 2 × (8 − 6) = 4, so the total becomes 18
                    ' + 4 = 22.
                    ClickLink(CType(Field(f, "fixWarningsLink"), LinkLabel))
                    profits.Add(CType(Field(f, "currentResult"), MenfeetHesablamaResult).ProfitTotal)
                End Sub, DialogResult.Yes)), DialogResult.OK)

        Assert.Equal({10D, 22D}, profits.ToArray())
        Assert.Contains(asked, Function(s) s.Contains("Davam edilsin"))
        ' The fix must be written to the stored line, not only to the result shown on the form.
        Assert.Equal(6D, CDec(JobsDatabase.Scalar("SELECT menfetqiymet FROM malhereket WHERE idmal = @p0", wrong)))

        ' Mənfəət Paneli → Cari Mənfəət (pmenfeet_lifo_idcari): nothing without a customer, then only that customer's line.
        Dim status As String = Nothing, customerProfit As Decimal
        FormDriver.WhileShown(Of CariMenfeetHesablamaForm)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem40.PerformClick(),
            Sub(f) asked.AddRange(AnsweringDialog("ModernMenfeetDialog",
                Sub()
                    CObj(Field(f, "dateFromEdit")).EditValue = day
                    CObj(Field(f, "dateToEdit")).EditValue = day
                    ' Calculating before a customer is chosen must only set the status label to
                    ' "Cari hesab seçin".
                    ClickField(f, "calculateButton")
                    status = CObj(Field(f, "statusLabel")).Text
                    CObj(Field(f, "customerEdit")).EditValue = customer
                    ClickField(f, "calculateButton")
                    ' Only the kept line has this customer, so its profit is 3 × (10 − 4) = 18.
                    customerProfit = CType(Field(f, "currentResult"), MenfeetHesablamaResult).ProfitTotal
                End Sub, DialogResult.OK)), DialogResult.OK)
        Assert.Equal("Cari hesab seçin", status)
        Assert.Equal(18D, customerProfit)
    End Sub

    ''' <summary>Cəld Menü → Sifaris hazirlama (p_Sifaris_Teklifleri): a supplier's product at or under the stock limit is proposed, one above it is not.</summary>
    <Fact>
    Public Sub Order_preparation_proposes_the_suppliers_low_stock_product_only()
        Dim tag = NewTag()
        Dim supplier = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Sifaris tedarukcu " & tag)
        ' Both products belong to the same supplier. One has giren 2, the other 20, so only the
        ' first should be proposed.
        For Each product In {({"Sifaris az " & tag, 2}), ({"Sifaris cox " & tag, 20})}
            JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, giren, idtedaukcu) VALUES (@p0, @p0, 1, 2, @p1, @p2)", product(0), product(1), supplier)
        Next

        Dim proposed As DataTable = Nothing
        FormDriver.WhileShown(Of SifarisHazirlamaForm)(
            Sub() FindItem(DorbeNia.My.MyProject.Forms.Esasform.BarSubItem2, "SifarisMenuItem").PerformClick(),
            Sub(f)
                ' The form loads on its own after it is shown. Waiting for loadedOnce stops the
                ' prepare click from racing that first load.
                Pump(Function() CBool(Field(f, "loadedOnce")))
                ClickField(f, "prepareButton")
                ' Preparing runs while isLoading is true. The grid is read only after it turns
                ' false.
                Pump(Function() Not CBool(Field(f, "isLoading")))
                proposed = DirectCast(CObj(Field(f, "Grid")).DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)

        ' Filtering by this test's supplier id leaves out proposals for other suppliers' products.
        Dim ours = proposed.Select("TedarukcuId = " & supplier)
        Assert.Equal({"Sifaris az " & tag}, ours.Select(Function(r) CStr(r("MehsulAdi"))).ToArray())
        Assert.Equal("Sifaris tedarukcu " & tag, CStr(ours(0)("Tedarukcu")))
        Assert.Equal(10D, CDec(ours(0)("SifarisMiqdari")))
    End Sub

    ''' <summary>Cəld Menü → Tədarükçü qalan məhsullar, pressed through with the wizard's own İrəli: one chosen supplier's products in stock
    ''' with their values; moving on with no supplier chosen is refused.</summary>
    <Fact>
    Public Sub Supplier_stock_wizard_lists_the_chosen_suppliers_products_in_stock()
        Dim tag = NewTag()
        Dim supplier = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Qaliq tedarukcu " & tag)
        For Each product In {({"Qaliq var " & tag, 3}), ({"Qaliq yox " & tag, 0})}
            JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet, giren, idtedaukcu) VALUES (@p0, @p0, 2, 5, @p1, @p2)", product(0), product(1), supplier)
        Next

        FormDriver.Said.Clear()
        Dim listed As DataTable = Nothing
        FormDriver.WhileShown(Of TedarukcuQaliqWizardForm)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem41.PerformClick(),
            Sub(f)
                Dim wizard = Field(f, "ReportWizard")
                ' The supplier lookup is filled by the form's own load. The first İrəli only makes
                ' sense once it has data.
                Pump(Function() CObj(Field(f, "entityLookup")).Properties.DataSource IsNot Nothing)
                CObj(Field(f, "selectionMode")).SelectedIndex = 1
                ' With the lookup empty, İrəli must be refused with "Tədarükçü seçin.", which is
                ' checked below.
                CObj(Field(f, "entityLookup")).EditValue = Nothing
                Press(f, "İrəli")
                CObj(Field(f, "entityLookup")).EditValue = supplier
                ' Two more İrəli presses move past the supplier page to the result page. The Pump
                ' that follows waits until the wizard actually shows resultPage.
                Press(f, "İrəli")
                Press(f, "İrəli")
                Pump(Function() wizard.SelectedPage Is Field(f, "resultPage"))
                listed = DirectCast(CObj(Field(f, "ResultGrid")).DataSource, DataTable).Copy()
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Tədarükçü seçin."))
        Assert.Equal({"Qaliq var " & tag}, listed.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Mehsul"))).ToArray())
        ' The in-stock product has giren 3, cost 2 and price 5, giving 3, 3 × 2 = 6 and 3 × 5 =
        ' 15. The product with giren 0 must not be listed.
        Assert.Equal({3D, 6D, 15D}, {CDec(listed.Rows(0)("QalanMiqdar")), CDec(listed.Rows(0)("AlisDeyeri")), CDec(listed.Rows(0)("SatisDeyeri"))})
    End Sub

    ''' <summary>Cəld Menü → Nəzarət və arxiv: today's deleted sale document, cancelled till line, retail return and product card change
    ''' each in their section (a document deleted at the next midnight is not today's); a reversed range is refused.</summary>
    <Fact>
    Public Sub Audit_centre_shows_todays_deleted_cancelled_returned_and_changed_records()
        Dim tag = NewTag()
        Dim admin = CInt(DorbeNia.My.MyProject.Forms.giris.LookUpEdit1.EditValue) ' the logged-in user
        Dim till = CInt(JobsDatabase.Scalar("SELECT MIN(id) FROM kassalar"))
        Dim customer = NewId("INSERT INTO cariler (cariad) VALUES (@p0)", "Audit " & tag)
        Dim product = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 2, 4)", "Audit " & tag)
        ' The sale is inserted and deleted at once. The assertions expect the deleted-documents
        ' section to show it with its mexaric of 25.
        Dim sale = NewId("INSERT INTO hereketler (idherekettip, idcari, idistifadeci, mexaric, tarix1, qeydler) VALUES (2, @p0, @p1, 25, @p2, @p3)", customer, admin, Date.Now, tag)
        JobsDatabase.Scalar("DELETE FROM hereketler WHERE id = @p0", sale)
        ' This second sale is deleted the same way. Its deletion time is then moved to the next
        ' midnight, so it must not count as today's.
        Dim lateSale = NewId("INSERT INTO hereketler (idherekettip, idcari, idistifadeci, mexaric, tarix1, qeydler) VALUES (2, @p0, @p1, 30, @p2, @p3)", customer, admin, Date.Now, tag)
        JobsDatabase.Scalar("DELETE FROM hereketler WHERE id = @p0", lateSale)
        JobsDatabase.Scalar("UPDATE silinenhereketler SET silinmesaat = @p0 WHERE idhereket = @p1", Date.Today.AddDays(1), lateSale) ' deleted at the next midnight
        ' A till line is stored with silinme 1 and the id of the first till, and is expected in
        ' the cancelled section by its product id.
        JobsDatabase.Scalar("INSERT INTO malhereket (idmal, silinme, idkassasilinme, idistifadeci, qiymet, tarix1) VALUES (@p0, 1, @p1, @p2, 4, @p3)", product, till, admin, Date.Now)
        ' Quantity 2 here is what the returns section must report as QaytarilanMiqdar.
        JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, miqdar, giren, qiymet, idistifadeci, tarix1) VALUES (@p0, 6, 2, 2, 3.5, @p1, @p2)", product, admin, Date.Now)
        ' Changing the product's price gives the product-change section a change that carries the
        ' tag.
        JobsDatabase.Scalar("UPDATE mehsul SET sqiymet = 5 WHERE id = @p0", product)

        Dim sections As New Dictionary(Of String, DataTable), refused As String = Nothing
        FormDriver.WhileShown(Of AuditCenterForm)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem39.PerformClick(),
            Sub(f)
                For Each grid In {"_deletedGrid", "_cancelledGrid", "_returnsGrid", "_stockGrid"}
                    Dim shown = CObj(Field(f, grid)).DataSource
                    ' A section's DataSource can be a DataView or a DataTable. Either is copied
                    ' into a standalone table before the form closes.
                    sections(grid) = If(TypeOf shown Is DataView, DirectCast(shown, DataView).ToTable(), DirectCast(shown, DataTable).Copy())
                Next
                CObj(Field(f, "_tabs")).SelectedTabPage = Field(f, "_cancelledPage")
                ' A start date of tomorrow on the cancelled page, after its end date, makes
                ' "Göstər" refuse. The refusal shows in that page's status label.
                CObj(Field(f, "_cancelledStart")).EditValue = Date.Today.AddDays(1)
                Click(ShowButtonBeside(CType(Field(f, "_cancelledStart"), Control)))
                refused = CObj(Field(f, "_cancelledStatus")).Text
            End Sub, DialogResult.OK)

        Assert.Single(sections("_deletedGrid").Select("idhereket = " & sale))
        Assert.Equal(25D, CDec(sections("_deletedGrid").Select("idhereket = " & sale)(0)("mexaric")))
        Assert.Empty(sections("_deletedGrid").Select("idhereket = " & lateSale))
        Assert.Single(sections("_cancelledGrid").Select("idmal = " & product))
        Assert.Equal(2D, CDec(sections("_returnsGrid").Select("Mehsul = 'Audit " & tag & "'")(0)("QaytarilanMiqdar")))
        ' Any cell of a row that contains the tag counts, since the change section's columns are
        ' not matched by name.
        Assert.NotEmpty(sections("_stockGrid").Rows.Cast(Of DataRow)().Where(Function(r) r.ItemArray.Any(Function(v) Convert.ToString(v).Contains(tag))))
        Assert.Contains("İlk tarix son tarixdən böyük ola bilməz", refused)
    End Sub

    ''' <summary>The Əsas tab's figures (DashboardService, which the dashboard asks for today) on a day of their own: receipts,
    ''' quantity sold, profit (pmenfeet_lifo), best and weakest sellers.</summary>
    <Fact>
    Public Sub Dashboard_figures_count_the_days_receipts_quantities_profit_and_sellers()
        Dim day = OwnDay()
        Dim tag = NewTag()
        Dim names = {"Dashboard A " & tag, "Dashboard B " & tag}
        ' Each array holds the name, quantity, price and cost. The product row stores the price as
        ' sqiymet and the cost as aqiymet, and each line is tied to its own receipt.
        For Each line In {({names(0), 3D, 10D, 4D}), ({names(1), 1D, 8D, 5D})}
            Dim product = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, @p1, @p2)", line(0), line(3), line(2))
            Dim receipt = NewId("INSERT INTO Qaimeler (idqaimetip, saat, yekunmebleg) VALUES (5, @p0, @p1)", day.AddHours(12), CDec(line(1)) * CDec(line(2)))
            JobsDatabase.Scalar("INSERT INTO malhereket (idqaime, idmal, idqaimetipi, tarix1, miqdar, qiymet, setirtoplam, menfetqiymet) VALUES (@p0, @p1, 5, @p2, @p3, @p4, @p5, @p6)",
                                receipt, product, day.AddHours(12), line(1), line(2), CDec(line(1)) * CDec(line(2)), line(3))
        Next

        Dim figures As New DashboardService()
        ' Two receipts on the day give a count of 2. The quantities give 3 + 1 = 4. The profit is
        ' 3 × (10 − 4) + 1 × (8 − 5) = 18 + 3 = 21.
        Assert.Equal(2, figures.GetCustomerCountInRange(day, day))
        Assert.Equal(4D, figures.GetSoldQtyInRange(day, day))
        Assert.Equal(21D, figures.GetProfitTotal(day, day))
        ' Sales of 30 and 8 put A before B among the best sellers. With a limit of 1, the weakest
        ' list holds only B.
        Assert.Equal({names(0), names(1)}, figures.GetTopSoldProductSales(day, day, 5).Select(Function(p) p.Mehsul).ToArray())
        Assert.Equal({30D, 8D}, figures.GetTopSoldProductSales(day, day, 5).Select(Function(p) p.Amount).ToArray())
        Assert.Equal({names(1)}, figures.GetWeakSoldProductSales(day, day, 1).Select(Function(p) p.Mehsul).ToArray())
    End Sub

    ''' <summary>Cəld Menü → Raportlar (locked without a licence: the test opens the catalogue as the menu does after its check);
    ''' "Satılan toplamlı" previews the products sold in the chosen days with their totals.</summary>
    <Fact>
    Public Sub Report_catalogue_previews_the_products_sold_in_the_chosen_days()
        Dim day = OwnDay()
        Dim tag = NewTag()
        Dim till = CInt(JobsDatabase.Scalar("SELECT MIN(id) FROM kassalar"))
        Dim product = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 1, 2.5)", "Katalog " & tag)
        ' The receipt is on the first till and dated on the test's own day. Its line sells 3 at
        ' 2.5, which is the 7.5 total checked below.
        Dim receipt = NewId("INSERT INTO Qaimeler (idqaimetip, idkassa, saat, yekunmebleg) VALUES (5, @p0, @p1, 7.5)", till, day.AddHours(12))
        JobsDatabase.Scalar("INSERT INTO malhereket (idqaime, idmal, idqaimetipi, tarix1, miqdar, cixan, qiymet, endrimsonracixanqiymet) VALUES (@p0, @p1, 5, @p2, 3, 3, 2.5, 2.5)", receipt, product, day.AddHours(12))
        WindowsPath("Raportlar\Satisrapor")
        WindowsPath("Images\folder_48px.png")

        FormDriver.Said.Clear()
        ' Clicking the menu item only raises the licence message checked below. The catalogue is
        ' then opened directly, as the menu would after its check.
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem12.PerformClick(), DialogResult.OK)
        Dim printed As List(Of String) = Nothing
        FormDriver.WhileShown(Of satisraporlar)(
            Sub() DorbeNia.My.MyProject.Forms.satisraporlar.ShowDialog(),
            Sub(f)
                f.DateEdit1.EditValue = day
                ' The end date is the next day, so the chosen range covers the whole of the test's
                ' day.
                f.DateEdit2.EditValue = day.AddDays(1)
                ' The wanted element sits one level down in the accordion. Every group's children
                ' are searched for the text "Satılan toplamlı".
                Dim item = CType(Field(f, "AccordionControl1"), DevExpress.XtraBars.Navigation.AccordionControl).Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().
                    SelectMany(Function(g) g.Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)()).First(Function(e) e.Text = "Satılan toplamlı")
                ' RaiseClick is non-public and is invoked by reflection. The element's handler
                ' then builds the preview that is read next.
                item.GetType().GetMethod("RaiseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, Nothing)
                printed = DocumentText(f.PreviewControl1.Report)
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Lisenziya Qeydləri Tapılmadı"))
        Assert.Contains("Katalog " & tag, printed)
        Assert.Contains("7.5", printed)
    End Sub

    ''' <summary>Cəld Menü → Məhsul qalıq → Ambarda qalıq məhsullar (usp_MehsulQaliq_Listele): a product's purchases and sales
    ''' in the chosen days give its balance and values; movements outside them don't count; a reversed range is refused.</summary>
    <Fact>
    Public Sub Stock_balance_list_counts_the_chosen_days_movements()
        Dim day = OwnDay()
        Dim tag = NewTag()
        Dim product = NewId("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 2, 3)", "Qaliq " & tag)
        ' Each array holds idqaimetipi, giren, cixan and a day offset. miqdar is written as giren
        ' + cixan. On the day there are 10 in and 4 out, giving a balance of 6, a purchase cost of
        ' 10 × 2 = 20 and sales revenue of 4 × 3 = 12. The 7 bought 5 days earlier is outside the
        ' range and must not change these figures.
        For Each movement In {({1, 10D, 0D, 0}), ({5, 0D, 4D, 0}), ({1, 7D, 0D, -5})}
            JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, miqdar, giren, cixan, girenqiymet, endrimsonracixanqiymet, tarix1) VALUES (@p0, @p1, @p2, @p3, @p4, 2, 3, @p5)",
                                product, movement(0), CDec(movement(1)) + CDec(movement(2)), movement(1), movement(2), day.AddDays(CInt(movement(3))).AddHours(10))
        Next

        FormDriver.Said.Clear()
        Dim balances As DataTable = Nothing
        ' The stock-balance list is the first link of the submenu that FindItem locates under
        ' BarSubItem2.
        FormDriver.WhileShown(Of ambarqaliq)(
            Sub() CType(FindItem(DorbeNia.My.MyProject.Forms.Esasform.BarSubItem2, "BarSubItem1").Item, DevExpress.XtraBars.BarSubItem).ItemLinks(0).PerformClick(),
            Sub(f)
                f.DateEdit1.EditValue = day
                ' An end date before the start date must be refused with "Başlanğıc tarixi Son
                ' tarixdən böyük ola bilməz" before the real range is loaded.
                f.DateEdit2.EditValue = day.AddDays(-1)
                f.SimpleButton1.PerformClick()
                f.DateEdit2.EditValue = day
                f.SimpleButton1.PerformClick()
                ' The result is read from the dataset table named after the procedure, rather than
                ' from the grid.
                balances = DirectCast(CObj(f.Setambarqaliq).Tables("usp_MehsulQaliq_Listele"), DataTable).Copy()
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Başlanğıc tarixi Son tarixdən böyük ola bilməz"))
        Dim row = balances.Select("id = " & product).Single()
        Assert.Equal({6D, 4D, 20D, 12D}, {CDec(row("qaliq")), CDec(row("Satis olunub")), CDec(row("AlisMaliyeti")), CDec(row("SatisGeliri"))})
    End Sub

    ''' <summary>The section's "Göstər" button, in the filter panel that holds the given date editor.</summary>
    Private Shared Function ShowButtonBeside(editor As Control) As Control
        ' The search moves up from the editor's parent through each ancestor, so the nearest
        ' container holding a "Göstər" button wins. Reaching the top without finding one throws.
        Dim panel = editor.Parent
        While panel IsNot Nothing
            Dim found = Descendants(panel).FirstOrDefault(Function(b) TypeOf b Is DevExpress.XtraEditors.SimpleButton AndAlso b.Text = "Göstər")
            If found IsNot Nothing Then Return found
            panel = panel.Parent
        End While
        Throw New InvalidOperationException("no Göstər button")
    End Function

    Private Shared Function NewTag() As String
        ' Eight hex digits from a new GUID make names and barcodes that other runs are unlikely to
        ' repeat.
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Inserts the test's row and returns its id.</summary>
    Private Shared Function NewId(insert As String, ParamArray values() As Object) As Integer
        ' SCOPE_IDENTITY is selected in the same batch, so it returns the identity made by this
        ' insert in this scope.
        Return CInt(JobsDatabase.Scalar(insert & "; SELECT CAST(SCOPE_IDENTITY() AS int)", values))
    End Function

    ''' <summary>A past day no other test writes on, so a report of that day holds only this test's rows.</summary>
    Private Shared Function OwnDay() As Date
        ' The hash is masked to a non-negative value, then reduced mod 36500, giving a day within
        ' about 100 years of 1 January 1900. For example, a hash of 73001 gives 73001 mod 36500 =
        ' 1, which is 2 January 1900.
        Return New Date(1900, 1, 1).AddDays((Guid.NewGuid().GetHashCode() And Integer.MaxValue) Mod 36500)
    End Function

    Private Shared Sub ClickField(owner As Object, name As String)
        ' The field is reached late-bound, so any control with a PerformClick method works here.
        CObj(Field(owner, name)).PerformClick()
    End Sub

    ''' <summary>The user's dates in the report header and "Hesabla"; waits for the load to finish.</summary>
    Private Shared Sub LoadRange(form As ModernReportGridForm, first As Date, last As Date)
        ' Waits for the form's first load and any running load to finish, so the new dates are not
        ' overwritten by that load.
        Pump(Function() CBool(Field(form, "loadedOnce")) AndAlso Not CBool(Field(form, "isLoading")))
        CObj(Field(form, "dateStart")).EditValue = first.Date
        CObj(Field(form, "dateEnd")).EditValue = last.Date
        ' Both times are cleared, so the range is bounded only by the dates.
        CObj(Field(form, "timeStart")).EditValue = Nothing
        CObj(Field(form, "timeEnd")).EditValue = Nothing
        ClickField(form, "applyButton")
        ' Pump stops after 30 seconds even if the load has not finished. The reads that follow
        ' then see whatever the grid holds at that point.
        Pump(Function() Not CBool(Field(form, "isLoading")))
    End Sub

    ''' <summary>Runs what opens a report preview window and returns the texts of the document it shows.</summary>
    Private Shared Function Previewed(open As Action) As List(Of String)
        Dim texts As List(Of String) = Nothing
        ' A WinForms Timer ticks on the UI thread, so it still fires inside the modal loop that
        ' open starts.
        Dim watcher As New Timer() With {.Interval = 100}
        AddHandler watcher.Tick,
            Sub()
                For Each shown In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim preview = Descendants(shown).OfType(Of FastReport.Preview.PreviewControl)().FirstOrDefault(Function(p) p.Report IsNot Nothing)
                    ' Only a modal form whose preview already holds a report is taken. Other open
                    ' forms are skipped on each tick.
                    If preview Is Nothing OrElse Not shown.Modal Then Continue For
                    ' The timer is stopped before reading, so a later tick cannot handle the same
                    ' window again.
                    watcher.Stop()
                    Try
                        texts = DocumentText(preview.Report)
                    Finally
                        ' Closing the window in Finally ends its modal loop even if reading fails,
                        ' so open can return.
                        shown.Close()
                    End Try
                    Return
                Next
            End Sub
        watcher.Start()
        Try
            FormDriver.Answering(open, DialogResult.OK)
        Finally
            watcher.Dispose()
        End Try
        ' If no preview was caught, the failure message lists what the program said, to show why.
        Assert.True(texts IsNot Nothing, "no preview opened: " & String.Join(" | ", FormDriver.Said))
        Return texts
    End Function

    ''' <summary>Runs what the user does; the program's own dialogs of that type it raises get the answer. Returns their texts.</summary>
    Private Shared Function AnsweringDialog(typeName As String, action As Action, answer As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' Every modal dialog of that type open at a tick is answered. Each one's control
                ' texts are joined into one entry in the returned list.
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(d) d.Modal AndAlso d.GetType().Name = typeName).ToList()
                    texts.Add(String.Join(" ", Descendants(dialog).Select(Function(c) c.Text)))
                    dialog.DialogResult = answer
                    dialog.Close()
                Next
            End Sub
        closer.Start()
        Try
            ' The timer is disposed in Finally, so it stops answering dialogs once the action
            ' ends, even if it throws.
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Lets the form's awaited work finish (messages pumped) until the condition holds.</summary>
    Private Shared Sub Pump(condition As Func(Of Boolean))
        ' The loop ends after 30 seconds without failing. A condition that never holds shows up in
        ' the assertion that follows.
        Dim until = Date.Now.AddSeconds(30)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Sub ClickLink(link As LinkLabel)
        ' OnLinkClicked is protected, so it is invoked by reflection with the first link. The
        ' label must have at least one link.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so it is invoked by reflection. This raises the control's Click
        ' handlers without a real mouse event.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The prepared document's texts, as the preview's Excel export writes them.</summary>
    Private Shared Function DocumentText(report As FastReport.Report) As List(Of String)
        Assert.NotNull(report)
        ' A unique temporary .xlsx path is used for each export, so concurrent calls cannot
        ' overwrite each other's file.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        Using export As New FastReport.Export.OoXML.Excel2007Export()
            report.Export(export, file)
        End Using
        Try
            Using package As New OfficeOpenXml.ExcelPackage(New FileInfo(file))
                ' Every non-empty cell of every worksheet is returned as text, read with the
                ' invariant culture so decimals use a dot. For example, 7.5 is returned as "7.5".
                Return package.Workbook.Worksheets.SelectMany(Function(s) s.Cells.Where(Function(c) c.Value IsNot Nothing).Select(Function(c) Convert.ToString(c.Value, Globalization.CultureInfo.InvariantCulture))).ToList()
            End Using
        Finally
            ' The temporary file is deleted once it has been read, whether or not the read
            ' succeeded.
            IO.File.Delete(file)
        End Try
    End Function
End Class
