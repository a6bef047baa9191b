Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Keeps two grids in step: the left grid lists templates from
''' PermissionTemplateService.GetTemplates, and focusing a row copies that template's fields into
''' the editors and loads its permission rows into the right grid. Ticks stay in the right grid's
''' DataTable until Save passes that table, the editor values and _selectedTemplateId to
''' SaveTemplate. The list is then reloaded and the returned id is focused again. A
''' _selectedTemplateId of 0 marks an unsaved new template. The _loading flag is raised while code
''' fills grids and editors, so the focus, check and cell-change events raised by that filling skip
''' their handlers.
''' </summary>
Public Class SelahiyetSablonlariForm

    ''' <summary>
    ''' Id of the template shown in the editors. 0 means a new, unsaved template: SaveTemplate
    ''' receives it as is, and UpdateToggleActiveButton disables the active/passive button for it.
    ''' </summary>
    Private _selectedTemplateId As Integer
    ''' <summary>
    ''' While True, the focused-row, all-permissions and cell-value handlers return at once, so
    ''' values set by code are not treated as user edits. Every setter resets it in a Finally block.
    ''' </summary>
    Private _loading As Boolean
    ''' <summary>
    ''' Stops PermissionsView_CellValueChanged from running again while UpdatePermissionSelection is
    ''' working on the same table.
    ''' </summary>
    Private _updatingPermissions As Boolean

    ''' <summary>
    ''' ReadOnly fields can be assigned only in a constructor, so every control is created here
    ''' before BuildLayout and ConfigureGrids use them. Handlers are attached last so that no event
    ''' reaches a half-built form.
    ''' </summary>
    Public Sub New()
        Text = "İcazə şablonları"
        StartPosition = FormStartPosition.CenterParent
        Size = New Drawing.Size(920, 590)
        MinimumSize = New Drawing.Size(820, 500)
        ShowInTaskbar = False
        MinimizeBox = False
        WindowState = FormWindowState.Maximized
        IconOptions.ShowIcon = False

        ' Each view is created with its grid as owner, set as MainView and registered in
        ' ViewCollection, so the grid shows that view.
        TemplatesGrid = New GridControl()
        TemplatesView = New GridView(TemplatesGrid)
        TemplatesGrid.MainView = TemplatesView
        TemplatesGrid.ViewCollection.AddRange(New BaseView() {TemplatesView})
        PermissionsGrid = New GridControl()
        PermissionsView = New GridView(PermissionsGrid)
        PermissionsGrid.MainView = PermissionsView
        PermissionsGrid.ViewCollection.AddRange(New BaseView() {PermissionsView})
        NameTextEdit = New TextEdit()
        NoteMemoEdit = New MemoEdit()
        ActiveCheckEdit = New CheckEdit()
        AllPermissionsCheckEdit = New CheckEdit()
        NewButton = New SimpleButton()
        SaveButton = New SimpleButton()
        ToggleActiveButton = New SimpleButton()
        SelectAllButton = New SimpleButton()
        ClearAllButton = New SimpleButton()

        BuildLayout()
        ConfigureGrids()

        AddHandler Load, AddressOf Form_Load
        AddHandler TemplatesView.FocusedRowChanged, AddressOf TemplatesView_FocusedRowChanged
        AddHandler NewButton.Click, AddressOf NewButton_Click
        AddHandler SaveButton.Click, AddressOf SaveButton_Click
        AddHandler ToggleActiveButton.Click, AddressOf ToggleActiveButton_Click
        AddHandler SelectAllButton.Click, AddressOf SelectAllButton_Click
        AddHandler ClearAllButton.Click, AddressOf ClearAllButton_Click
        AddHandler AllPermissionsCheckEdit.CheckedChanged, AddressOf AllPermissionsCheckEdit_CheckedChanged
        AddHandler ActiveCheckEdit.CheckedChanged, Sub() UpdateToggleActiveButton()
        AddHandler PermissionsView.CellValueChanged, AddressOf PermissionsView_CellValueChanged
    End Sub

    ''' <summary>
    ''' Root rows are a 44 px title, the content area and a 46 px button bar. The content area has a
    ''' 300 px template list on the left and the editor panel on the right. The right panel stacks
    ''' 112 px of header fields, a 36 px toolbar and the permission grid, which takes the rest.
    ''' </summary>
    Private Sub BuildLayout()
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(10)
        }
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 44))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 46))
        Controls.Add(root)

        Dim title As New System.Windows.Forms.Label() With {
            .Dock = DockStyle.Fill,
            .Text = "İcazə şablonları",
            .Font = New Drawing.Font("Tahoma", 11, Drawing.FontStyle.Bold),
            .TextAlign = Drawing.ContentAlignment.MiddleLeft
        }
        root.Controls.Add(title, 0, 0)

        Dim content As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1
        }
        content.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 300))
        content.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        root.Controls.Add(content, 0, 1)

        TemplatesGrid.Dock = DockStyle.Fill
        content.Controls.Add(TemplatesGrid, 0, 0)

        Dim right As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(10, 0, 0, 0)
        }
        right.RowStyles.Add(New RowStyle(SizeType.Absolute, 112))
        right.RowStyles.Add(New RowStyle(SizeType.Absolute, 36))
        right.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        content.Controls.Add(right, 1, 0)

        ' Columns are an 85 px label, the name box filling the remaining width, 120 px for Aktiv
        ' and 150 px for the all-permissions box. The middle row stretches to hold the note.
        Dim topGrid As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 4,
            .RowCount = 3
        }
        topGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 85))
        topGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        topGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120))
        topGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150))
        topGrid.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        topGrid.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        topGrid.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
        right.Controls.Add(topGrid, 0, 0)

        topGrid.Controls.Add(New System.Windows.Forms.Label() With {
            .Text = "Şablon adı",
            .Dock = DockStyle.Fill,
            .TextAlign = Drawing.ContentAlignment.MiddleLeft
        }, 0, 0)

        NameTextEdit.Dock = DockStyle.Fill
        topGrid.Controls.Add(NameTextEdit, 1, 0)

        ActiveCheckEdit.Text = "Aktiv"
        ActiveCheckEdit.Checked = True
        ActiveCheckEdit.Dock = DockStyle.Fill
        topGrid.Controls.Add(ActiveCheckEdit, 2, 0)

        AllPermissionsCheckEdit.Text = "Bütün icazələr"
        AllPermissionsCheckEdit.Dock = DockStyle.Fill
        topGrid.Controls.Add(AllPermissionsCheckEdit, 3, 0)

        topGrid.Controls.Add(New System.Windows.Forms.Label() With {
            .Text = "Qeyd",
            .Dock = DockStyle.Fill,
            .TextAlign = Drawing.ContentAlignment.MiddleLeft
        }, 0, 1)
        NoteMemoEdit.Dock = DockStyle.Fill
        ' A span of 3 covers columns 1 to 3, so the note lines up under the name box and both
        ' check boxes.
        topGrid.SetColumnSpan(NoteMemoEdit, 3)
        topGrid.Controls.Add(NoteMemoEdit, 1, 1)

        Dim permissionToolbar As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.LeftToRight,
            .Padding = New Padding(0, 4, 0, 0)
        }
        SelectAllButton.Text = "Hamısı"
        SelectAllButton.Width = 90
        ClearAllButton.Text = "Heç biri"
        ClearAllButton.Width = 90
        permissionToolbar.Controls.Add(SelectAllButton)
        permissionToolbar.Controls.Add(ClearAllButton)
        right.Controls.Add(permissionToolbar, 0, 1)

        PermissionsGrid.Dock = DockStyle.Fill
        right.Controls.Add(PermissionsGrid, 0, 2)

        ' With RightToLeft flow, the first control added sits at the right edge. Read left to
        ' right, the buttons appear as Toggle, New, Save, Close.
        Dim actions As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .Padding = New Padding(0, 8, 0, 0)
        }
        Dim closeButton As New SimpleButton() With {
            .Text = "Çıxış",
            .Width = 90
        }
        AddHandler closeButton.Click, Sub() Close()
        SaveButton.Text = "Saxla"
        SaveButton.Width = 90
        NewButton.Text = "Yeni"
        NewButton.Width = 90
        ToggleActiveButton.Text = "Passiv et"
        ToggleActiveButton.Width = 100
        actions.Controls.Add(closeButton)
        actions.Controls.Add(SaveButton)
        actions.Controls.Add(NewButton)
        actions.Controls.Add(ToggleActiveButton)
        root.Controls.Add(actions, 0, 2)
    End Sub

    ''' <summary>
    ''' The template list is read-only with a find panel. The permission view is editable here, but
    ''' ConfigurePermissionColumns later locks every column except icazelidir.
    ''' </summary>
    Private Sub ConfigureGrids()
        TemplatesView.OptionsBehavior.Editable = False
        TemplatesView.OptionsSelection.EnableAppearanceFocusedCell = False
        TemplatesView.OptionsView.ShowGroupPanel = False
        TemplatesView.OptionsFind.AlwaysVisible = True

        PermissionsView.OptionsBehavior.Editable = True
        PermissionsView.OptionsSelection.EnableAppearanceFocusedCell = True
        PermissionsView.OptionsView.ShowGroupPanel = False
        PermissionsView.OptionsFind.AlwaysVisible = True
    End Sub

    ''' <summary>
    ''' If the first load fails, the form stays open with the permission grid cleared and saving and
    ''' bulk ticking disabled, so nothing can be written from it.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs)
        Try
            LoadTemplates()
        Catch ex As Exception
            PermissionsGrid.DataSource = Nothing
            SaveButton.Enabled = False
            SelectAllButton.Enabled = False
            ClearAllButton.Enabled = False
            MessageBox.Show("Icaze kataloqu yuklenmedi: " & ex.Message, "Icaze sablonlari", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the template list, including passive ones, and restores focus. Example: after
    ''' template 7 is saved, LoadTemplates(7) focuses the row whose id is 7; if no row matches,
    ''' focus falls back to the first row; an empty list starts a new template. FocusedRowChanged is
    ''' silenced by _loading, so LoadSelectedTemplate is called once here instead.
    ''' </summary>
    Private Sub LoadTemplates(Optional focusTemplateId As Integer = 0)
        _loading = True
        Try
            ' Find text and filter are cleared both before the rebind and after the columns are
            ' rebuilt, so no leftover search hides the row that is about to be focused.
            TemplatesView.FindFilterText = ""
            TemplatesView.ActiveFilter.Clear()
            TemplatesGrid.DataSource = PermissionTemplateService.GetTemplates(True)
            ConfigureTemplateColumns()
            TemplatesView.FindFilterText = ""
            TemplatesView.ActiveFilter.Clear()
            TemplatesView.RefreshData()

            If focusTemplateId > 0 Then
                ' LocateByValue gives a negative handle when no row has that id, which leaves
                ' focus to the fallback below.
                Dim rowHandle = TemplatesView.LocateByValue("id", focusTemplateId)
                If rowHandle >= 0 Then TemplatesView.FocusedRowHandle = rowHandle
            End If

            If TemplatesView.FocusedRowHandle < 0 AndAlso TemplatesView.RowCount > 0 Then
                TemplatesView.FocusedRowHandle = 0
            End If

            If TemplatesView.RowCount > 0 Then
                LoadSelectedTemplate()
            Else
                StartNewTemplate()
            End If
        Finally
            _loading = False
        End Try
    End Sub

    ''' <summary>
    ''' PopulateColumns rebuilds the columns from the bound data on every reload, so hiding,
    ''' captions and widths are applied again each time. The helpers skip missing fields, so the
    ''' result set may lack any of them. sablon_adi comes first at 210 px and aktiv second at 60 px;
    ''' columns not hidden here stay visible after them.
    ''' </summary>
    Private Sub ConfigureTemplateColumns()
        TemplatesView.PopulateColumns()
        HideTemplateColumn("id")
        HideTemplateColumn("sablon_kodu")
        HideTemplateColumn("qeyd")
        HideTemplateColumn("sistem")
        HideTemplateColumn("butun_icazeler")
        HideTemplateColumn("sira")

        SetTemplateCaption("sablon_adi", "Sablon")
        SetTemplateCaption("aktiv", "Aktiv")

        If TemplatesView.Columns.ColumnByFieldName("sablon_adi") IsNot Nothing Then
            TemplatesView.Columns("sablon_adi").VisibleIndex = 0
            TemplatesView.Columns("sablon_adi").Width = 210
        End If

        If TemplatesView.Columns.ColumnByFieldName("aktiv") IsNot Nothing Then
            TemplatesView.Columns("aktiv").VisibleIndex = 1
            TemplatesView.Columns("aktiv").Width = 60
        End If
    End Sub

    Private Sub HideTemplateColumn(fieldName As String)
        Dim column = TemplatesView.Columns.ColumnByFieldName(fieldName)
        If column IsNot Nothing Then column.Visible = False
    End Sub

    Private Sub SetTemplateCaption(fieldName As String, caption As String)
        Dim column = TemplatesView.Columns.ColumnByFieldName(fieldName)
        If column IsNot Nothing Then column.Caption = caption
    End Sub

    ''' <summary>
    ''' Rebuilds the permission columns for the newly bound table. Every column is first hidden and
    ''' made read-only, then four are shown and only icazelidir is made editable again. group_title
    ''' is not shown as a column; its GroupIndex of 0 makes it the grouping key, so rows fall into
    ''' sections sorted by title.
    ''' </summary>
    Private Sub ConfigurePermissionColumns()
        PermissionsView.PopulateColumns()
        PermissionsView.OptionsView.ShowGroupPanel = False
        PermissionsView.OptionsView.ShowIndicator = False
        PermissionsView.OptionsView.RowAutoHeight = True
        PermissionsView.OptionsFind.AlwaysVisible = True
        PermissionsView.OptionsFind.FindNullPrompt = "Icazelerde axtar..."
        PermissionsView.OptionsCustomization.AllowColumnMoving = False

        For Each column As GridColumn In PermissionsView.Columns
            column.Visible = False
            column.OptionsColumn.AllowEdit = False
            column.OptionsColumn.ReadOnly = True
        Next

        Dim groupColumn = PermissionsView.Columns.ColumnByFieldName("group_title")
        If groupColumn IsNot Nothing Then
            groupColumn.Caption = "Bolme"
            groupColumn.GroupIndex = 0
            groupColumn.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        End If

        Dim captionColumn = PermissionsView.Columns.ColumnByFieldName("display_title")
        If captionColumn IsNot Nothing Then
            captionColumn.Caption = "Ekran / elave imkan"
            captionColumn.Visible = True
            captionColumn.VisibleIndex = 0
            captionColumn.Width = 270
            captionColumn.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        End If

        Dim typeColumn = PermissionsView.Columns.ColumnByFieldName("permission_type")
        If typeColumn IsNot Nothing Then
            typeColumn.Caption = "Nov"
            typeColumn.Visible = True
            typeColumn.VisibleIndex = 1
            typeColumn.Width = 95
        End If

        Dim descriptionColumn = PermissionsView.Columns.ColumnByFieldName("description")
        If descriptionColumn IsNot Nothing Then
            descriptionColumn.Caption = "Aktiv etdikde ne ede bilecek"
            descriptionColumn.Visible = True
            descriptionColumn.VisibleIndex = 2
            descriptionColumn.Width = 430
            descriptionColumn.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        End If

        Dim allowedColumn = PermissionsView.Columns.ColumnByFieldName("icazelidir")
        If allowedColumn IsNot Nothing Then
            allowedColumn.Caption = "Verilsin"
            allowedColumn.Visible = True
            allowedColumn.VisibleIndex = 3
            allowedColumn.Width = 80
            allowedColumn.OptionsColumn.AllowEdit = True
            allowedColumn.OptionsColumn.ReadOnly = False
        End If

        If allowedColumn IsNot Nothing Then allowedColumn.VisibleIndex = 3
        If descriptionColumn IsNot Nothing Then descriptionColumn.VisibleIndex = 2
        If typeColumn IsNot Nothing Then typeColumn.VisibleIndex = 1
        If captionColumn IsNot Nothing Then captionColumn.VisibleIndex = 0

        ' Groups are opened so that every section's rows show without the user expanding them.
        PermissionsView.ExpandAllGroups()
        PermissionsView.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Only user edits of icazelidir get past the guards. The whole table, the row's code and the
    ''' new value go to UpdatePermissionSelection. The view is then refreshed and its groups
    ''' re-expanded, so the grid shows the table as that call leaves it.
    ''' </summary>
    Private Sub PermissionsView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        If _loading OrElse _updatingPermissions OrElse e.Column Is Nothing Then Return
        If e.Column.FieldName <> "icazelidir" Then Return

        Dim table = TryCast(PermissionsGrid.DataSource, DataTable)
        Dim row = PermissionsView.GetDataRow(e.RowHandle)
        ' If the data source is not a DataTable, or no data row lies behind the handle, the tick
        ' stays in the grid and is not passed on.
        If table Is Nothing OrElse row Is Nothing Then Return

        Try
            _updatingPermissions = True
            MobilePermissionManagementService.UpdatePermissionSelection(
                table,
                Convert.ToString(row("code")),
                Convert.ToBoolean(row("icazelidir")))

            PermissionsView.RefreshData()
            PermissionsView.ExpandAllGroups()
        Finally
            _updatingPermissions = False
        End Try
    End Sub

    ''' <summary>
    ''' Handles focus changes made by the user. Focus moves made during LoadTemplates are skipped
    ''' here, because that method loads the template itself.
    ''' </summary>
    Private Sub TemplatesView_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        If _loading Then Return
        LoadSelectedTemplate()
    End Sub

    ''' <summary>
    ''' With no focused data row, the form falls back to a new template. A null qeyd becomes an
    ''' empty note, and aktiv and butun_icazeler pass through SafeBoolean. Setting the
    ''' all-permissions box while _loading is True skips its handler, so the stored ticks are not
    ''' overwritten; UpdatePermissionGridState then applies the grid lock directly.
    ''' </summary>
    Private Sub LoadSelectedTemplate()
        Dim row = TryCast(TemplatesView.GetFocusedRow(), DataRowView)
        If row Is Nothing Then
            StartNewTemplate()
            Return
        End If

        _loading = True
        Try
            _selectedTemplateId = Convert.ToInt32(row("id"))
            NameTextEdit.EditValue = Convert.ToString(row("sablon_adi"))
            NoteMemoEdit.EditValue = If(row("qeyd") Is DBNull.Value, "", Convert.ToString(row("qeyd")))
            ActiveCheckEdit.Checked = SafeBoolean(row("aktiv"))
            AllPermissionsCheckEdit.Checked = SafeBoolean(row("butun_icazeler"))
            PermissionsGrid.DataSource = PermissionTemplateService.GetTemplatePermissions(_selectedTemplateId)
            ConfigurePermissionColumns()
            UpdatePermissionGridState()
            UpdateToggleActiveButton()
        Finally
            _loading = False
        End Try
    End Sub

    ''' <summary>
    ''' Resets the editors to a new template: id 0, active, not all-permissions. It loads the
    ''' permission rows for id 0, and Save later sends them with id 0. The toggle button ends up
    ''' disabled because the id is 0.
    ''' </summary>
    Private Sub StartNewTemplate()
        _loading = True
        Try
            _selectedTemplateId = 0
            NameTextEdit.EditValue = ""
            NoteMemoEdit.EditValue = ""
            ActiveCheckEdit.Checked = True
            AllPermissionsCheckEdit.Checked = False
            PermissionsGrid.DataSource = PermissionTemplateService.GetTemplatePermissions(0)
            ConfigurePermissionColumns()
            UpdatePermissionGridState()
            UpdateToggleActiveButton()
            NameTextEdit.Focus()
        Finally
            _loading = False
        End Try
    End Sub

    Private Sub NewButton_Click(sender As Object, e As EventArgs)
        ' Focus is moved off the template rows, so clicking the previously focused row later
        ' raises FocusedRowChanged and reloads that template.
        TemplatesView.ClearSelection()
        TemplatesView.FocusedRowHandle = GridControl.InvalidRowHandle
        StartNewTemplate()
    End Sub

    ''' <summary>
    ''' CloseEditor and UpdateCurrentRow commit a check box that is still being edited into the
    ''' DataTable, so the last tick is included when the table is read. Convert.ToString turns an
    ''' empty EditValue into "". The returned id is reloaded and focused, so a new template becomes
    ''' the selected one under its real id. Any exception shows a message and leaves the editors as
    ''' they were.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs)
        Try
            PermissionsView.CloseEditor()
            PermissionsView.UpdateCurrentRow()

            Dim table = TryCast(PermissionsGrid.DataSource, DataTable)
            Dim templateId = PermissionTemplateService.SaveTemplate(
                _selectedTemplateId,
                Convert.ToString(NameTextEdit.EditValue),
                Convert.ToString(NoteMemoEdit.EditValue),
                ActiveCheckEdit.Checked,
                AllPermissionsCheckEdit.Checked,
                table)

            LoadTemplates(templateId)
            MessageBox.Show("Sablon saxlandi.", "Icaze sablonlari", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Sablonu saxlamaq mumkun olmadi: " & ex.Message, "Icaze sablonlari", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The new state is the opposite of what the Aktiv box shows. Example: with the box checked,
    ''' newActiveState is False and the prompt asks to make the template passive. After Yes, the
    ''' reload replaces any unsaved editor changes with the stored values and updates the button
    ''' text.
    ''' </summary>
    Private Sub ToggleActiveButton_Click(sender As Object, e As EventArgs)
        Try
            If _selectedTemplateId <= 0 Then Return
            Dim newActiveState = Not ActiveCheckEdit.Checked
            Dim prompt = If(newActiveState, "Sablon aktiv edilsin?", "Sablon passiv edilsin?")
            If MessageBox.Show(prompt, "Icaze sablonlari", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return

            PermissionTemplateService.SetTemplateActive(_selectedTemplateId, newActiveState)
            LoadTemplates(_selectedTemplateId)
        Catch ex As Exception
            MessageBox.Show("Sablon statusunu deyismek mumkun olmadi: " & ex.Message, "Icaze sablonlari", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SelectAllButton_Click(sender As Object, e As EventArgs)
        SetAllPermissions(True)
    End Sub

    ''' <summary>
    ''' Unchecking the flag first fires its handler, which unlocks the grid. Every tick is then
    ''' cleared.
    ''' </summary>
    Private Sub ClearAllButton_Click(sender As Object, e As EventArgs)
        AllPermissionsCheckEdit.Checked = False
        SetAllPermissions(False)
    End Sub

    ''' <summary>
    ''' Checking the box ticks every row and locks the grid. Unchecking it only unlocks the grid,
    ''' and the ticks are kept.
    ''' </summary>
    Private Sub AllPermissionsCheckEdit_CheckedChanged(sender As Object, e As EventArgs)
        If _loading Then Return
        If AllPermissionsCheckEdit.Checked Then SetAllPermissions(True)
        UpdatePermissionGridState()
    End Sub

    ''' <summary>
    ''' Writes straight into the DataTable, so the grid's CellValueChanged does not fire and
    ''' UpdatePermissionSelection is not called for these rows. It does nothing when the source is
    ''' not a DataTable or has no icazelidir column.
    ''' </summary>
    Private Sub SetAllPermissions(allowed As Boolean)
        Dim table = TryCast(PermissionsGrid.DataSource, DataTable)
        If table Is Nothing OrElse Not table.Columns.Contains("icazelidir") Then Return

        For Each row As DataRow In table.Rows
            row("icazelidir") = allowed
        Next
        PermissionsView.RefreshData()
    End Sub

    ''' <summary>
    ''' While the all-permissions box is checked, single ticks cannot be changed. Clear stays
    ''' enabled because it is the way out of that state: it unchecks the flag.
    ''' </summary>
    Private Sub UpdatePermissionGridState()
        PermissionsGrid.Enabled = Not AllPermissionsCheckEdit.Checked
        ClearAllButton.Enabled = True
        SelectAllButton.Enabled = Not AllPermissionsCheckEdit.Checked
    End Sub

    ''' <summary>
    ''' The button text follows the Aktiv box as shown, matching the state ToggleActiveButton_Click
    ''' will flip.
    ''' </summary>
    Private Sub UpdateToggleActiveButton()
        ToggleActiveButton.Enabled = _selectedTemplateId > 0
        ToggleActiveButton.Text = If(ActiveCheckEdit.Checked, "Passiv et", "Aktiv et")
    End Sub

    ''' <summary>
    ''' Nothing, DBNull and values Convert.ToBoolean cannot read all become False. For example, 1
    ''' gives True, "true" gives True, and "abc" throws inside and gives False.
    ''' </summary>
    Private Shared Function SafeBoolean(value As Object) As Boolean
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then Return False
            Return Convert.ToBoolean(value)
        Catch
            Return False
        End Try
    End Function
End Class
