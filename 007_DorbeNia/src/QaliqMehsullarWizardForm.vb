Imports System.Collections.Generic
Imports System.Data
Imports System.Threading.Tasks
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraWizard

''' <summary>
''' Base form for both stock-balance wizards; the groupReport flag fixes the captions, the lookup
''' field names and which data service calls are made, and the two subclasses at the end only pass
''' that flag.
''' </summary>
Public MustInherit Class QaliqMehsullarWizardFormBase
    Inherits ModernReportWizardFormBase

    Private ReadOnly isGroupReport As Boolean
    ''' <summary>
    ''' Set once in the constructor; entityNameField and entityIdField must match column names in
    ''' the tables returned by the choice and summary queries, since the lookup binds to them and
    ''' ConfigureSummaryColumns shows entityNameField.
    ''' </summary>
    Private ReadOnly entityCaption, entityNameField, entityIdField As String
    Private ReadOnly selectionPage, balancePage, resultPage As WizardPage
    Private ReadOnly selectionMode As RadioGroup
    Private ReadOnly entityLookup As LookUpEdit
    Private ReadOnly balanceChoice As RadioGroup
    ''' <summary>
    ''' Guards OnShown so choices load once; it is set before the await and cleared again if loading
    ''' fails.
    ''' </summary>
    Private choicesLoaded As Boolean

    Protected Sub New(ByVal groupReport As Boolean)
        MyBase.New(If(groupReport, "Qrupa görə qalan məhsullar", "Tədarükçü qalan məhsullar"))
        isGroupReport = groupReport
        entityCaption = If(groupReport, "Qrup", "Tədarükçü")
        entityNameField = If(groupReport, "Qrup", "Tedarukcu")
        entityIdField = If(groupReport, "QrupId", "TedarukcuId")

        ' Item value 0 means all entries and 1 means one chosen entry; IsSingleSelection and
        ' SelectionModeChanged both test for 1.
        selectionMode = New RadioGroup() With {.Dock = DockStyle.Top, .Height = 100}
        selectionMode.Properties.Columns = 2
        selectionMode.Properties.Items.Add(New RadioGroupItem(0, If(groupReport, "Bütün qruplar", "Bütün tədarükçülər")))
        selectionMode.Properties.Items.Add(New RadioGroupItem(1, If(groupReport, "Seçilmiş qrup", "Seçilmiş tədarükçü")))
        selectionMode.SelectedIndex = 0
        StyleRadioGroup(selectionMode)

        ' Starts disabled because the default mode is 0 (all entries); SelectionModeChanged
        ' enables it only for mode 1.
        entityLookup = New LookUpEdit() With {.Dock = DockStyle.Top, .Height = 44, .Enabled = False}
        entityLookup.Properties.NullText = entityCaption & " seçin..."
        entityLookup.Properties.SearchMode = SearchMode.AutoFilter
        entityLookup.Properties.TextEditStyle = TextEditStyles.Standard
        entityLookup.Properties.DisplayMember = entityNameField
        entityLookup.Properties.ValueMember = entityIdField
        StyleLookup(entityLookup)

        AddHandler selectionMode.SelectedIndexChanged, AddressOf SelectionModeChanged

        ' Item values 0 to 3 are cast straight to QaliqFilteri in LoadResultAsync, so they must
        ' keep the same numbers as that enum's members.
        balanceChoice = New RadioGroup() With {.Dock = DockStyle.Top, .Height = 210}
        balanceChoice.Properties.Columns = 1
        balanceChoice.Properties.Items.Add(New RadioGroupItem(0, "Müsbət qalıqlar — anbarda olan məhsullar"))
        balanceChoice.Properties.Items.Add(New RadioGroupItem(1, "Mənfi qalıqlar — düzəliş tələb edən məhsullar"))
        balanceChoice.Properties.Items.Add(New RadioGroupItem(2, "Sıfır qalıqlar — hazırda anbarda olmayan məhsullar"))
        balanceChoice.Properties.Items.Add(New RadioGroupItem(3, "Bütün qalıqlar"))
        balanceChoice.SelectedIndex = 0
        StyleRadioGroup(balanceChoice)

        selectionPage = BuildSelectionPage()
        balancePage = BuildBalancePage()
        resultPage = CreateResultPage("Nəticə · Qalan məhsullar", "Seçimə uyğun qalıq miqdarı və dəyərlər")
        ' WizardNextClick tells pages apart by reference, so these three fields must be the page
        ' instances added here.
        ReportWizard.Pages.AddRange({selectionPage, balancePage, resultPage})
        AddHandler ReportWizard.NextClick, AddressOf WizardNextClick
    End Sub

    Private Function BuildSelectionPage() As WizardPage
        Dim b As WizardPage = CreatePage("1/3 · " & entityCaption & " seçimi", "Hesabat hamısı və ya yalnız seçdiyiniz " & entityCaption.ToLowerInvariant() & " üçün hazırlana bilər.", False, True)
        Dim root As Panel = CreateContentRoot(48)
        Dim card As Panel = CreateCard(340)
        ' For controls docked Top, WinForms places a later-added control above earlier ones, so
        ' the add order here is the reverse of the on-screen top-to-bottom order.
        card.Controls.Add(entityLookup)
        card.Controls.Add(CreateHeading("Seçilmiş " & entityCaption.ToLowerInvariant(), True))
        card.Controls.Add(selectionMode)
        card.Controls.Add(CreateHeading("Hesabatın əhatəsi", False))
        root.Controls.Add(card)
        b.Controls.Add(root)
        Return b
    End Function
    Private Function BuildBalancePage() As WizardPage
        Dim page As WizardPage = CreatePage("2/3 · Qalıq növünü seçin", "Yalnız lazım olan qalıqları süzərək hesabatı yüngülləşdirin.", True, True)
        Dim root As Panel = CreateContentRoot(48)
        Dim card As Panel = CreateCard(330)
        card.Controls.Add(balanceChoice)
        card.Controls.Add(CreateHeading("Hansı qalıqlar göstərilsin?", False))
        root.Controls.Add(card)
        page.Controls.Add(root)
        Return page
    End Function
    Private Sub SelectionModeChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The lookup keeps its value when disabled; only IsSingleSelection decides whether that
        ' value is used.
        entityLookup.Enabled = Convert.ToInt32(selectionMode.EditValue) = 1
    End Sub
    ''' <summary>
    ''' Column names must exist in the single-entity product table; the last flag appears to be true
    ''' for the quantity and value columns.
    ''' </summary>
    Private Sub ConfigureProductColumns()
        ShowNumberColumn("Sira", "#", 0, 55, "n0", False)
        ShowTextColumn("Mehsul", "Məhsul", 1, 300)
        ShowTextColumn("Barkod", "Barkod", 2, 135)
        ShowNumberColumn("QalanMiqdar", "Qalan miqdar", 3, 120, "n3", True)
        ShowNumberColumn("AlisQiymeti", "Alış qiyməti", 4, 115, "n2", False)
        ShowNumberColumn("SatisQiymeti", "Satış qiyməti", 5, 115, "n2", False)
        ShowNumberColumn("AlisDeyeri", "Maya dəyəri", 6, 125, "n2", True)
        ShowNumberColumn("SatisDeyeri", "Satış dəyəri", 7, 125, "n2", True)
    End Sub
    Private Sub ConfigureSummaryColumns()
        ' The first column's field is Qrup or Tedarukcu, depending on the report type.
        ShowTextColumn(entityNameField, entityCaption, 0, 260)
        ShowNumberColumn("MehsulSayi", "Məhsul", 1, 95, "n0", True)
        ShowNumberColumn("QalanMiqdar", "Qalan miqdar", 2, 130, "n3", True)
        ShowNumberColumn("AlisDeyeri", "Maya dəyəri", 3, 135, "n2", True)
        ShowNumberColumn("SatisDeyeri", "Satış dəyəri", 4, 135, "n2", True)
    End Sub

    Private Function IsSingleSelection() As Boolean
        Return Convert.ToInt32(selectionMode.EditValue) = 1
    End Function
    ''' <summary>
    ''' Returns 0 for a null or empty table or a missing column. DataTable.Compute returns DBNull
    ''' when every value is null, so that is mapped to 0 too. For example, rows 2.5 and 4 give 6.5.
    ''' </summary>
    Private Shared Function SumColumn(ByVal table As DataTable, ByVal columnName As String) As Decimal
        If table Is Nothing OrElse table.Rows.Count = 0 OrElse Not table.Columns.Contains(columnName) Then Return 0D
        Dim value = table.Compute("SUM([" & columnName & "])", String.Empty)
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
        Return Convert.ToDecimal(value)
    End Function

    Private Shared Function ReadDecimal(ByVal row As DataRow, ByVal columnName As String) As Decimal
        ' A missing column, null row or DB null all read as 0, so absent totals show as zero
        ' rather than throwing.
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return 0D
        Return Convert.ToDecimal(row(columnName))
    End Function
    ''' <summary>
    ''' Async Sub override; the flag is set before the await, so a second OnShown during loading
    ''' does not start another load.
    ''' </summary>
    Protected Overrides Async Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        If choicesLoaded Then Return
        choicesLoaded = True
        Await LoadChoicesAsync()
    End Sub

    Private Async Function LoadChoicesAsync() As Task
        Try
            SetBusy(True)
            ' The query runs off the UI thread; the code after Await resumes on the UI thread,
            ' where the lookup is safely updated.
            Dim options = Await Task.Run(Function() If(isGroupReport, MagazaHesabatDataService.QrupQaliqSecimleri(), MagazaHesabatDataService.TedarukcuQaliqSecimleri()))
            entityLookup.Properties.DataSource = options
            entityLookup.Properties.Columns.Clear()
            entityLookup.Properties.Columns.Add(New LookUpColumnInfo(entityNameField, entityCaption, 260))
            entityLookup.Properties.Columns.Add(New LookUpColumnInfo("MehsulSayi", "Məhsul", 90))
            entityLookup.Properties.Columns.Add(New LookUpColumnInfo("QalanMiqdar", "Qalıq", 100, DevExpress.Utils.FormatType.Numeric, "n3", True, DevExpress.Utils.HorzAlignment.Far))
            entityLookup.Properties.Columns.Add(New LookUpColumnInfo("AlisDeyeri", "Maya dəyəri", 120, DevExpress.Utils.FormatType.Numeric, "n2", True, DevExpress.Utils.HorzAlignment.Far))
            entityLookup.Properties.PopupWidth = 640
            ' Preselects the first entry so single mode has a value. An empty table leaves
            ' EditValue empty, and the Next check then stops the user.
            If options.Rows.Count > 0 Then entityLookup.EditValue = options.Rows(0)(entityIdField)
        Catch ex As Exception
            ' Cleared so that a later OnShown call would try loading again.
            choicesLoaded = False
            ShowLoadError(ex)
        Finally
            SetBusy(False)
        End Try
    End Function

    ''' <summary>
    ''' Async Sub handler: the wizard reads e.Handled when the first Await returns control, so
    ''' Handled must be set before any Await.
    ''' </summary>
    Private Async Sub WizardNextClick(ByVal sender As Object, ByVal e As WizardCommandButtonClickEventArgs)
        If e.Page Is selectionPage Then
            ' Blocks moving on only in single mode with nothing chosen; in all mode the lookup
            ' value is ignored.
            If IsSingleSelection() AndAlso (entityLookup.EditValue Is Nothing OrElse entityLookup.EditValue Is DBNull.Value) Then
                e.Handled = True
                XtraMessageBox.Show(Me, entityCaption & " seçin.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.Page Is balancePage Then
            ' Always cancels the default move; LoadResultAsync switches to the result page itself
            ' and only on success, so an error leaves the user on the balance page.
            e.Handled = True
            Await LoadResultAsync()
        End If
    End Sub
    Private Async Function LoadResultAsync() As Task
        Try
            SetBusy(True)
            Dim singleSelection As Boolean = IsSingleSelection()
            Dim balanceFilter As QaliqFilteri = CType(Convert.ToInt32(balanceChoice.EditValue), QaliqFilteri)
            ' In all mode the id is 0 and is not passed to any query.
            Dim selectedId As Integer = If(singleSelection, Convert.ToInt32(entityLookup.EditValue), 0)
            ' Four combinations: the product list of one group or supplier, or the per-entry
            ' summary for all of them, each filtered by balance type.
            Dim source As DataTable = Await Task.Run(Function() If(singleSelection, If(isGroupReport, MagazaHesabatDataService.QrupQaliqMehsullari(selectedId, balanceFilter), MagazaHesabatDataService.TedarukcuQaliqMehsullari(selectedId, balanceFilter)), If(isGroupReport, MagazaHesabatDataService.QrupQaliqXulasesi(balanceFilter), MagazaHesabatDataService.TedarukcuQaliqXulasesi(balanceFilter))))
            BindResult(source)
            ' Columns are set after binding because the product and summary tables have different
            ' column sets.
            If singleSelection Then ConfigureProductColumns() Else ConfigureSummaryColumns()
            FinishResultLayout()
            ' In single mode the totals come from the Umumi* columns of the first row, so the
            ' product query must carry them there. In all mode the summary rows are summed, so
            ' rows with MehsulSayi 3 and 5 give 8. An empty single result gives 0.
            Dim productCount As Decimal = If(singleSelection, If(source.Rows.Count = 0, 0D, ReadDecimal(source.Rows(0), "UmumiMehsulSayi")), SumColumn(source, "MehsulSayi"))
            Dim totalRemaining As Decimal = If(singleSelection, If(source.Rows.Count = 0, 0D, ReadDecimal(source.Rows(0), "UmumiQalanMiqdar")), SumColumn(source, "QalanMiqdar"))
            Dim totalCost As Decimal = If(singleSelection, If(source.Rows.Count = 0, 0D, ReadDecimal(source.Rows(0), "UmumiAlisDeyeri")), SumColumn(source, "AlisDeyeri"))
            Dim totalSale As Decimal = If(singleSelection, If(source.Rows.Count = 0, 0D, ReadDecimal(source.Rows(0), "UmumiSatisDeyeri")), SumColumn(source, "SatisDeyeri"))
            ' Uses the lookup's display text, so the label shows the chosen name rather than its
            ' id.
            Dim selectionName As String = If(singleSelection, entityLookup.Text, If(isGroupReport, "Bütün qruplar", "Bütün tədarükçülər"))
            ' Formats use n0 for counts, n3 for quantities and n2 for money, matching the grid
            ' column formats.
            ResultSummaryLabel.Text = String.Format("{0}  •  {1:n0} məhsul  •  Qalıq: {2:n3}  •  Maya: {3:n2} AZN  •  Satış: {4:n2} AZN", selectionName, productCount, totalRemaining, totalCost, totalSale)
            ConfigureResultPresentation(singleSelection, selectionName, New KeyValuePair(Of String, String)() {New KeyValuePair(Of String, String)("Məhsul sayı", productCount.ToString("n0")), New KeyValuePair(Of String, String)("Qalan miqdar", totalRemaining.ToString("n3")), New KeyValuePair(Of String, String)("Maya dəyəri", totalCost.ToString("n2") & " AZN"), New KeyValuePair(Of String, String)("Satış dəyəri", totalSale.ToString("n2") & " AZN")})
            ReportWizard.SelectedPage = resultPage
        Catch ex As Exception
            ShowLoadError(ex)
        Finally
            SetBusy(False)
        End Try
    End Function
End Class

''' <summary>
''' Supplier variant: passes False, so it uses Tedarukcu fields and the supplier queries.
''' </summary>
Public Class TedarukcuQaliqWizardForm
    Inherits QaliqMehsullarWizardFormBase

    Public Sub New()
        MyBase.New(False)
    End Sub

End Class
''' <summary>
''' Group variant: passes True, so it uses Qrup fields and the group queries.
''' </summary>
Public Class MehsulQrupQaliqWizardForm
    Inherits QaliqMehsullarWizardFormBase

    Public Sub New()
        MyBase.New(True)
    End Sub
End Class
