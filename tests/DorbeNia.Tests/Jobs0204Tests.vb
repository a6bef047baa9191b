Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Jobs 007-02..04 (sales, purchases, products) through the forms their tabs' menus open (the tabs
''' sit behind the licence lock: each test opens the tab's control), on the stand-in.
''' </summary>
Public Class Jobs0204Tests
    Implements IClassFixture(Of JobsDatabase)

    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>007-04: Məhsullar → "Yeni Məhsul": a card without a name is refused; two cards are saved with barcode, group and category.</summary>
    <Fact>
    Public Sub Product_cards_save_barcode_group_and_category_and_refuse_a_missing_name()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim group = CInt(JobsDatabase.Scalar("INSERT INTO mehsulqrub (qrubad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-qrub-" & tag))
        Dim category = CInt(JobsDatabase.Scalar("INSERT INTO mehsulkateqroiya (kateqoriyad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-kat-" & tag))
        Dim barcodes = {"29" & DateTime.UtcNow.ToString("HHmmssfff") & "1", "29" & DateTime.UtcNow.ToString("HHmmssfff") & "2"}
        FormDriver.Said.Clear()
        Dim list As stoklarcontrol = Nothing
        FormDriver.Answering(Sub()
                                 list = New stoklarcontrol()
                                 list.EnsureDataLoaded()
                             End Sub, DialogResult.OK)
        For i = 0 To 1
            Dim n = i
            FormDriver.WhileShown(Of yenistok)(
                Sub() CType(FormDriver.Member(list, "ToolStripMenuItem1"), ToolStripMenuItem).PerformClick(),
                Sub(f)
                    If n = 0 Then f.SimpleButton5.PerformClick()
                    FormDriver.Enter(f.MehsulTextEdit, "jobs-mehsul-" & tag & "-" & n)
                    FormDriver.Enter(f.IdolcuSpinEdit, 1)
                    FormDriver.Enter(f.BarkodTextEdit, barcodes(n))
                    FormDriver.Enter(f.IdqrubSpinEdit, group)
                    FormDriver.Enter(f.IdkateqoriyaSpinEdit, category)
                    f.SimpleButton5.PerformClick()
                End Sub, DialogResult.OK)
        Next

        Assert.True(2 = CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsul WHERE mehsul LIKE @p0", "jobs-mehsul-" & tag & "-%")), String.Join(" | ", FormDriver.Said))
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Məhsul adı qeyd olunmayıb"))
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
        barcodes = {"28" & DateTime.UtcNow.ToString("HHmmssfff") & "1", "28" & DateTime.UtcNow.ToString("HHmmssfff") & "2"}
        Dim ids(1) As Integer
        For i = 0 To 1
            ids(i) = CInt(JobsDatabase.Scalar("INSERT INTO mehsul (mehsul, barkod, idolcu, idqrub, idkateqoriya, aqiymet, sqiymet, edv, aktiv, icsay) VALUES (@p0, @p1, 1, 0, 0, @p2, @p3, 0, 1, 1); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                              "Jobs-goods-" & tag & "-" & i, barcodes(i), 2D + i, 4D + i))
        Next
        cari = CInt(JobsDatabase.Scalar("INSERT INTO cariler (cariad) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "jobs-cari-" & tag))
        Return ids
    End Function

    ''' <summary>What a scanner does in the barcode box: the code, then Enter.</summary>
    Private Shared Sub Scan(box As Control, barcode As String)
        box.Text = barcode
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>007-02: Satışlar → "Yeni Satış Faktura": without a customer the invoice is refused; with one, two scanned lines are saved as a type 5 invoice.</summary>
    <Fact>
    Public Sub Sales_invoice_saves_two_lines_and_refuses_a_missing_customer()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As satiscontrol = Nothing
        FormDriver.Answering(Sub() list = New satiscontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of yenisatisfaktura)(
            Sub() list.YeniSatışFakturaToolStripMenuItem.PerformClick(),
            Sub(f)
                For i = 0 To 1
                    f.SpinEdit2.EditValue = 2D + i
                    Scan(f.TextEdit1, barcodes(i))
                Next
                ' On .NET the header's EndEdit takes the totals hesabla put on screen into the row; Mono's does not.
                For Each total In New Control() {f.meblegspin, f.edvspin, f.faizspin, f.endirimspin, f.yekunspin}
                    FormDriver.Enter(total, CObj(total).EditValue)
                Next
                f.btnsave.PerformClick()
                FormDriver.Enter(f.idcarispinedit, cari)
                f.btnsave.PerformClick()
            End Sub, DialogResult.OK)

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab seçilməyib"))
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip, nomre, mebleg, yekunmebleg FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(5, CInt(invoice.Rows(0)("idqaimetip")))
        Dim lines = JobsDatabase.Rows("SELECT idmal, miqdar, qiymet, idqaimetipi, idcari FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("miqdar"))).ToArray())
        Assert.Equal({4D, 5D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("qiymet"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(5, CInt(r("idqaimetipi")))
                                                      Assert.Equal(cari, CInt(r("idcari")))
                                                  End Sub)
        Assert.Equal(23D, CDec(invoice.Rows(0)("mebleg")))
        Assert.Equal(23D, CDec(invoice.Rows(0)("yekunmebleg")))
    End Sub

    ''' <summary>007-03: Alışlar → "Yeni Alış": without a supplier the invoice is refused; with one, two scanned lines are saved as a type 1 invoice.</summary>
    <Fact>
    Public Sub Purchase_invoice_saves_two_lines_and_refuses_a_missing_supplier()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cari As Integer, barcodes As String() = Nothing
        Dim ids = Goods(tag, cari, barcodes)
        FormDriver.Said.Clear()
        Dim list As alislarcontrol = Nothing
        ' The main form is not open here, so the refresh after the save fails and closing asks
        ' about unsaved changes; the user leaves without saving again.
        Dim leave As New Timer() With {.Interval = 100}
        AddHandler leave.Tick, Sub()
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.GetType().Name = "UnsavedInvoiceCloseDialog").ToList()
                                       d.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        leave.Start()
        FormDriver.Answering(Sub() list = New alislarcontrol(), DialogResult.OK)
        FormDriver.WhileShown(Of alisfaktura)(
            Sub() CType(FormDriver.Member(list, "YeniAlışToolStripMenuItem"), ToolStripMenuItem).PerformClick(),
            Sub(f)
                For i = 0 To 1
                    f.SpinEdit5.EditValue = 2D + i
                    Scan(f.TextEdit1, barcodes(i))
                Next
                f.SimpleButton2.PerformClick()
                FormDriver.Enter(f.IdcariSpinEdit, cari)
                f.SimpleButton2.PerformClick()
            End Sub, DialogResult.OK)
        leave.Dispose()

        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Cari hesab qeyd olunmuyub"))
        Dim invoice = JobsDatabase.Rows("SELECT id, idqaimetip FROM Qaimeler WHERE idcari = @p0", cari)
        Assert.True(1 = invoice.Rows.Count, String.Join(" | ", FormDriver.Said))
        Assert.Equal(1, CInt(invoice.Rows(0)("idqaimetip")))
        Dim lines = JobsDatabase.Rows("SELECT idmal, giren, qiymet, idqaimetipi, idcari FROM malhereket WHERE idqaime = @p0 ORDER BY idmal", invoice.Rows(0)("id"))
        Assert.Equal(ids, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idmal"))).ToArray())
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("giren"))).ToArray())
        Assert.Equal({2D, 3D}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("qiymet"))).ToArray())
        Assert.All(lines.Rows.Cast(Of DataRow)(), Sub(r)
                                                      Assert.Equal(1, CInt(r("idqaimetipi")))
                                                      Assert.Equal(cari, CInt(r("idcari")))
                                                  End Sub)
    End Sub
End Class
