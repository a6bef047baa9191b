' Drives the product, customer and cash forms through their menus and buttons, then checks both
' the message texts gathered in FormDriver.Said and the rows written to the database. Each test
' seeds its own rows through JobsDatabase.Scalar with names carrying a random six-character tag,
' so rows left by earlier runs never match its queries. The usual order is: insert rows, clear
' Said, open a form inside FormDriver.Answering or FormDriver.WhileShown with the DialogResult
' each call names, act on the controls, then query the tables. Nested WhileShown calls reach a
' dialog opened from another dialog.
Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Products, customers and cash (stock corrections and movements, customer analysis and statement print,
''' payments, expenses, registers) and the rules they rest on, through the forms their tabs' menus
''' open (the tabs sit behind the licence lock: each test opens the tab's control), on the stand-in.
''' </summary>
Public Class StockPaymentsAndRegistersTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    ''' <summary>
    ''' The fixture parameter is not stored, because the tests reach the database only through
    ''' JobsDatabase's shared members.
    ''' </summary>
    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>The main form the dialogs reach is let go, so the start tests' login makes its own.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' In VB, assigning Nothing to a My.Forms entry disposes its default instance, and the next
        ' access builds a fresh main form.
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    Private Shared Function Rows(table As Object) As IEnumerable(Of DataRow)
        ' DirectCast throws if the value is not a DataTable, so a form whose data member has
        ' changed type fails here rather than silently giving no rows.
        Return DirectCast(table, DataTable).Rows.Cast(Of DataRow)()
    End Function

    Private Shared Function NewCari(name As String) As Integer
        ' SCOPE_IDENTITY in the same batch returns the id of this insert, not one made by a
        ' trigger or by another session.
        Return CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
    End Function

    ''' <summary>Məhsullar → "Miqdar Düzəliş" on a product bought 10: no quantity is refused; 2 out, then 5 in, are saved as types 14 and 13 with the stock before each; "Hərəkətlərinə baxmaq" shows the movements with the running balance 10, 8, 13.</summary>
    <Fact>
    Public Sub Quantity_correction_shows_in_movements_with_running_balance()
        ' Six hex characters of a new GUID make the product name unique to this run.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The tagged text serves as both the name and the barcode, with aqiymet 2 and sqiymet 3.
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, aqiymet, sqiymet, aktiv) VALUES (@p0, @p0, 1, 2, 3, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-miqdar-" & tag))
        ' A row of type 1 brings in 10, dated yesterday, into the lowest-id warehouse, so it comes
        ' before today's corrections in the movement history.
        JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, idambar, giren, cixan, tarix1, saat) VALUES (@p0, 1, (SELECT MIN(id) FROM ambarlar), 10, 0, @p1, @p1)", id, Date.Today.AddDays(-1))
        ' Cleared so the "refused" assert can only match a message from this test.
        FormDriver.Said.Clear()
        Dim list As stoklarcontrol = Nothing
        FormDriver.Answering(Sub()
                                 ' The menu follows the logged-in user's permission row (Admin's).
                                 DorbeNia.My.MyProject.Forms.Esasform.idselahiyet = CStr(JobsDatabase.Scalar("SELECT id FROM istifadeciler WHERE istifadeci = N'Admin'"))
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        ' The menu commands act on the focused grid row, so the product is focused by its id
        ' first.
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        FormDriver.WhileShown(Of miqdarduzeltme)(
            Sub() CType(FormDriver.Member(list, "MiqdarDüzəlişToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' With no quantity entered, the first click must be refused with "Miqdar qeyd
                ' olunmayıb".
                f.SimpleButton1.PerformClick()
                ' A shortage of 2 is expected to be saved as type 14 with cixan 2 and sayimqaliq
                ' 10, the stock before it.
                f.eksikSpinEdit3.EditValue = 2D
                f.SimpleButton1.PerformClick()
                ' A surplus of 5 is expected as type 13 with giren 5 and sayimqaliq 8, that is 10
                ' − 2.
                f.artiqSpinEdit1.EditValue = 5D
                f.SimpleButton1.PerformClick()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Miqdar qeyd olunmayıb"))
        ' The type 1 purchase is left out, and ordering by id keeps the two corrections in the
        ' order they were saved.
        Dim saved = JobsDatabase.Rows("SELECT idqaimetipi, giren, cixan, sayimqaliq FROM malhereket WHERE idmal = @p0 AND idqaimetipi <> 1 ORDER BY id", id)
        ' Decimal columns keep their scale of three, so CStr gives "2.000" and not "2".
        Assert.Equal({"14:0.000:2.000:10.000", "13:5.000:0.000:8.000"}, Rows(saved).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) CStr(v)))).ToArray())

        Dim movements As DataTable = Nothing
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        FormDriver.WhileShown(Of malhereketler)(
            Sub() CType(FormDriver.Member(list, "HərəkətlərnəBaxmaqToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f) movements = DirectCast(CObj(f.Setmalrapor.Malhereketliqaliq), DataTable).Copy(), DialogResult.OK)
        Assert.Equal({1, 14, 13}, Rows(movements).Select(Function(r) CInt(r("idqaimetipi"))).ToArray())
        ' Running balance: 10 after the purchase, 10 − 2 = 8, then 8 + 5 = 13.
        Assert.Equal({10D, 8D, 13D}, Rows(movements).Select(Function(r) CDec(r("bakiye"))).ToArray())
    End Sub

    ''' <summary>Cəld Menü → "Anbarda qalan məhsullar": a product bought 10 two days ago and sold 4 today has 6 on hand, 10 as of yesterday; a future day is refused.</summary>
    <Fact>
    Public Sub Stock_on_hand_today_and_as_of_a_past_day_refuses_a_future_day()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, aqiymet, sqiymet, aktiv) VALUES (@p0, @p0, 1, 2, 3, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-qaliq-" & tag))
        ' 10 come in two days ago and 4 go out today, giving 6 on hand today and 10 as of
        ' yesterday.
        JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, miqdar, giren, cixan, tarix1) VALUES (@p0, 1, 10, 10, 0, @p1), (@p0, 5, 4, 0, 4, @p2)", id, Date.Today.AddDays(-2), Date.Today)
        FormDriver.Said.Clear()
        Dim onHand As New List(Of Decimal)
        FormDriver.WhileShown(Of Ambarmehsullar)(
            Sub()
                ' The form is disposed by Using once the dialog closes.
                Using f As New Ambarmehsullar()
                    f.ShowDialog()
                End Using
            End Sub,
            Sub(f)
                ' −1 marks a product missing from Anbarqaliq2, so a missing row cannot pass for a
                ' real balance of zero.
                Dim balance = Function() As Decimal
                                  Dim rows = DirectCast(CObj(f.Setsatis_raporlar.Anbarqaliq2), DataTable).Select("id = " & id)
                                  Return If(rows.Length = 0, -1D, CDec(rows(0)("qaliq")))
                              End Function
                ' Waits up to 20 seconds, pumping messages, for the form's caption to show the
                ' requested day. On timeout it still returns the balance, and the assert below
                ' then fails.
                Dim loaded = Function(expected As String) As Decimal
                                 Dim until = Date.Now.AddSeconds(20)
                                 Do While f.Text.Contains(expected) = False AndAlso Date.Now < until
                                     Application.DoEvents()
                                     Threading.Thread.Sleep(20)
                                 Loop
                                 Return balance()
                             End Function
                ' Today: 10 − 4 = 6.
                onHand.Add(loaded(Date.Today.ToString("dd.MM.yyyy")))
                f.QaliqTarixiDateEdit.EditValue = Date.Today.AddDays(-1)
                f.TarixiGosterButton.PerformClick()
                ' As of yesterday, today's sale of 4 is excluded, which leaves the 10 bought two
                ' days ago.
                onHand.Add(loaded(Date.Today.AddDays(-1).ToString("dd.MM.yyyy")))
                ' MaxValue is raised so the date editor accepts tomorrow, leaving the refusal to
                ' the button's own check.
                f.QaliqTarixiDateEdit.Properties.MaxValue = Date.Today.AddDays(2)
                f.QaliqTarixiDateEdit.EditValue = Date.Today.AddDays(1)
                f.TarixiGosterButton.PerformClick()
                ' Lets the refusal message be raised before the dialog is closed.
                Application.DoEvents()
            End Sub, DialogResult.OK)
        Assert.Equal({6D, 10D}, onHand.ToArray())
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Gələcək tarix üçün qalıq göstərilə bilməz"))
    End Sub

    ''' <summary>Məhsullar → "Qiymət Gör": a scanned barcode shows the product with the sale price its last purchase set and its stock (10 bought, 4 sold); an unknown one is marked "Barkod tapılmadı".</summary>
    <Fact>
    Public Sub Price_check_shows_a_scanned_product_and_marks_an_unknown_barcode()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The card prices are both 1, so a shown price of 3.50 can only come from the purchase
        ' row's satisqiymeti.
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, aqiymet, sqiymet, aktiv) VALUES (@p0, @p0, 1, 1, 1, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-qiymet-" & tag))
        ' Purchase of 10 at girenqiymet 2 with satisqiymeti 3.5, and a sale of 4, both dated
        ' today.
        JobsDatabase.Scalar("INSERT INTO malhereket (idmal, idqaimetipi, miqdar, giren, cixan, girenqiymet, satisqiymeti, tarix1) VALUES (@p0, 1, 10, 10, 0, 2, 3.5, @p1), (@p0, 5, 4, 0, 4, 0, 0, @p1)", id, Date.Today)
        Dim list As stoklarcontrol = Nothing
        FormDriver.Answering(Sub() list = New stoklarcontrol(), DialogResult.OK)
        Dim shown As String() = Nothing, unknown As String = Nothing
        FormDriver.WhileShown(Of qiymetgore)(
            Sub() CType(FormDriver.Member(list, "QiymətGörToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                f.CheckEdit1.Checked = False
                f.TextEdit1.Text = "jobs-qiymet-" & tag
                ' axtar is called directly after the text is set, as a scan would trigger it.
                f.axtar()
                ' Values are normalised before comparing: the price 3.5 becomes "3.50" and the
                ' stock 10 − 4 becomes "6".
                shown = {f.mehsuladTextEdit.Text, CDec(f.satisqiymetTextEdit.Text).ToString("0.00"), CDec(f.qaliqmiqdarTextEdit.Text).ToString("0")}
                ' The "-none" suffix gives a barcode no product carries.
                f.TextEdit1.Text = "jobs-qiymet-" & tag & "-none"
                f.axtar()
                unknown = f.LabelControl1.Text
            End Sub, DialogResult.OK)
        Assert.Equal({"jobs-qiymet-" & tag, "3.50", "6"}, shown)
        ' The label shows the barcode, two spaces, then the not-found text.
        Assert.Equal("jobs-qiymet-" & tag & "-none  Barkod tapılmadı", unknown)
    End Sub

    ''' <summary>The product card's group list → "Dəyişdir": an empty name is refused, a new one is saved.</summary>
    <Fact>
    Public Sub Product_group_is_renamed_and_an_empty_name_refused()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A fresh group, so the rename is checked on a row only this test knows.
        Dim group = CInt(JobsDatabase.Scalar("INSERT INTO mehsulqrub (qrubad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-qrub-" & tag))
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of stokqrub)(
            Sub()
                ' The My.Forms default instance is shown modally, then disposed so the next test's
                ' access builds a new instance.
                DorbeNia.My.MyProject.Forms.stokqrub.ShowDialog()
                DorbeNia.My.MyProject.Forms.stokqrub.Dispose()
            End Sub,
            Sub(groups)
                groups.GridView1.FocusedRowHandle = groups.GridView1.LocateByValue("id", group)
                ' Button4 of the group list opens the rename dialog for the focused group.
                FormDriver.WhileShown(Of stokqrubdeyis)(
                    Sub() groups.Button4.PerformClick(),
                    Sub(f)
                        ' An empty name must be refused with "Ad qeyd olunmuyub" before the valid
                        ' name is saved.
                        f.TextEdit1.Text = ""
                        f.SimpleButton1.PerformClick()
                        f.TextEdit1.Text = "jobs-qrub-" & tag & "-yeni"
                        f.SimpleButton1.PerformClick()
                    End Sub, DialogResult.OK)
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Ad qeyd olunmuyub"))
        ' On failure the collected messages are shown, to tell a refused save from one that never
        ' ran.
        Assert.True("jobs-qrub-" & tag & "-yeni" = CStr(JobsDatabase.Scalar("SELECT qrubad FROM mehsulqrub WHERE id = @p0", group)), String.Join(" | ", FormDriver.Said))
    End Sub

    ''' <summary>The product card's group and category lists: one deleted, then another added in the same list, is saved.</summary>
    <Fact>
    Public Sub Group_and_category_added_after_a_delete_in_the_same_list_are_saved()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of stokqrub)(
            Sub()
                DorbeNia.My.MyProject.Forms.stokqrub.ShowDialog()
                DorbeNia.My.MyProject.Forms.stokqrub.Dispose()
            End Sub,
            Sub(groups)
                ' Adds "-a", deletes it through Button2 (Yes answers the confirmation), then adds
                ' "-b" in the same open list.
                groups.TextEdit1.Text = "jobs-qrub-" & tag & "-a"
                groups.Button1.PerformClick()
                groups.GridView1.FocusedRowHandle = groups.GridView1.LocateByValue("qrubad", "jobs-qrub-" & tag & "-a")
                groups.Button2.PerformClick()
                groups.TextEdit1.Text = "jobs-qrub-" & tag & "-b"
                groups.Button1.PerformClick()
            End Sub, DialogResult.Yes)
        ' The same add, delete, add sequence on the category list.
        FormDriver.WhileShown(Of stokkateqorya1)(
            Sub()
                DorbeNia.My.MyProject.Forms.stokkateqorya1.ShowDialog()
                DorbeNia.My.MyProject.Forms.stokkateqorya1.Dispose()
            End Sub,
            Sub(categories)
                categories.TextEdit1.Text = "jobs-kat-" & tag & "-a"
                categories.Button1.PerformClick()
                categories.GridView1.FocusedRowHandle = categories.GridView1.LocateByValue("kateqoriyad", "jobs-kat-" & tag & "-a")
                categories.Button2.PerformClick()
                categories.TextEdit1.Text = "jobs-kat-" & tag & "-b"
                categories.Button1.PerformClick()
            End Sub, DialogResult.Yes)
        Dim said = String.Join(" | ", FormDriver.Said)
        ' The deleted name must be gone and the later one present exactly once, so a duplicate
        ' insert also fails.
        Assert.True(0 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulqrub WHERE qrubad = @p0", "jobs-qrub-" & tag & "-a")), said)
        Assert.True(1 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulqrub WHERE qrubad = @p0", "jobs-qrub-" & tag & "-b")), said)
        ' mehsulkateqroiya is spelled as the table is named in the database.
        Assert.True(0 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulkateqroiya WHERE kateqoriyad = @p0", "jobs-kat-" & tag & "-a")), said)
        Assert.True(1 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulkateqroiya WHERE kateqoriyad = @p0", "jobs-kat-" & tag & "-b")), said)
    End Sub

    ''' <summary>Məhsullar → Silmək ▸ "Passiv Et" (on Yes) turns a product off under the user's audit session; "Qiymət Tarixcə" shows that change by Admin, and is refused while Ayar keeps the log off.</summary>
    <Fact>
    Public Sub Passivating_a_product_shows_in_its_audit_log_which_Ayar_can_switch_off()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Starts as active (aktiv 1), so the passivation is the change the audit log must show.
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, aqiymet, sqiymet, aktiv) VALUES (@p0, @p0, 1, 2, 3, 1); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-audit-" & tag))
        FormDriver.Said.Clear()
        Dim list As stoklarcontrol = Nothing
        FormDriver.Answering(Sub()
                                 ' The audit row's AppIstifadeci is expected to equal this
                                 ' caption.
                                 DorbeNia.My.MyProject.Forms.Esasform.BarStaticItem3.Caption = "Admin" ' the user's name, as the login sets it
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        ' Yes answers the confirmation, so the product is turned off.
        FormDriver.Answering(Sub() list.PassivEtToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.False(CBool(JobsDatabase.Scalar("SELECT aktiv FROM mehsul WHERE id = @p0", id)))

        Dim log As DataTable = Nothing
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        FormDriver.WhileShown(Of StokAuditLogForm)(
            Sub() CType(FormDriver.Member(list, "QiymətTarixcəToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f) log = DirectCast(CType(GetType(StokAuditLogForm).GetField("_gridControl", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DevExpress.XtraGrid.GridControl).DataSource, DataTable), DialogResult.OK)
        ' Exactly one change to the aktiv field is expected. The failure message dumps every log
        ' row.
        Dim change = Rows(log).Where(Function(r) CStr(r("Sahe")) = "aktiv").ToArray()
        Assert.True(1 = change.Length, String.Join(" | ", Rows(log).Select(Function(r) String.Join(",", r.ItemArray))))
        Assert.Equal("Admin", CStr(change(0)("AppIstifadeci")))

        ' With mehsulauditlogaktiv 0 the history command must be refused. Finally turns the flag
        ' back to 1 even if the click throws, so later tests and runs still log.
        JobsDatabase.Scalar("UPDATE Ayar SET mehsulauditlogaktiv = 0")
        Try
            FormDriver.Answering(Sub() CType(FormDriver.Member(list, "QiymətTarixcəToolStripMenuItem"), ToolStripMenuItem).PerformClick(), DialogResult.OK)
        Finally
            JobsDatabase.Scalar("UPDATE Ayar SET mehsulauditlogaktiv = 1")
        End Try
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Siz bu funksiyanı istifadə etmirsiniz"))
    End Sub

    ''' <summary>
    ''' Carilər → "Ödəniş Almaq" (no amount refused) takes 30 from one account,
    ''' "Ödəniş Etmək" pays 50 to another; the second's statement prints its payment and balance
    ''' (carihereketler.frx through the report engine), and a double-click opens the payment, also
    ''' one with no invoice id; "Ümumi cariler hesabatı" refuses a missing date and shows the first
    ''' as creditor, the second as debtor.
    ''' </summary>
    <Fact>
    Public Sub Payments_show_in_the_printed_statement_and_the_overall_analysis()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Two fresh accounts: one receives a payment and the other is paid.
        Dim paying = NewCari("jobs-pay-" & tag & "-a"), paid = NewCari("jobs-pay-" & tag & "-b")
        FormDriver.Said.Clear()
        ' The main form's own list is used because the payment forms reload that instance. It is
        ' reached inside Answering because touching My.Forms.Esasform may create the main form.
        Dim list As caricontrol = Nothing ' the payment forms reload the main form's own list
        FormDriver.Answering(Sub() list = DorbeNia.My.MyProject.Forms.Esasform.Caricontrol1, DialogResult.OK)
        list.yukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", paying)
        FormDriver.WhileShown(Of medaxil)(
            Sub() CType(FormDriver.Member(list, "MədaxilToolStripMenuItem1"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' An amount of 0 must be refused with "Məbləğ 0 ola bilməz". Only the following 30
                ' is saved.
                FormDriver.Enter(f.MedaxilSpinEdit, 0D)
                f.Button3.PerformClick()
                FormDriver.Enter(f.MedaxilSpinEdit, 30D)
                f.Button3.PerformClick()
            End Sub, DialogResult.OK)
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", paid)
        FormDriver.WhileShown(Of mexaric1)(
            Sub() CType(FormDriver.Member(list, "ÖdənişEtməkToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                FormDriver.Enter(f.MexaricSpinEdit, 50D)
                f.Button3.PerformClick()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Məbləğ 0 ola bilməz"))
        ' Exactly one movement per account: type 1009 with medaxil 30 for the receiving account,
        ' and type 1010 with mexaric 50 for the paid one.
        Assert.Equal({"1009:30.000:0.000"}, Rows(JobsDatabase.Rows("SELECT idherekettip, medaxil, mexaric FROM hereketler WHERE idcari = @p0", paying)).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) CStr(v)))).ToArray())
        Assert.Equal({"1010:0.000:50.000"}, Rows(JobsDatabase.Rows("SELECT idherekettip, medaxil, mexaric FROM hereketler WHERE idcari = @p0", paid)).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) CStr(v)))).ToArray())

        ' Clearing idqaime covers the double-click on a payment that has no invoice id. The list
        ' is reloaded so the grid shows current data.
        JobsDatabase.Scalar("UPDATE hereketler SET idqaime = NULL WHERE idcari = @p0", paid) ' a payment written with no invoice id
        list.yukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", paid)
        Dim document As String = Nothing
        FormDriver.WhileShown(Of carihereketler)(
            Sub() CType(FormDriver.Member(list, "HərəkətlərinəBaxToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                f.SimpleButton1.PerformClick()
                ' ClosingPreview returns True only if a preview window actually appeared. The
                ' export then reads the prepared report.
                Assert.True(ClosingPreview(Sub() f.SimpleButton3.PerformClick()), "no preview: " & String.Join(" | ", FormDriver.Said))
                document = FormDriver.Exported(f.Report1)
                ' OnDoubleClick is protected on Control, so it is invoked by reflection to raise
                ' the grid's double-click. The payment opened must show the 50 paid.
                FormDriver.WhileShown(Of mexaric1)( ' a double-click on the payment opens it
                    Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.GridControl1, {EventArgs.Empty}),
                    Sub(m) Assert.Equal(50D, CDec(m.MexaricSpinEdit.EditValue)), DialogResult.OK)
            End Sub, DialogResult.OK)
        Assert.Contains("jobs-pay-" & tag & "-b", document)
        Assert.Contains("Cəmi məxaric: 50.00", document)
        ' A balance of 50 paid out marks the account as a debtor in the printed statement.
        Assert.Contains("Borcludur.", document)

        Dim analysis As DataTable = Nothing, debtors As Integer() = Nothing
        FormDriver.WhileShown(Of Analizumumicari)(
            Sub() CType(FormDriver.Member(list, "ÜmumiCarilerHesabatıToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' With the date cleared, the first run must be refused with "hər iki tarixi qeyd
                ' edin". SimpleButton2 then fills the table read below.
                f.DateEdit1.EditValue = Nothing
                f.SimpleButton1.PerformClick()
                f.SimpleButton2.PerformClick()
                analysis = DirectCast(CObj(f.Umumicarihesabat.cari_umumi_hesabat_pprocedur), DataTable).Copy()
                ' SimpleButton3 leaves only the debtor rows in the grid, whose ids are collected.
                f.SimpleButton3.PerformClick()
                debtors = Enumerable.Range(0, f.GridView1.RowCount).Select(Function(i) CInt(f.GridView1.GetRowCellValue(i, "id"))).ToArray()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("hər iki tarixi qeyd edin"))
        ' The account that received 30 stands at −30 (creditor), and the one paid 50 stands at 50
        ' (debtor).
        Assert.Equal(-30D, CDec(analysis.Select("id = " & paying)(0)("qaliq")))
        Assert.Equal(50D, CDec(analysis.Select("id = " & paid)(0)("qaliq")))
        Assert.Contains(paid, debtors)
        Assert.DoesNotContain(paying, debtors)
    End Sub

    ''' <summary>
    ''' Parametr → Kassalar → "Yeni Kassa" refuses a register without a name and adds one;
    ''' Kassa → "Sair Xərclərə Ödəniş" refuses an expense without a purpose and pays 12 from the
    ''' new register, numbered from Ayar.mexaricno. Opened again with "Detallara Baxmaq" after
    ''' another user changed it, the expense's edit is refused and the other user's amount stays.
    ''' </summary>
    <Fact>
    Public Sub Register_added_expense_paid_from_it_and_a_changed_expense_refused()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim purpose = CInt(JobsDatabase.Scalar("INSERT INTO teyyinatlar (teyinatad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-teyinat-" & tag))
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of kassasiyahi)(
            Sub()
                DorbeNia.My.MyProject.Forms.kassasiyahi.ShowDialog()
                DorbeNia.My.MyProject.Forms.kassasiyahi.Dispose()
            End Sub,
            Sub(registers) FormDriver.WhileShown(Of yenikassa)(
                Sub() registers.YeniKassaToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' The first click, with no name, must be refused. The second adds the tagged
                    ' register.
                    f.Button1.PerformClick()
                    FormDriver.Enter(f.KassaadTextEdit, "jobs-kassa-" & tag)
                    f.Button1.PerformClick()
                End Sub, DialogResult.OK), DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Kassa ad qeyd olunmuyub"))
        ' The register is found by its unique tagged name.
        Dim register = CInt(JobsDatabase.Scalar("SELECT id FROM kassalar WHERE kassaad = @p0", "jobs-kassa-" & tag))

        ' The expense's nomre is expected to be this value plus 1.
        Dim before = CDec(JobsDatabase.Scalar("SELECT mexaricno FROM Ayar"))
        Dim list = New qebzlercontrol()
        FormDriver.WhileShown(Of kassacixis)(
            Sub() CType(FormDriver.Member(list, "YeniAlışıQaytarmaToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' The expense is first saved without a purpose so it is refused with "təyyinatı
                ' qeyd olunmuyub". Then the purpose is set and the expense saved.
                FormDriver.Enter(f.IdkassaSpinEdit, register)
                FormDriver.Enter(f.mexaricSpinEdit, 12D)
                FormDriver.Enter(f.QeydlerTextEdit, "jobs-xerc-" & tag)
                f.Button3.PerformClick()
                FormDriver.Enter(f.IdteyinatSpinEdit, purpose)
                f.Button3.PerformClick()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("təyyinatı qeyd olunmuyub"))
        ' The note carries the tag, so it finds only this test's expense.
        Dim expense = JobsDatabase.Rows("SELECT id, idherekettip, idkassa, idteyinat, mexaric, nomre FROM hereketler WHERE qeydler = @p0", "jobs-xerc-" & tag)
        ' Skip(1) drops the id. The rest must be type 1012, the new register, the purpose, 12.000,
        ' and mexaricno + 1.
        Assert.Equal({"1012", CStr(register), CStr(purpose), "12.000", CStr(before + 1)}, expense.Rows(0).ItemArray.Skip(1).Select(Function(v) CStr(v)).ToArray())

        Dim id = CInt(expense.Rows(0)("id"))
        ' The date range from today to tomorrow makes today's expense appear in the reloaded list.
        list.DateEdit1.EditValue = Date.Today
        list.DateEdit2.EditValue = Date.Today.AddDays(1)
        list.yukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        ' Cleared so the "oncurrency" text can only come from this edit.
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of kassacixis)(
            Sub() CType(FormDriver.Member(list, "DetallaraBaxmaqToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                ' Another user's change, made while the dialog is open, sets the amount to 13.
                JobsDatabase.Scalar("UPDATE hereketler SET mexaric = 13, gorunenmebleg = 13 WHERE id = @p0", id)
                ' Saving 14 over the changed row must be refused, and the stored amount stays 13.
                FormDriver.Enter(f.mexaricSpinEdit, 14D)
                f.Button3.PerformClick()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("oncurrency"))
        Assert.Equal(13D, CDec(JobsDatabase.Scalar("SELECT mexaric FROM hereketler WHERE id = @p0", id)))
    End Sub

    ''' <summary>
    ''' Parametr → Kassalar → "Düzəliş Et" on a register that another user renamed meanwhile: the
    ''' database refuses the edit, and the dialog says so instead of passing it over in silence.
    ''' </summary>
    <Fact>
    Public Sub Register_edit_the_database_refuses_is_reported()
        Dim name = "jobs-kassa-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO kassalar (kassaad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of kassasiyahi)(
            Sub()
                DorbeNia.My.MyProject.Forms.kassasiyahi.ShowDialog()
                DorbeNia.My.MyProject.Forms.kassasiyahi.Dispose()
            End Sub,
            Sub(registers)
                registers.GridView1.FocusedRowHandle = registers.GridView1.LocateByValue("id", id)
                FormDriver.WhileShown(Of yenikassa)(
                    Sub() registers.DüzəlişEtToolStripMenuItem.PerformClick(),
                    Sub(f)
                        ' The rename by another user happens after the dialog loaded the register
                        ' and before this edit is saved.
                        JobsDatabase.Scalar("UPDATE kassalar SET kassaad = @p0 WHERE id = @p1", name & "-b", id)
                        FormDriver.Enter(f.KassaadTextEdit, name & "-a")
                        f.Button1.PerformClick()
                    End Sub, DialogResult.OK)
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("oncurrency"))
        ' The other user's name is kept, so the refused edit wrote nothing.
        Assert.Equal(name & "-b", CStr(JobsDatabase.Scalar("SELECT kassaad FROM kassalar WHERE id = @p0", id)))
    End Sub

    ''' <summary>Parametr → Satıcılar → "Yeni Satıcı": a seller without a name is refused, one is added; "Düzəliş Et" → "Sil" deletes it on Yes.</summary>
    <Fact>
    Public Sub Seller_is_added_refused_without_a_name_and_deleted()
        Dim name = "jobs-satici-" & Guid.NewGuid().ToString("N").Substring(0, 6), added = 0
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of saticilarform)(
            Sub()
                DorbeNia.My.MyProject.Forms.saticilarform.ShowDialog()
                DorbeNia.My.MyProject.Forms.saticilarform.Dispose()
            End Sub,
            Sub(sellers)
                FormDriver.WhileShown(Of yenisatici)(
                    Sub() sellers.YeniSatıcıToolStripMenuItem.PerformClick(),
                    Sub(f)
                        ' The first click, with no name, is refused. Then the tagged seller is
                        ' added.
                        f.SimpleButton1.PerformClick()
                        FormDriver.Enter(f.SaticiadsoyadTextEdit, name)
                        f.SimpleButton1.PerformClick()
                    End Sub, DialogResult.OK)
                ' Counted while the list is still open, before the delete removes the row again.
                added = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM Saticilar WHERE saticiadsoyad = @p0", name))
                sellers.GridView1.FocusedRowHandle = sellers.GridView1.LocateByValue("saticiadsoyad", name)
                FormDriver.WhileShown(Of yenisatici)(
                    Sub() sellers.DüzəlişEtToolStripMenuItem.PerformClick(),
                    Sub(f) f.SimpleButton5.PerformClick(), DialogResult.Yes)
            End Sub, DialogResult.Yes) ' both closers run meanwhile: both answer the delete with Yes
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Satıcının adı qeyd olunmuyub"))
        Assert.Equal(1, added)
        Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM Saticilar WHERE saticiadsoyad = @p0", name)))
    End Sub

    ''' <summary>Runs what shows a report; the report engine's preview window is closed once it shows.</summary>
    Private Shared Function ClosingPreview(action As Action) As Boolean
        Dim seen = False
        ' The timer ticks on this thread while the action's modal loop pumps messages, which lets
        ' it close the preview the action opened.
        Dim closer As New Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' Only direct child controls are checked, so a window counts as a preview when a
                ' PreviewControl sits directly on it.
                For Each preview In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.Controls.OfType(Of FastReport.Preview.PreviewControl)().Any()).ToList()
                    seen = True
                    preview.Close()
                Next
            End Sub
        closer.Start()
        Try
            FormDriver.Answering(action, DialogResult.OK)
        Finally
            ' The timer is stopped and disposed in Finally so it never outlives this call, even if
            ' the action throws.
            closer.Stop()
            closer.Dispose()
        End Try
        Return seen
    End Function
End Class
