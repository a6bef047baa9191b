Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Stock counts, customer cards and bonus cards through the forms their tabs open (the tabs sit behind the licence lock:
''' each test opens the tab's control, or the form its menu opens), on the stand-in.
''' </summary>
Public Class BonusCardsCustomerCardsAndStockCountTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>The main form the dialogs reach is let go, so the start tests' login makes its own.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>Bonus Kart → "Yeni": two cards are saved, a saved card's number is refused, one is edited; "Kart Hərəkətləri" shows its movements.</summary>
    <Fact>
    Public Sub Bonus_cards_are_added_a_saved_number_is_refused_edited_and_movements_show()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cards = {"jobs-bonus-" & tag & "-1", "jobs-bonus-" & tag & "-2"}
        Dim list As bonsuXtraUserControl = Nothing ' kartgirisforum checks and reloads the main form's own list
        FormDriver.Answering(Sub() list = DorbeNia.My.MyProject.Forms.Esasform.BonsuXtraUserControl1, DialogResult.OK)
        list.kartsiyahiyukle()
        FormDriver.Said.Clear()
        ' Two cards in one opening; in the next, the first card's number again.
        For Each batch In {cards, New String() {cards(0)}}
            Dim scanned = batch
            FormDriver.WhileShown(Of kartgirisforum)(
                Sub() CType(FormDriver.Member(list, "YeniCariToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
                Sub(f)
                    f.SpinEdit1.EditValue = 3D
                    For Each card In scanned
                        f.TextEdit1.Text = card
                        f.yukle()
                    Next
                    f.SimpleButton1.PerformClick()
                End Sub, DialogResult.OK)
        Next

        Dim saved = JobsDatabase.Rows("SELECT id, kartno, faiz FROM Kartlar WHERE kartno LIKE @p0 ORDER BY kartno", "jobs-bonus-" & tag & "%")
        Assert.Equal(cards, saved.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("kartno"))).ToArray())
        Assert.All(saved.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(3D, CDec(r("faiz"))))
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Bu kart sistemdə mövcuddur"))

        ' "Düzəliş" (bonsuduzelis): the second card's percentage becomes 5.
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", CInt(saved.Rows(1)("id")))
        FormDriver.WhileShown(Of bonsuduzelis)(
            Sub() CType(FormDriver.Member(list, "DüzəlişToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                FormDriver.Enter(f.FaizSpinEdit, 5D)
                f.SimpleButton1.PerformClick()
            End Sub, DialogResult.OK)
        Assert.Equal(5D, CDec(JobsDatabase.Scalar("SELECT faiz FROM Kartlar WHERE id = @p0", saved.Rows(1)("id"))))

        ' A sale paid with the first card earned 2 and spent 1 bonus.
        Dim card1 = CInt(saved.Rows(0)("id"))
        Dim sale = CInt(JobsDatabase.Scalar("INSERT INTO Qaimeler (yekunmebleg) VALUES (40); SELECT CAST(SCOPE_IDENTITY() AS int)"))
        Dim kind = CInt(JobsDatabase.Scalar("INSERT INTO Kartbonustipler (bonustip) VALUES (N'jobs'); SELECT CAST(SCOPE_IDENTITY() AS int)"))
        JobsDatabase.Scalar("INSERT INTO Katbonushereket (idkart, idhereket, idbonustip, tarix, alisverismebleg, girenbonus, cixanbonus) VALUES (@p0, @p1, @p2, @p3, 40, 2, 0), (@p0, @p1, @p2, @p3, 40, 0, 1)", card1, sale, kind, Date.Today)
        list.kartsiyahiyukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", card1)
        Dim shown As DataTable = Nothing, caption As String = Nothing
        FormDriver.WhileShown(Of Karthereketleri)(
            Sub() CType(FormDriver.Member(list, "KartHərəkətləriToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                shown = DirectCast(CObj(f.Setbonuskart.Katbonushereket), DataTable).Copy()
                caption = f.LabelControl1.Text
            End Sub, DialogResult.OK)

        Assert.Equal(cards(0), caption)
        Assert.Equal({2D, 0D}, shown.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("girenbonus"))).OrderByDescending(Function(v) v).ToArray())
        Dim row = DirectCast(CObj(list.Setbonuskart.Kartlarsiyahi), DataTable).Select("id = " & card1)(0)
        Assert.Equal(1D, CDec(row("qaliq")))
    End Sub

    ''' <summary>Carilər → "Dəyişdir" (card) → opening debt: zero is refused, 100 is saved as type 1013; "Hərəkətlərinə Bax" shows it.</summary>
    <Fact>
    Public Sub Customer_opening_debt_is_saved_refuses_zero_and_shows_in_the_statement()
        Dim name = "jobs-cari-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
        FormDriver.Said.Clear()
        Dim list As caricontrol = Nothing ' the debt dialog reloads the main form's own list
        FormDriver.Answering(Sub() list = DorbeNia.My.MyProject.Forms.Esasform.Caricontrol1, DialogResult.OK)
        OnCustomerCard(id,
            Sub(card) FormDriver.WhileShown(Of ilkinqaliqborclu)(
                Sub() card.BarButtonItem1.PerformClick(),
                Sub(f)
                    FormDriver.Enter(f.SpinEdit1, 0D)
                    f.SimpleButton1.PerformClick()
                    FormDriver.Enter(f.SpinEdit1, 100D)
                    f.SimpleButton1.PerformClick()
                End Sub, DialogResult.OK))

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Məbləğ sıfır ola bilməz"))
        Dim saved = JobsDatabase.Rows("SELECT idherekettip, gorunenmebleg FROM hereketler WHERE idcari = @p0", id)
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(1013, CInt(saved.Rows(0)("idherekettip")))
        Assert.Equal(100D, CDec(saved.Rows(0)("gorunenmebleg")))

        list.yukle()
        list.GridView1.FocusedRowHandle = list.GridView1.LocateByValue("id", id)
        Dim statement As DataTable = Nothing
        FormDriver.WhileShown(Of carihereketler)(
            Sub() CType(FormDriver.Member(list, "HərəkətlərinəBaxToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                f.SimpleButton1.PerformClick()
                statement = DirectCast(CObj(f.Setcarihereket.Carihereketqaliq), DataTable).Copy()
            End Sub, DialogResult.OK)
        Assert.Equal({1013}, statement.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idherekettip"))).ToArray())
    End Sub

    ''' <summary>Carilər → "Dəyişdir" (card): the renamed customer is saved.</summary>
    <Fact>
    Public Sub Customer_edited_on_its_card_is_saved()
        Dim name = "Jobs-cari-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
        FormDriver.Said.Clear()
        OnCustomerCard(id,
            Sub(card)
                FormDriver.Enter(card.CariadTextEdit, name & "-a")
                card.SimpleButton5.PerformClick()
            End Sub)

        Assert.Empty(FormDriver.Said)
        Assert.Equal(name & "-a", CStr(JobsDatabase.Scalar("SELECT cariad FROM cariler WHERE id = @p0", id)))
    End Sub

    ''' <summary>Carilər → "Dəyişdir" (card) on a customer that another user renamed meanwhile: the database refuses the save, and the card says so.</summary>
    <Fact>
    Public Sub Customer_save_the_database_refuses_is_reported()
        Dim name = "jobs-cari-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", name))
        FormDriver.Said.Clear()
        OnCustomerCard(id,
            Sub(card)
                JobsDatabase.Scalar("UPDATE cariler SET cariad = @p0 WHERE id = @p1", name & "-b", id)
                FormDriver.Enter(card.CariadTextEdit, name & "-a")
                card.SimpleButton5.PerformClick()
            End Sub)

        Assert.NotEmpty(FormDriver.Said)
        Assert.Equal(name & "-b", CStr(JobsDatabase.Scalar("SELECT cariad FROM cariler WHERE id = @p0", id)))
    End Sub

    ''' <summary>Sayım → "Yeni", in the program's az-Latn-AZ culture: scans count one product twice and another once, an unknown barcode is refused;
    ''' "Saxla" keeps the lines, "Sayımı tamamla" sets the stock to the count (pMobilSayimTamamla).</summary>
    <Fact>
    Public Sub Stock_count_is_scanned_saved_refuses_an_unknown_barcode_and_completion_sets_the_stock()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim codes = {"jobs-sayim-" & tag & "-1", "jobs-sayim-" & tag & "-2"}
        For Each code In codes
            JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, aqiymet, sqiymet) VALUES (@p0, @p0, 2, 3)", code)
        Next
        Dim asked = DorbeNia.My.MySettings.Default.sayimMiqdarMayaSor
        DorbeNia.My.MySettings.Default.sayimMiqdarMayaSor = False ' each scan counts one more
        FormDriver.Said.Clear()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ") ' as the program's start sets it
        Dim list As sayimUserControl1 = Nothing
        FormDriver.Answering(Sub() list = New sayimUserControl1(), DialogResult.OK)
        FormDriver.WhileShown(Of sayimfakturam)(
            Sub() CType(FormDriver.Member(list, "YeniSayımFakturaToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                For Each code In {codes(0), codes(0), codes(1), "jobs-sayim-" & tag & "-none"}
                    f.TextEdit1.Text = code
                    f.axtaris()
                Next
                f.SimpleButton1.PerformClick()
                Dim complete = CType(GetType(sayimfakturam).GetField("_completeButton", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), Control)
                complete.GetType().GetMethod("PerformClick", Type.EmptyTypes).Invoke(complete, Nothing)
            End Sub, DialogResult.Yes)
        DorbeNia.My.MySettings.Default.sayimMiqdarMayaSor = asked
        Threading.Thread.CurrentThread.CurrentCulture = culture

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("barkodlu məhsul tapılmadı"))
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Sayım saxlanıldı."))
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Sayım tamamlandı"))
        Assert.Equal({2D, 1D}, codes.Select(Function(c) CDec(JobsDatabase.Scalar("SELECT qalan FROM mehsul WHERE barkod = @p0", c))).ToArray())
    End Sub

    ''' <summary>"Dəyişdir" sits behind the licence check: the customer's card is opened as deyis does after it, and work runs on it.</summary>
    Private Shared Sub OnCustomerCard(id As Integer, work As Action(Of yenicari))
        FormDriver.WhileShown(Of yenicari)(
            Sub()
                Dim opened = DorbeNia.My.MyProject.Forms.yenicari
                opened.CarilerTableAdapter.Fill(opened.Setcariler.cariler)
                opened.CarilerBindingSource.Position = opened.CarilerBindingSource.Find("id", id)
                opened.ShowDialog()
                opened.Dispose()
            End Sub, work, DialogResult.OK)
    End Sub
End Class
