' Tests that drive the dialogs and services the main menu opens against a real database, shared
' through the MainMenuData class fixture. Each test seeds its own rows under unique names with
' MainMenuData's Add helpers. It then opens a form by clicking its menu item or constructing it,
' works it inside FormDriver.WhileShown (an opening action, a body given the shown form, and
' sometimes the answer for message boxes), and finally checks the stored rows through
' JobsDatabase.Scalar and Rows. MakeCampaign and ChooseCampaign serve the campaign test, and
' GrantedCodes serves the permission test. Private fields are reached by name through Field, and
' Until is used to wait for asynchronous work before the next step.
Imports System.Data
Imports System.Windows.Forms
Imports DorbeNia
Imports Newtonsoft.Json.Linq

''' <summary>
''' Reports, labels and scales, campaigns, users and permissions, settings and tools, mobile hosting through the classes the (locked) menus open, on the SQL Server stand-in.
''' </summary>
Public Class MainMenuDialogTests
    Implements IClassFixture(Of MainMenuData)

    ''' <summary>
    ''' The fixture is not kept; taking it lets xUnit build MainMenuData once for the whole class
    ''' before any test runs.
    ''' </summary>
    Public Sub New(data As MainMenuData)
    End Sub

    ' Cəld Menü → "Qrupa görə qalan" (MehsulQrupQaliqWizardForm) pressed through with its own İrəli: all groups' positive
    ' balances sum the group's products; back with Geri, the chosen group with every balance lists both products.
    <Fact>
    Public Sub Group_stock_wizard_sums_a_groups_products_and_lists_them_for_the_chosen_group()
        ' The group is new, so the summary row and product list found later belong to this test
        ' alone.
        Dim group = MainMenuData.AddGroup(MainMenuData.Unique("Qalıq qrupu"))
        ' The two prices per product (5/8 and 10/12) are what the asserted purchase and sale
        ' totals are multiplied from.
        MainMenuData.AddProduct(MainMenuData.Unique("Un"), group, 5D, 8D)
        MainMenuData.AddProduct(MainMenuData.Unique("Şəkər"), group, 10D, 12D)
        ' Gives both products an incoming quantity of 3, so each has a positive balance and the
        ' totals are 3 times the prices.
        JobsDatabase.Scalar("UPDATE mehsul SET giren = 3 WHERE idqrub = @p0", group)

        ' Filled inside the dialog's body and asserted only after the dialog has closed with OK.
        Dim summary As DataRow = Nothing, products As DataTable = Nothing
        FormDriver.WhileShown(Of MehsulQrupQaliqWizardForm)(
            Sub() FindItem(MainMenuData.MainForm().BarSubItem2, "QrupQaliqMenuItem").PerformClick(),
            Sub(f)
                Dim wizard = Field(f, "ReportWizard")
                ' The first İrəli is pressed only once the lookup has its data source, so the
                ' wizard works with the loaded groups.
                MainMenuData.Until(Function() CObj(Field(f, "entityLookup")).Properties.DataSource IsNot Nothing)
                ' Two İrəli presses with the default choices reach the result page, which covers
                ' all groups.
                Press(f, "İrəli")
                Press(f, "İrəli")
                MainMenuData.Until(Function() wizard.SelectedPage Is Field(f, "resultPage"))
                ' The grid holds one row per group; Select filters by the new group's id, and
                ' Single fails the test unless exactly one row matches.
                summary = DirectCast(CObj(Field(f, "ResultGrid")).DataSource, DataTable).Select("QrupId = " & group).Single()
                ' Going back twice returns to the first page, where the mode and group are chosen
                ' for the second run.
                Press(f, "Geri")
                Press(f, "Geri")
                ' Index 1 switches from all groups to a single group, and the lookup's EditValue
                ' is set to that group's id.
                CObj(Field(f, "selectionMode")).SelectedIndex = 1
                CObj(Field(f, "entityLookup")).EditValue = group
                Press(f, "İrəli")
                ' This balance choice is the one under which both products are expected to be
                ' listed.
                CObj(Field(f, "balanceChoice")).SelectedIndex = 3
                Press(f, "İrəli")
                MainMenuData.Until(Function() wizard.SelectedPage Is Field(f, "resultPage"))
                products = DirectCast(CObj(Field(f, "ResultGrid")).DataSource, DataTable)
            End Sub, DialogResult.OK)

        ' Worked totals: MehsulSayi is 2 products; QalanMiqdar is 3+3=6; AlisDeyeri is
        ' 3×5+3×10=45; SatisDeyeri is 3×8+3×12=60.
        Assert.Equal({2D, 6D, 45D, 60D}, {"MehsulSayi", "QalanMiqdar", "AlisDeyeri", "SatisDeyeri"}.Select(Function(c) CDec(summary(c))).ToArray())
        Assert.Equal(2, products.Rows.Count)
    End Sub

    ' Məhsullar → Tərəziyə Göndər → Aclas / Rongto: both write the weighed products' files;
    ' without the loader's path nothing is written.
    <Fact>
    Public Sub Scale_exports_write_the_weighed_products_for_Aclas_and_Rongto()
        ' Two unique product names, which are searched for later in both export files.
        Dim names = {MainMenuData.Unique("Pendir"), MainMenuData.Unique("Kolbasa")}
        Dim group = MainMenuData.AddGroup(MainMenuData.Unique("Çəki"))
        For Each productName In names
            Dim id = MainMenuData.AddProduct(productName, group, 4D, 9.5D)
            ' The unit id is set to 1 for both products. The PLU is tied to the id to keep it in
            ' 90000–98999; for example, id 12345 gives 12345 % 9000 = 3345, so PLU 93345.
            JobsDatabase.Scalar("UPDATE mehsul SET idolcu = 1, plu = 90000 + (@p0 % 9000) WHERE id = @p0", id)
        Next
        ' The export folder is relative to the working folder; an earlier run's file is deleted so
        ' the existence checks reflect this run only.
        Directory.CreateDirectory("Terezi")
        File.Delete("Terezi\mallaraclass.plu")

        Using aclas As New tereziaclas()
            aclas.Show()
            ' With the loader path empty, the click must not produce the file.
            aclas.ButtonEdit1.Text = ""
            aclas.SimpleButton1.PerformClick()
            Assert.False(File.Exists("Terezi\mallaraclass.plu"))
            ' /bin/true is an executable that exits at once, so whatever the export starts
            ' succeeds without a real scale attached.
            aclas.ButtonEdit1.Text = "/bin/true"
            aclas.SimpleButton1.PerformClick()
        End Using
        ' The file is read after Using has disposed the form, so writing has finished by then.
        Dim plu = File.ReadAllText("Terezi\mallaraclass.plu")
        Assert.All(names, Sub(n) Assert.Contains(n, plu))

        Using rongto As New rongtoterezi()
            rongto.Show()
            rongto.ButtonEdit1.Text = "/bin/true"
            rongto.SimpleButton1.PerformClick()
        End Using
        ' The Rongto export is a workbook, which is read with EPPlus.
        Using package As New OfficeOpenXml.ExcelPackage(New FileInfo(Path.Combine("Terezi", "rongtomallar.xlsx")))
            Dim sheet = package.Workbook.Worksheets(1)
            ' Range(2, End.Row - 1) yields rows 2 to End.Row, skipping the header; with End.Row =
            ' 3 that gives rows 2 and 3. Column 2 holds the product names.
            Dim rows = Enumerable.Range(2, sheet.Dimension.End.Row - 1).Select(Function(r) CStr(sheet.Cells(r, 2).Value)).ToList()
            Assert.All(names, Sub(n) Assert.Contains(n, rows))
        End Using
    End Sub

    ' Cəld Menü → Satış kampaniyaları → "Yeni kampaniya": the wizard (an empty name refused) makes a campaign of two
    ' chosen products, saves and publishes it; the list stops it, and deletes a draft made the same way with its products.
    <Fact>
    Public Sub Campaign_of_two_products_is_made_in_the_wizard_published_stopped_and_a_draft_deleted()
        ' The tag names the group and prefixes both products, and it is also the search text. The
        ' chooser's search therefore finds exactly these two products.
        Dim tag = MainMenuData.Unique("Kampaniya")
        Dim group = MainMenuData.AddGroup(tag)
        Dim products = {MainMenuData.AddProduct(tag & " A", group, 2D, 4D), MainMenuData.AddProduct(tag & " B", group, 3D, 6D)}
        ' Cleared so that the four messages asserted below can only come from this test.
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of frmSatisKampaniyalari)(
            Sub() FindItem(MainMenuData.MainForm().BarSubItem2, "SatisKampaniyalariMenuItem").PerformClick(),
            Sub(list)
                ' The first campaign is published and the second is only saved as a draft; both
                ' take the same two products.
                MakeCampaign(list, tag & " yay", tag, True)
                MakeCampaign(list, tag & " qaralama", tag, False)
                ChooseCampaign(list, tag & " yay")
                Press(list, "Dayandır")
                ' The list is busy after Dayandır; waiting keeps the next row choice from landing
                ' on a list that is still refreshing.
                MainMenuData.Until(Function() Not CBool(Field(list, "_busy")))
                ChooseCampaign(list, tag & " qaralama")
                Press(list, "Sil")
                MainMenuData.Until(Function() Not CBool(Field(list, "_busy")))
            End Sub)

        ' The first message comes from the empty-name İrəli inside MakeCampaign; the other three
        ' come from publish, stop and delete.
        For Each message In {"Kampaniya adı boş qala bilməz", "Kampaniya uğurla yayımlandı", "Kampaniya dayandırıldı", "Kampaniya silindi"}
            Assert.Contains(FormDriver.Said, Function(s) s.Contains(message))
        Next
        ' The stored status is compared as an integer with the enum's stopped value.
        Assert.Equal(CInt(SatisKampaniyaVeziyyeti.Dayandirilib), CInt(JobsDatabase.Scalar("SELECT Veziyyet FROM SatisKampaniyasi WHERE Ad = @p0", tag & " yay")))
        ' Both products must be attached to the published campaign, compared in id order with the
        ' array in the order the products were created.
        Assert.Equal(products, JobsDatabase.Rows("SELECT h.MehsulId FROM SatisKampaniyaMehsul h INNER JOIN SatisKampaniyasi k ON k.Id = h.KampaniyaId WHERE k.Ad = @p0 ORDER BY h.MehsulId",
                                                 tag & " yay").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray())
        ' A count of zero shows the draft was deleted.
        Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM SatisKampaniyasi WHERE Ad = @p0", tag & " qaralama")))
    End Sub

    ''' <summary>The wizard pressed through with its own buttons: the name, the products the search finds ticked, the other
    ''' pages' defaults, "Yadda saxla", then "Yayımla" or "Bağla".</summary>
    Private Shared Sub MakeCampaign(list As frmSatisKampaniyalari, name As String, search As String, publish As Boolean)
        ' A nested WhileShown: the list's Yeni kampaniya button opens the wizard, and the body
        ' works it.
        FormDriver.WhileShown(Of frmSatisKampaniyaWizard)(
            Sub() Press(list, "Yeni kampaniya"),
            Sub(w)
                Press(w, "İrəli") ' no name yet: refused
                CType(Field(w, "_nameText"), TextBox).Text = name
                Press(w, "İrəli")
                Dim kinds = CType(Field(w, "_targetTypeCombo"), ComboBox)
                ' The target kind is picked by its enum value rather than its position, so the
                ' order of the combo's items does not matter.
                kinds.SelectedItem = kinds.Items.Cast(Of SatisKampaniyaSecimElementi)().First(Function(k) k.Deyer = SatisKampaniyaHedefNovu.SecilmisMehsullar)
                Dim chooser = Field(w, "_targetSelector")
                ' The search is typed only after the selector has loaded its options; otherwise
                ' the filter would have nothing to find.
                MainMenuData.Until(Function() CType(Field(chooser, "_options"), IList).Count > 0)
                CObj(Field(chooser, "_searchEdit")).EditValue = search
                Dim found = CType(Field(chooser, "_availableGrid"), DataGridView)
                ' Waits for exactly the two tagged products to be shown before ticking them.
                MainMenuData.Until(Function() found.Rows.Count = 2)
                For Each row As DataGridViewRow In found.Rows
                    ' Ticking the Secildi cell is what marks a row as chosen.
                    row.Cells("Secildi").Value = True
                Next
                ' Three İrəli presses pass pages 2 to 4 with their defaults, reaching the page
                ' that has Yadda saxla.
                For page = 2 To 4
                    Press(w, "İrəli")
                Next
                Press(w, "Yadda saxla")
                ' Yayımla or Bağla is pressed only after the save has finished and the wizard is
                ' idle.
                MainMenuData.Until(Function() CBool(Field(w, "_saved")) AndAlso Not CBool(Field(w, "_busy")))
                If publish Then
                    Press(w, "Yayımla")
                    ' The wizard's OK result is the sign that publishing has completed.
                    MainMenuData.Until(Function() w.DialogResult = DialogResult.OK)
                Else
                    Press(w, "Bağla")
                End If
            End Sub)
        ' The list reloads after the wizard closes; waiting here keeps ChooseCampaign from reading
        ' the old rows.
        MainMenuData.Until(Function() Not CBool(Field(list, "_busy")))
    End Sub

    ''' <summary>The campaign's row made current in the list, as the user clicks it.</summary>
    Private Shared Sub ChooseCampaign(list As frmSatisKampaniyalari, name As String)
        Dim grid = CType(Field(list, "_grid"), DataGridView)
        ' Rows are matched by the Ad of their bound item; First throws, and so fails the test, if
        ' the campaign is not listed.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CType(r.DataBoundItem, SatisKampaniyaSiyahiSetri).Ad = name)
        ' DataGridView refuses a hidden cell as CurrentCell, so the first visible cell is used.
        grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
    End Sub

    ' Parametr → İstifadəçilər → Səlahiyyətlər (mobile through 008's catalog), templates, copy.
    <Fact>
    Public Sub Permissions_are_saved_applied_from_a_template_and_copied_but_Admin_stays()
        ' Three fresh users: one to grant rights to, one to receive a template, and one to receive
        ' a copy.
        Dim seller = MainMenuData.AddUser(MainMenuData.Unique("Satici"))
        Dim fromTemplate = MainMenuData.AddUser(MainMenuData.Unique("Sablonlu"))
        Dim copied = MainMenuData.AddUser(MainMenuData.Unique("Kopya"))

        Dim permissions = MobilePermissionManagementService.LoadUserPermissions(seller)
        For Each row As DataRow In permissions.Rows
            ' Every permission is granted, so the stored count must equal the table's row count.
            row("icazelidir") = True
        Next
        MobilePermissionManagementService.SaveUserPermissions(seller, permissions)
        ' Saving the same table for user id 1 must throw, which is what keeps that user's rights
        ' unchanged.
        Assert.Throws(Of InvalidOperationException)(Sub() MobilePermissionManagementService.SaveUserPermissions(1, permissions))
        Dim saved = GrantedCodes(seller)
        Assert.Equal(permissions.Rows.Count, saved.Count)

        ' The template is built from the fully granted table; the returned id is what gets
        ' applied.
        Dim templateId = PermissionTemplateService.SaveTemplate(0, MainMenuData.Unique("Kassir şablonu"), "", True, False, permissions)
        PermissionTemplateService.ApplyTemplateToUser(templateId, fromTemplate)
        ' GrantedCodes returns sorted lists, so the comparison does not depend on row order.
        Assert.Equal(saved, GrantedCodes(fromTemplate))

        PermissionTemplateService.CopyUserPermissions(seller, copied)
        Assert.Equal(saved, GrantedCodes(copied))
        ' Copying a user's rights onto the same user must throw.
        Assert.ThrowsAny(Of Exception)(Sub() PermissionTemplateService.CopyUserPermissions(seller, seller))
    End Sub

    ' İstifadəçilər → "Icazeni kopyala" (PermissionCopyDialog) opens with the focused user as the source.
    <Fact>
    Public Sub Permission_copy_opens_with_the_focused_user_as_the_source()
        ' The highest user id serves as the focused user that the dialog is built with.
        Dim user = CInt(JobsDatabase.Scalar("SELECT MAX(id) FROM istifadeciler"))
        Dim source As Object = Nothing
        FormDriver.WhileShown(Of PermissionCopyDialog)(
            Sub()
                ' The dialog is shown inside the opening action, so the body runs while ShowDialog
                ' is open.
                Using dialog As New PermissionCopyDialog(user)
                    dialog.ShowDialog()
                End Using
            End Sub,
            Sub(f) source = CType(FormDriver.Field(f, "SourceComboBox"), ComboBox).SelectedValue, DialogResult.Cancel)
        Assert.Equal(user, CInt(source))
    End Sub

    ' İstifadəçilər → İcazə şablonları (SelahiyetSablonlariForm): after "Yeni", a click on the row that was focused loads it again.
    <Fact>
    Public Sub Permission_template_is_loaded_again_when_its_row_is_clicked_after_New()
        ' A template is saved first so the form has a row to show when it opens.
        PermissionTemplateService.SaveTemplate(0, MainMenuData.Unique("Şablon"), "", True, False, PermissionTemplateService.GetTemplatePermissions(0))
        Dim shown As String = Nothing, reloaded As String = Nothing
        FormDriver.WhileShown(Of SelahiyetSablonlariForm)(
            Sub()
                Using templates As New SelahiyetSablonlariForm()
                    templates.ShowDialog()
                End Using
            End Sub,
            Sub(f)
                ' The name shown on opening is the one loaded from the focused row.
                shown = Field(f, "NameTextEdit").Text
                ' New clears the editor while the same grid row stays focused.
                CType(Field(f, "NewButton"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                ' The grid control holds exactly one DataGridView child, which is what receives
                ' the click.
                Dim table = CType(Field(f, "TemplatesGrid"), Control).Controls.OfType(Of DataGridView)().Single()
                table.CurrentCell = table.Rows(0).Cells(0)   ' a click on the row
                reloaded = Field(f, "NameTextEdit").Text
            End Sub, DialogResult.OK)
        Assert.NotEmpty(shown)
        ' The name comes back the same, so a click on the already-focused row reloads the
        ' template.
        Assert.Equal(shown, reloaded)
    End Sub

    ' İstifadəçilər → Yeni (yeniistifadeci): a taken name is refused, a new user is saved and its
    ' Səlahiyyətlər (selahiyetlerform) keep a ticked right.
    <Fact>
    Public Sub User_is_added_refused_under_a_taken_name_and_given_a_right()
        ' Spaces are removed so the name can be used as a login name.
        Dim name = MainMenuData.Unique("Yeni").Replace(" ", "")
        Dim users As New istifadecicontrol()
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of yeniistifadeci)(Sub() users.SimpleButton2.PerformClick(),
            Sub(f)
                ' Admin already exists, so the check refuses it and keeps the rights button
                ' disabled.
                f.IstifadeciTextEdit.Text = "Admin"
                f.Button1.PerformClick()
                Assert.False(f.Button2.Enabled)
                f.IstifadeciTextEdit.Text = name
                f.ParolTextEdit.Text = "2468"
                ' After the unique name and password, the check saves the user and enables
                ' Button2, which opens its rights.
                f.Button1.PerformClick()
                FormDriver.WhileShown(Of selahiyetlerform)(Sub() f.Button2.PerformClick(),
                    Sub(p)
                        ' Ticks psatis through FormDriver.Enter and saves it with SimpleButton1;
                        ' the stored bit is read at the end.
                        FormDriver.Enter(p.PsatisCheckEdit, True)
                        p.SimpleButton1.PerformClick()
                    End Sub, DialogResult.OK)
            End Sub, DialogResult.OK)

        ' This is the refusal message for the taken name.
        Assert.Contains(FormDriver.Said, Function(s) s.StartsWith("Məlumatı yoxlayın"))
        Assert.True(CBool(JobsDatabase.Scalar("SELECT s.psatis FROM selahiyetler s JOIN istifadeciler i ON i.id = s.idistifadeci WHERE i.istifadeci = @p0", name)))
    End Sub

    ''' <summary>
    ''' Reads back the granted permission codes, sorted, so lists from different users can be
    ''' compared directly.
    ''' </summary>
    Private Shared Function GrantedCodes(userId As Integer) As List(Of String)
        Return MobilePermissionManagementService.LoadUserPermissions(userId).Rows.Cast(Of DataRow)().
            Where(Function(r) CBool(r("icazelidir"))).Select(Function(r) CStr(r("code"))).OrderBy(Function(c) c).ToList()
    End Function

    ' İstifadəçilər → "Şifrələr" keeps a deletion password; Parametr → Tapşırıqlar asks for one
    ' (tapsiriqparol) before the SQL tasks window opens: a wrong one is refused.
    <Fact>
    Public Sub Deletion_password_is_kept_and_opens_the_SQL_tasks_where_a_wrong_one_is_refused()
        ' A unique password, so the counts below see only this test's rows.
        Dim password = MainMenuData.Unique("sil").Replace(" ", "")
        Dim users As New istifadecicontrol()
        FormDriver.WhileShown(Of silinmesifreler)(Sub() users.SimpleButton1.PerformClick(),
            Sub(f)
                f.TextEdit1.Text = password & "old"
                f.SimpleButton1.PerformClick()
                ' LocateByValue finds the handle of the old password's row; focusing it makes the
                ' delete remove that row.
                f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue("silparol", password & "old")
                f.SimpleButton2.PerformClick() ' deleted, then another added in the same window
                f.TextEdit1.Text = password
                f.SimpleButton1.PerformClick()
            End Sub)
        ' The old password is gone and the new one is stored exactly once.
        Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM Silinmeparol WHERE silparol = @p0", password & "old")))
        Assert.Equal(1, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM Silinmeparol WHERE silparol = @p0", password)))

        Dim opened = False
        FormDriver.Said.Clear()
        ' BarButtonItem13 opens the password prompt in front of the tasks window.
        FormDriver.WhileShown(Of tapsiriqparol)(Sub() MainMenuData.MainForm().BarButtonItem13.PerformClick(),
            Sub(f)
                f.TextEdit1.Text = password & "x"
                f.SimpleButton1.PerformClick()
                ' After a wrong password, no tasks window may be open.
                Assert.False(Application.OpenForms.OfType(Of silmeemaliyati)().Any())
                f.TextEdit1.Text = password
                ' opened becomes True only if the tasks window actually appears after the correct
                ' password.
                FormDriver.WhileShown(Of silmeemaliyati)(Sub() f.SimpleButton1.PerformClick(), Sub(tasks) opened = True)
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(m) m.Contains("Şifrə yanlışdır"))
        Assert.True(opened)
    End Sub

    ' Parametr → Tapşırıqlar → silmeemaliyati: a saved SQL task runs; a bulk price change.
    <Fact>
    Public Sub Sql_task_runs_and_bulk_price_change_raises_a_groups_sale_prices()
        Dim group = MainMenuData.AddGroup(MainMenuData.Unique("Qrup"))
        Dim first = MainMenuData.AddProduct(MainMenuData.Unique("Çay"), group, 5D, 10D)
        Dim second = MainMenuData.AddProduct(MainMenuData.Unique("Qəhvə"), group, 10D, 20D)

        Dim prices As New ProductBulkPriceService()
        ' A 10% raise for the group: 10 becomes 11 and 20 becomes 22, with two rows affected.
        Dim result = prices.Apply(New ProductBulkPriceRequest With {.Operation = ProductBulkPriceOperation.IncreaseSaleByPercent, .Value = 10D, .GroupId = group})
        Assert.Equal(2, result.AffectedRows)
        Assert.Equal(11D, CDec(JobsDatabase.Scalar("SELECT sqiymet FROM mehsul WHERE id = @p0", first)))
        Assert.Equal(22D, CDec(JobsDatabase.Scalar("SELECT sqiymet FROM mehsul WHERE id = @p0", second)))
        ' The same request for group -1 is refused with an exception.
        Assert.Throws(Of InvalidOperationException)(Sub() prices.Apply(New ProductBulkPriceRequest With {.Operation = ProductBulkPriceOperation.IncreaseSaleByPercent, .Value = 10D, .GroupId = -1}))

        Dim tasks As New SqlTaskScriptService()
        ' The script sets aktiv = 0 for the new group; saving it must list it by name.
        Dim script = tasks.SaveScript(MainMenuData.Unique("Passiv et"), "UPDATE mehsul SET aktiv = 0 WHERE idqrub = " & group, True)
        Assert.Contains(tasks.GetScripts(), Function(s) s.Name = script.Name)
        ' The script is read back from storage and then executed; both of the group's products
        ' change.
        Dim run = tasks.Execute(tasks.ReadScript(script))
        Assert.Equal(2, run.AffectedRows)
        Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsul WHERE idqrub = @p0 AND aktiv = 1", group)))
    End Sub

    ' Tapşırıqlar: a full-table delete is rated and described as such, whatever follows it.
    <Fact>
    Public Sub Sql_task_warns_of_a_full_delete_after_a_quote_or_before_a_select()
        Dim tasks As New SqlTaskScriptService()
        ' Destructive despite the "--" inside a string literal before the DELETE.
        Assert.Equal(SqlTaskRiskLevel.Destructive, tasks.GetRiskLevel("SELECT '--' AS x; DELETE FROM mehsul"))
        ' A DELETE with no WHERE must be described as removing all rows, even with statements
        ' after it.
        Dim analysis = tasks.AnalyzeImpact("DELETE FROM mehsul; SELECT * FROM cariler WHERE id = 1; INSERT INTO cariler (cariad) SELECT 'x'")
        Assert.Contains(analysis.Details, Function(d) d.Contains("BÜTÜN"))
        ' The INSERT ... SELECT at the end must not be described with the "yeni cədvəl" text.
        Assert.DoesNotContain(analysis.Details, Function(d) d.Contains("yeni cədvəl"))
    End Sub

    ' Parametr → Parametrlər (ayarlar): the shop's name and the next sale number are saved;
    ' the main form takes the name as its caption.
    <Fact>
    Public Sub Company_settings_are_saved_and_the_main_form_takes_the_name()
        Dim shop = MainMenuData.Unique("Mağaza")
        ' Random().Next(1000) is 0–999, so the sale number falls in 7000–7999 and differs between
        ' runs.
        Dim nextSale = 7000 + New Random().Next(1000)
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of ayarlar)(Sub() MainMenuData.MainForm().BarButtonItem6.PerformClick(),
            Sub(f)
                ' The tab is selected before its editors are filled, so those editors are shown
                ' when they take input.
                f.TabControl1.SelectedTab = f.TabPage2
                FormDriver.Enter(f.SirketadTextEdit, shop)
                FormDriver.Enter(f.VoenTextEdit, "1234567890")
                f.TabControl1.SelectedTab = f.TabPage3
                FormDriver.Enter(f.SatisnoSpinEdit, nextSale)
                f.Button1.PerformClick()
            End Sub, DialogResult.OK)
        ' If the name did not save, the failure message lists every message the form showed.
        Assert.True(shop = CStr(JobsDatabase.Scalar("SELECT sirketad FROM sirket")), String.Join(" | ", FormDriver.Said))
        Assert.Equal("1234567890", CStr(JobsDatabase.Scalar("SELECT voen FROM sirket")))
        Assert.Equal(nextSale, CInt(JobsDatabase.Scalar("SELECT satisno FROM Ayar")))
        ' The main form's caption must already be the new name.
        Assert.Equal(shop, MainMenuData.MainForm().Text)
    End Sub

    ' Parametr → Sürətli menyu ayarları (QuickMenuSettingsForm): the POS quick panel's
    ' switch and grid are saved to Ayar and read back when the form opens again.
    <Fact>
    Public Sub Quick_menu_settings_are_saved_and_read_back()
        ' Picks 7 if the stored row count is 5, otherwise 5, so the saved value always differs
        ' from the current one and proves a write.
        Dim rows = If(CInt(JobsDatabase.Scalar("SELECT celdmenusetir FROM Ayar WHERE id = (SELECT MIN(id) FROM Ayar)")) = 5, 7, 5)
        Using form As New QuickMenuSettingsForm()
            FormDriver.Answering(Sub() form.Show(), DialogResult.OK)
            Dim editor = Field(form, "_editor")
            Field(editor, "_enabledCheck").Checked = True
            Field(editor, "_rowsNumeric").Value = CDec(rows)
            Field(editor, "_columnsNumeric").Value = 3D
            ' SaveChanges is called on the editor directly rather than through a button.
            editor.SaveChanges()
        End Using
        ' Every check reads the Ayar row with the lowest id, the row the settings are kept in.
        Assert.Equal(rows, CInt(JobsDatabase.Scalar("SELECT celdmenusetir FROM Ayar WHERE id = (SELECT MIN(id) FROM Ayar)")))
        Assert.Equal(3, CInt(JobsDatabase.Scalar("SELECT celdmenusutun FROM Ayar WHERE id = (SELECT MIN(id) FROM Ayar)")))
        Assert.True(CBool(JobsDatabase.Scalar("SELECT celdmenupanelaktiv FROM Ayar WHERE id = (SELECT MIN(id) FROM Ayar)")))
        Using again As New QuickMenuSettingsForm()
            FormDriver.Answering(Sub() again.Show(), DialogResult.OK)
            ' A new form must read back the saved row count.
            Assert.Equal(CDec(rows), Field(Field(again, "_editor"), "_rowsNumeric").Value)
        End Using
    End Sub

    ' Parametr → Verilənlər Bazası Nüsxələmə (Form1, which the locked menu opens): a backup is
    ' zipped into the backup folder; restoring it brings back the data of that moment.
    <Fact>
    Public Sub Backup_is_zipped_and_restoring_it_brings_back_that_moment()
        Dim before = MainMenuData.AddGroup(MainMenuData.Unique("Nüsxədən əvvəl"))
        ' Form1 is the project's default instance, which is why it is closed at the end.
        Dim f = DorbeNia.My.MyProject.Forms.Form1
        FormDriver.Said.Clear()
        FormDriver.Answering(
            Sub()
                f.Show()
                Dim folder = f.txtfolderpath.Text
                ' The zips already present are noted, so Except can pick out exactly the backup
                ' made now.
                Dim zips = Directory.GetFiles(folder, "*.zip")
                f.btnNewBackup.PerformClick()
                ' Waits for either the completed or the stopped word, so a failed backup ends the
                ' wait too.
                MainMenuData.Until(Function() f.processLabel.Text.Contains("tamamlandı") OrElse f.processLabel.Text.Contains("dayandırıldı"))
                Dim made = Directory.GetFiles(folder, "*.zip").Except(zips).Single()
                ' No .bak file may be left beside the zips.
                Assert.Empty(Directory.GetFiles(folder, "*.bak"))

                ' This group is added after the backup, so the restore must remove it.
                Dim after = MainMenuData.AddGroup(MainMenuData.Unique("Nüsxədən sonra"))
                Dim view = DirectCast(f.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                view.FocusedRowHandle = view.LocateByValue("FilePath", made)
                ' Clearing the label keeps the next wait from seeing the backup's own
                ' "tamamlandı".
                f.processLabel.Text = ""
                f.btnRestore.PerformClick()
                MainMenuData.Until(Function() f.processLabel.Text.Contains("tamamlandı") OrElse f.processLabel.Text.Contains("dayandırıldı"))
                Assert.True(f.processLabel.Text.Contains("tamamlandı"), String.Join(" | ", FormDriver.Said))
                ' The restore cuts open connections, so pooled ones are dropped and the next query
                ' opens a fresh connection.
                SqlClient.SqlConnection.ClearAllPools()
                Assert.Equal(1, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulqrub WHERE id = @p0", before)))
                Assert.Equal(0, CInt(JobsDatabase.Scalar("SELECT COUNT(*) FROM mehsulqrub WHERE id = @p0", after)))
                Assert.False(Directory.Exists(Path.Combine(folder, "extracted")))   ' the restore's unpacked copy is not left behind
            End Sub, DialogResult.Yes)
        f.Close()
    End Sub

    ' Kömək → Mobil tətbiq: the wizard's settings validated and saved, the API's appsettings.json written.
    <Fact>
    Public Sub Hosting_settings_are_validated_saved_and_the_api_settings_get_the_database()
        ' A unique temporary root, so paths and files from earlier runs cannot interfere.
        Dim root = Path.Combine(Path.GetTempPath(), MainMenuData.Unique("hosting").Replace(" ", "_"))
        Dim api = Path.Combine(root, "HostedApi")
        ' Port 0 and a folder that does not exist yet give exactly two errors.
        Dim settings As New HostingSettings With {.ContentRootPath = api, .LocalPort = 0}
        Dim refused = settings.Validate()
        Assert.False(refused.IsValid)
        Assert.Equal(2, refused.Errors.Count)   ' port and missing folder

        ' With the folder created, a real port, and a hostname and token set, validation passes.
        Directory.CreateDirectory(api)
        settings.LocalPort = 5090
        settings.TokenTunnel.PublicHostname = "magaza.example"
        settings.TokenTunnel.ProtectedTunnelToken = "qorunan"
        Assert.True(settings.Validate().IsValid)
        ' The store keeps its file under the root's paths; Load must return what Save wrote.
        Dim store As New HostingSettingsStore(New HostingPaths(root))
        store.Save(settings)
        Dim loaded = store.Load()
        Assert.Equal(5090, loaded.LocalPort)
        Assert.Equal("https://magaza.example", loaded.PublicUrl)
        Assert.Equal("qorunan", loaded.TokenTunnel.ProtectedTunnelToken)   ' the saved tunnel token is kept

        ' Writes appsettings.json into the API folder from the stored settings.
        HostingApiSettingsSyncService.SyncFromMiteroStore(api)
        Dim json = JObject.Parse(File.ReadAllText(Path.Combine(api, "appsettings.json")))
        Dim baseConnection = CStr(json("ConnectionStrings")("DefaultConnectionBase"))
        Assert.Contains("127.0.0.1", baseConnection)
        Assert.DoesNotContain(StartDatabase.Name, baseConnection)
        ' A folder that does not exist makes the sync throw DirectoryNotFoundException.
        Assert.Throws(Of DirectoryNotFoundException)(Sub() HostingApiSettingsSyncService.SyncFromMiteroStore(Path.Combine(root, "yoxdur")))
    End Sub

    ' The connection QR (the panel's ready page, which this machine does not reach: MobileHostingTests)
    ' carries the public URL and the catalog.
    <Fact>
    Public Sub Connection_QR_payload_names_the_public_url_and_the_catalog()
        Dim payload = "", database = "", message = ""
        ' The trailing slashes are trimmed to one, and the catalog name is appended to the URL.
        Assert.True(HostingQrPayloadBuilder.TryBuild("https://magaza.example//", payload, database, message))
        Assert.Equal("https://magaza.example/" & StartDatabase.Name, payload)
        ' Text that is not a URL is refused, with the message telling that the public address is
        ' not ready.
        Assert.False(HostingQrPayloadBuilder.TryBuild("Token servisi yoxdur", payload, database, message))
        Assert.Equal("Xarici ünvan hazır deyil.", message)
    End Sub
End Class
