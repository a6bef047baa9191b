Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

''' <summary>
''' Edits one user's rights through two stores kept in step: the legacy row in the selahiyetler
''' table, shown as check boxes bound by the designer, and a canonical permission table from
''' MobilePermissionManagementService that holds desktop and mobile rows and feeds the mobile tab.
''' The constructor builds the extra editors and the mobile tab, and LoadUserPermissions must then
''' be called to fill both stores; until it runs, _userId is empty and the mobile and template
''' features stay idle. Quick setups and templates write into the canonical table and copy its
''' values back into the legacy row, while saving first copies the desktop check boxes into the
''' canonical table so both sides are written together. Every entry point that changes data checks
''' CanModifyCurrentUser, and ApplyProtectedAdminState disables the inputs for the protected
''' account.
''' </summary>
Public Class selahiyetlerform
    Private _editorMode As PermissionEditorMode = PermissionEditorMode.None
    ''' <summary>
    ''' Empty until LoadUserPermissions sets it, and every loading, saving and template path tests
    ''' HasValue first, so a form shown without a user never reaches the database through the
    ''' canonical service.
    ''' </summary>
    Private _userId As Integer?
    ''' <summary>
    ''' Shared by the mobile grid (through a DataView), the summary, the quick setups, the templates
    ''' and the save. Nothing means it was never loaded or the last load failed, and then the save
    ''' falls back to writing only the legacy tables.
    ''' </summary>
    Private _canonicalPermissions As DataTable
    ''' <summary>
    ''' Re-entrancy guard for MobilePermissionsView_CellValueChanged, set while the service and grid
    ''' refresh rewrite the shared table.
    ''' </summary>
    Private _updatingMobilePermissions As Boolean
    Private TemplateCaptionLabel As DevExpress.XtraEditors.LabelControl
    Private TemplateLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Private TemplateApplyButton As DevExpress.XtraEditors.SimpleButton
    Private MobilePermissionsTab As DevExpress.XtraTab.XtraTabPage
    Private MobilePermissionsGrid As DevExpress.XtraGrid.GridControl
    Private MobilePermissionsView As DevExpress.XtraGrid.Views.Grid.GridView
    Private MobilePermissionsStatus As DevExpress.XtraEditors.LabelControl
    Private MobilePermissionsRetryButton As DevExpress.XtraEditors.SimpleButton
    Private MobilePermissionSummary As DevExpress.XtraEditors.LabelControl
    Private MobileFullAccessButton As DevExpress.XtraEditors.SimpleButton
    Private MobileProfitHiddenButton As DevExpress.XtraEditors.SimpleButton
    Private MobileClearButton As DevExpress.XtraEditors.SimpleButton
    Private MobileAdvancedButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Starts False, so the mobile grid is hidden until the toggle button is pressed.
    ''' </summary>
    Private _mobileAdvancedVisible As Boolean

    Public Sub New()

        InitializeComponent()
        ' Runs before the editor steps because those steps bind to, and scan, the selahiyetler
        ' columns as they stand after this call.
        ConfigurePermissionDataSet()
        ' Must come before EnsureMissingPermissionEditors: once this editor is bound to
        ' satisalisqiymetgorme, that column is among the bound codes and no second editor is
        ' generated for it.
        EnsureMainWarehousePermissions()
        EnsureMissingPermissionEditors()
        ConfigureMobilePermissionEditor()
        ConfigurePermissionTemplateControls()
        ConfigureFormLayout()
        ' The minimum and starting sizes are larger than the designer's client size, and the
        ' bottom-anchored buttons and template controls move down with the form's bottom edge.
        Me.MinimumSize = New Size(1000, 680)
        Me.Size = New Size(1200, 780)
    End Sub

    Private Sub ConfigureFormLayout()
        ' Bottom-left anchoring keeps Saxla and Çıxış at a fixed distance from the form's bottom
        ' edge when the constructor enlarges the form.
        SimpleButton1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        SimpleButton2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        SimpleButton1.Size = New Size(110, 38)
        SimpleButton2.Size = New Size(110, 38)
        SimpleButton1.Location = New Point(12, 506)
        SimpleButton2.Location = New Point(132, 506)
        SimpleButton1.Font = New Font("Tahoma", 10.5!, FontStyle.Bold)
        SimpleButton2.Font = New Font("Tahoma", 10.5!, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Order matters. The legacy row is filled first, then the canonical table is loaded without a
    ''' popup, then the templates are loaded, and ApplyProtectedAdminState comes last because it
    ''' ANDs with the Enabled states those steps have just set and reads whether the canonical table
    ''' loaded.
    ''' </summary>
    Public Sub LoadUserPermissions(userId As Integer, userName As String)
        _editorMode = PermissionEditorMode.User
        _userId = userId
        ' The text is replaced on every call, which drops any earlier protected suffix before
        ' ApplyProtectedAdminState adds it again if needed.
        LabelControl1.Text = userName & " adli istifadecinin ferdi selahiyyetleri"
        SelahiyetlerTableAdapter.FillBy(Setistifadeciler.selahiyetler, userId)
        LoadCanonicalPermissions(False)
        LoadPermissionTemplates()
        ApplyProtectedAdminState()
    End Sub

    Private Sub SelahiyetlerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The templates reload when the form is shown, so a LoadUserPermissions call made before Show
    ''' has its lookup refilled here, and the apply button is re-evaluated against _userId and
    ''' CanModifyCurrentUser.
    ''' </summary>
    Private Sub selahiyetlerform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadPermissionTemplates()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Blocks the protected account even if the button somehow reaches this point while
            ' enabled.
            If Not CanModifyCurrentUser(True) Then
                Exit Sub
            End If

            ' Validate pushes the value of the editor being edited into the bound row, and EndEdit
            ' then commits the row, so the last ticked box is not lost.
            MyBase.Validate()
            OptionalPermissionCatalog.SynchronizeAliasValues(TryCast(SelahiyetlerBindingSource.Current, DataRowView))
            SelahiyetlerBindingSource.EndEdit()
            If _canonicalPermissions IsNot Nothing AndAlso _userId.HasValue Then
                ' Desktop check boxes win over the canonical desktop rows, so changes made on the
                ' first two tabs are in the table handed to the service.
                SyncLegacyPermissionsToCanonical()
                MobilePermissionManagementService.SaveUserPermissions(_userId.Value, _canonicalPermissions)
                ' The service saves both kinds of permission, so the legacy table's pending
                ' changes are accepted locally instead of being written again through the
                ' TableAdapterManager. Both stores are then reloaded from the database so the
                ' screen shows what was stored.
                Setistifadeciler.selahiyetler.AcceptChanges()
                SelahiyetlerTableAdapter.FillBy(Setistifadeciler.selahiyetler, _userId.Value)
                LoadCanonicalPermissions(False)
                MessageBox.Show("Masaüstü və mobil icazələr birlikdə saxlanıldı.", "Səlahiyyətlər", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' Fallback when the canonical table is unavailable: only the legacy selahiyetler
                ' rows are written, and mobile rights stay as they are in the database.
                TableAdapterManager.UpdateAll(Setistifadeciler)
                MessageBox.Show("Masaüstü icazələr saxlanıldı. Mobil icazələr verilənlər bazasından yüklənmədiyi üçün dəyişdirilmədi.", "Səlahiyyətlər", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' Only the outer exception message is shown here, unlike the mobile load path, which
            ' digs down to the innermost one.
            MessageBox.Show("Selahiyyetleri saxlamaq mumkun olmadi: " & ex.Message, "Selahiyyetler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Closing writes nothing, so unsaved edits in the bound row and the canonical table
            ' are discarded.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EnsureMainWarehousePermissions()
        ' The early return stops a second call from adding a duplicate editor and binding.
        If CheckEditSatisAlisQiymetGorme IsNot Nothing Then Return
        CheckEditSatisAlisQiymetGorme = CreatePermissionCheckEdit(
            "CheckEditSatisAlisQiymetGorme",
            PermissionTemplateService.GetPermissionCaption("satisalisqiymetgorme"),
            341)
        CheckEditSatisAlisQiymetGorme.TabIndex = 36
        BindPermission(CheckEditSatisAlisQiymetGorme, "satisalisqiymetgorme")
        XtraTabPage2.Controls.Add(CheckEditSatisAlisQiymetGorme)
    End Sub

    Private Sub EnsureMissingPermissionEditors()
        ' Collects the columns already bound by any CheckEdit, both from the designer and from
        ' EnsureMainWarehousePermissions, so each column gets at most one editor.
        Dim boundCodes = GetBoundPermissionCodes(Me)
        Dim pageOnePermissions As New List(Of DataColumn)
        Dim pageTwoPermissions As New List(Of DataColumn)

        For Each column As DataColumn In Setistifadeciler.selahiyetler.Columns
            ' Only Boolean columns are permissions. Ids, names and other typed columns of the row
            ' are never given check boxes.
            If column.DataType IsNot GetType(Boolean) Then
                Continue For
            End If
            ' Alias columns are skipped because OptionalPermissionCatalog.SynchronizeAliasValues
            ' keeps them in step with other columns before save and after templates.
            If boundCodes.Contains(column.ColumnName) OrElse OptionalPermissionCatalog.IsAliasColumn(column.ColumnName) Then
                Continue For
            End If

            ' Mobile access is represented by the canonical permission system.
            ' Keep the legacy desktop form focused on desktop permissions to
            ' avoid duplicate/confusing controls.
            If column.ColumnName.StartsWith("mobil", StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If

            ' The match ignores case. A leftover Boolean column whose name starts with "p" or "P"
            ' goes to the first tab with the point-of-sale rights, and every other one goes to the
            ' second tab.
            If column.ColumnName.StartsWith("p", StringComparison.OrdinalIgnoreCase) Then
                pageOnePermissions.Add(column)
            Else
                pageTwoPermissions.Add(column)
            End If
        Next

        AddPermissionEditors(XtraTabPage1, pageOnePermissions)
        AddPermissionEditors(XtraTabPage2, pageTwoPermissions)
    End Sub

    ''' <summary>
    ''' Appends one bound check box per column below the parent's existing check boxes, 25 pixels
    ''' apart, in the order of the table's columns. A null parent or an empty list adds nothing.
    ''' </summary>
    Private Sub AddPermissionEditors(parent As Control, permissions As IList(Of DataColumn))
        If parent Is Nothing OrElse permissions Is Nothing OrElse permissions.Count = 0 Then
            Return
        End If

        ' On the second tab the lowest existing editor is the one at 341 with the designer's
        ' 19-pixel height, so its bottom is 360 and the first generated editor goes at 366, then
        ' 391 and 416.
        Dim top As Integer = GetNextPermissionTop(parent)

        For Each permission As DataColumn In permissions
            Dim columnName As String = permission.ColumnName
            Dim permissionEditor = CreatePermissionCheckEdit(
                "CheckEditPermission_" & columnName,
                PermissionTemplateService.GetPermissionCaption(columnName),
                top)

            BindPermission(permissionEditor, columnName)
            parent.Controls.Add(permissionEditor)
            top += 25
        Next

        Dim tab = TryCast(parent, DevExpress.XtraTab.XtraTabPage)
        If tab IsNot Nothing Then
            ' AutoScroll lets editors generated below the visible area of a tab page still be
            ' reached.
            tab.AutoScroll = True
        End If
    End Sub

    ''' <summary>
    ''' Returns 6 pixels below the lowest direct CheckEdit child, or 16 when there is none. Nested
    ''' controls and controls of other types are ignored.
    ''' </summary>
    Private Shared Function GetNextPermissionTop(parent As Control) As Integer
        Dim top As Integer = 16

        For Each child As Control In parent.Controls
            If TypeOf child Is CheckEdit Then
                top = Math.Max(top, child.Bottom + 6)
            End If
        Next

        Return top
    End Function

    ''' <summary>
    ''' Builds the third tab in code. A status row 38 pixels high holds the message and the retry
    ''' button, a 126-pixel quick panel holds the preset buttons and the summary, and the grid fills
    ''' the remaining height.
    ''' </summary>
    Private Sub ConfigureMobilePermissionEditor()
        MobilePermissionsTab = New DevExpress.XtraTab.XtraTabPage() With {
            .Name = "XtraTabPageMobilIcazeler",
            .Text = "Mobil icazələr"
        }

        Dim root As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(8)
        }
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 38))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 126))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Dim statusPanel As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1
        }
        statusPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        ' The retry button keeps a fixed 115-pixel column, and the status text takes the rest of
        ' the width.
        statusPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 115))
        MobilePermissionsStatus = New LabelControl With {
            .Dock = DockStyle.Fill,
            .Text = "Bu bölmə mobil tətbiq icazələrini idarə edir.",
            .AutoSizeMode = LabelAutoSizeMode.Vertical
        }
        MobilePermissionsRetryButton = New SimpleButton With {
            .Dock = DockStyle.Fill,
            .Text = "Yenidən yoxla"
        }
        AddHandler MobilePermissionsRetryButton.Click, AddressOf MobilePermissionsRetryButton_Click
        statusPanel.Controls.Add(MobilePermissionsStatus, 0, 0)
        statusPanel.Controls.Add(MobilePermissionsRetryButton, 1, 0)
        root.Controls.Add(statusPanel, 0, 0)

        Dim quickPanel As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .Padding = New Padding(10),
            .BackColor = Color.FromArgb(243, 248, 255)
        }
        quickPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 62))
        quickPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        ' Without wrapping, the four preset buttons stay on one row and AutoScroll gives a
        ' horizontal scrollbar when the tab is narrower than their combined widths.
        Dim quickFlow As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .WrapContents = False,
            .AutoScroll = True,
            .Padding = New Padding(0, 3, 0, 3)
        }

        MobileProfitHiddenButton = CreateMobileQuickButton("Tam giriş, mənfəət gizli", 260, Color.FromArgb(15, 118, 110))
        MobileFullAccessButton = CreateMobileQuickButton("Bütün icazələri aç", 205, Color.FromArgb(29, 78, 216))
        MobileClearButton = CreateMobileQuickButton("Hamısını bağla", 175, Color.FromArgb(100, 116, 139))
        MobileAdvancedButton = CreateMobileQuickButton("Fərdi seçimləri aç", 205, Color.FromArgb(71, 85, 105))

        AddHandler MobileProfitHiddenButton.Click,
            Sub(sender, e) ApplyMobileQuickSetup(MobilePermissionQuickSetup.FullWithoutSensitive)
        AddHandler MobileFullAccessButton.Click,
            Sub(sender, e) ApplyMobileQuickSetup(MobilePermissionQuickSetup.FullAccess)
        AddHandler MobileClearButton.Click,
            Sub(sender, e) ApplyMobileQuickSetup(MobilePermissionQuickSetup.None)
        AddHandler MobileAdvancedButton.Click, AddressOf ToggleMobileAdvancedEditor

        quickFlow.Controls.AddRange(New Control() {
            MobileProfitHiddenButton,
            MobileFullAccessButton,
            MobileClearButton,
            MobileAdvancedButton
        })

        MobilePermissionSummary = New LabelControl With {
            .Dock = DockStyle.Fill,
            .Text = "İcazələr yükləndikdən sonra nəticə burada görünəcək.",
            .AutoSizeMode = LabelAutoSizeMode.Vertical,
            .Padding = New Padding(2, 7, 2, 0)
        }
        MobilePermissionSummary.Appearance.Font = New Font("Tahoma", 10.5!, FontStyle.Bold)

        quickPanel.Controls.Add(quickFlow, 0, 0)
        quickPanel.Controls.Add(MobilePermissionSummary, 0, 1)
        root.Controls.Add(quickPanel, 0, 1)

        MobilePermissionsGrid = New DevExpress.XtraGrid.GridControl() With {
            .Dock = DockStyle.Fill
        }
        MobilePermissionsView = New DevExpress.XtraGrid.Views.Grid.GridView(MobilePermissionsGrid)
        ' The grid stays unbound here and gets its data and columns only when
        ' LoadCanonicalPermissions succeeds.
        MobilePermissionsGrid.MainView = MobilePermissionsView
        MobilePermissionsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {MobilePermissionsView})
        AddHandler MobilePermissionsView.CellValueChanged, AddressOf MobilePermissionsView_CellValueChanged

        Dim gridHost As New DevExpress.XtraEditors.PanelControl() With {.Dock = DockStyle.Fill}
        gridHost.Controls.Add(MobilePermissionsGrid)
        root.Controls.Add(gridHost, 0, 2)

        ' Applies the initial hidden state and the button caption before the tab is shown.
        UpdateMobileAdvancedVisibility()
        MobilePermissionsTab.Controls.Add(root)
        ' Added after the two designer pages, so the mobile tab is always the third one.
        XtraTabControl1.TabPages.Add(MobilePermissionsTab)
    End Sub

    Private Shared Function CreateMobileQuickButton(caption As String, width As Integer, backColor As Color) As DevExpress.XtraEditors.SimpleButton
        Dim quickButton As New DevExpress.XtraEditors.SimpleButton() With {
            .Text = caption,
            .Size = New Size(width, 48),
            .Margin = New Padding(4),
            .AllowFocus = False
        }
        quickButton.Appearance.Font = New Font("Tahoma", 10.5!, FontStyle.Bold)
        quickButton.Appearance.BackColor = backColor
        quickButton.Appearance.ForeColor = Color.White
        ' The Use* option flags are what make the custom back color, fore color and font take
        ' effect over the skin.
        quickButton.Appearance.Options.UseBackColor = True
        quickButton.Appearance.Options.UseForeColor = True
        quickButton.Appearance.Options.UseFont = True
        Return quickButton
    End Function

    Private Sub MobilePermissionsRetryButton_Click(sender As Object, e As EventArgs)
        ' Passing True shows a popup if the load fails again, and the admin state is then
        ' reapplied because the grid and preset buttons depend on whether the canonical table is
        ' now present.
        LoadCanonicalPermissions(True)
        ApplyProtectedAdminState()
    End Sub

    Private Sub ApplyMobileQuickSetup(setup As MobilePermissionQuickSetup)
        ' Does nothing for the protected account or when the canonical table has not loaded.
        If Not CanModifyCurrentUser(True) OrElse _canonicalPermissions Is Nothing Then
            Return
        End If

        MobilePermissionManagementService.ApplyQuickSetup(_canonicalPermissions, setup)
        ' Copies the new values into the legacy row as well, so desktop check boxes that share a
        ' code with a canonical row show the change at once and Save, which copies desktop boxes
        ' back over canonical rows, keeps it.
        SyncCanonicalPermissionsToLegacy()
        MobilePermissionsView.RefreshData()
        ' Groups are collapsed again after the refresh, so the preset result is read from the
        ' summary line rather than from the grid.
        MobilePermissionsView.CollapseAllGroups()
        UpdateMobilePermissionSummary()
        MobilePermissionsStatus.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
        MobilePermissionsStatus.Text = "Seçim dəyişdirildi."
    End Sub

    Private Sub ToggleMobileAdvancedEditor(sender As Object, e As EventArgs)
        _mobileAdvancedVisible = Not _mobileAdvancedVisible
        UpdateMobileAdvancedVisibility()
    End Sub

    Private Sub UpdateMobileAdvancedVisibility()
        ' Returns early when called before the grid exists.
        If MobilePermissionsGrid Is Nothing Then
            Return
        End If

        MobilePermissionsGrid.Visible = _mobileAdvancedVisible
        If _mobileAdvancedVisible Then
            MobilePermissionsGrid.BringToFront()
        End If

        If MobileAdvancedButton IsNot Nothing Then
            MobileAdvancedButton.Text = If(_mobileAdvancedVisible, "Fərdi seçimləri bağla", "Fərdi seçimləri aç")
        End If
    End Sub

    ''' <summary>
    ''' Builds one summary line from the canonical table. Every row needs non-null is_mobile and
    ''' icazelidir values, since Convert.ToBoolean throws on DBNull.
    ''' </summary>
    Private Sub UpdateMobilePermissionSummary()
        If MobilePermissionSummary Is Nothing Then
            Return
        End If

        If _canonicalPermissions Is Nothing Then
            MobilePermissionSummary.Text = "İcazələr yüklənməyib."
            Return
        End If

        Dim groupTotal As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Dim groupSelected As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Dim groupTitles As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim sensitiveSelected As Boolean = False
        Dim destructiveTotal As Integer = 0
        Dim destructiveSelected As Integer = 0
        Dim desktopTotal As Integer = 0
        Dim desktopSelected As Integer = 0

        For Each row As DataRow In _canonicalPermissions.Rows
            ' Desktop rows only add to the desktop counts and are left out of the group, sensitive
            ' and destructive figures.
            If Not Convert.ToBoolean(row("is_mobile")) Then
                desktopTotal += 1
                If Convert.ToBoolean(row("icazelidir")) Then
                    desktopSelected += 1
                End If
                Continue For
            End If

            ' Group codes are trimmed and compared without regard to case, and the title kept for
            ' a group is the one on its first row.
            Dim groupCode As String = Convert.ToString(row("group_code")).Trim()
            Dim groupTitle As String = Convert.ToString(row("group_title")).Trim()
            Dim isAllowed As Boolean = Convert.ToBoolean(row("icazelidir"))

            If Not groupTotal.ContainsKey(groupCode) Then
                groupTotal(groupCode) = 0
                groupSelected(groupCode) = 0
                groupTitles(groupCode) = groupTitle
            End If
            groupTotal(groupCode) += 1
            If isAllowed Then
                groupSelected(groupCode) += 1
            End If

            ' Any single allowed row in the mobile_sensitive group is enough to turn the final
            ' flag into the red warning.
            If String.Equals(groupCode, "mobile_sensitive", StringComparison.OrdinalIgnoreCase) AndAlso isAllowed Then
                sensitiveSelected = True
            End If

            If Convert.ToBoolean(row("is_destructive")) Then
                destructiveTotal += 1
                If isAllowed Then
                    destructiveSelected += 1
                End If
            End If
        Next

        Dim parts As New List(Of String)
        ' For example, 12 desktop rows with 9 allowed give "Masaüstü: 9/12", followed by one count
        ' per mobile group.
        parts.Add($"Masaüstü: {desktopSelected}/{desktopTotal}")

        For Each groupCode In groupTotal.Keys
            ' The sensitive group is not listed as a count. It shows up only as the closing
            ' visible or hidden notice.
            If String.Equals(groupCode, "mobile_sensitive", StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If

            parts.Add($"{groupTitles(groupCode)}: {groupSelected(groupCode)}/{groupTotal(groupCode)}")
        Next
        ' Counts only mobile rows marked is_destructive, because desktop rows have already been
        ' skipped by the loop.
        parts.Add($"Silmə imkanları: {destructiveSelected}/{destructiveTotal}")

        parts.Add(If(sensitiveSelected, "MƏNFƏƏT GÖRÜNÜR", "MƏNFƏƏT GİZLİDİR"))
        MobilePermissionSummary.Text = String.Join("   •   ", parts)
        MobilePermissionSummary.Appearance.ForeColor = If(sensitiveSelected,
            Color.Firebrick,
            Color.FromArgb(4, 120, 87))
    End Sub

    ''' <summary>
    ''' Loads the user's canonical table and binds the mobile rows to the grid. It returns False
    ''' without touching any state when no user is set, and on failure it leaves the table Nothing
    ''' so every dependent feature switches off.
    ''' </summary>
    Private Function LoadCanonicalPermissions(showMessage As Boolean) As Boolean
        If Not _userId.HasValue Then
            Return False
        End If

        Try
            Cursor = Cursors.WaitCursor
            MobilePermissionsStatus.Text = "Mobil icazələr verilənlər bazasından yüklənir..."
            ' Disabled for the duration of the load so a second retry cannot start. The Finally
            ' block re-enables it on both outcomes.
            MobilePermissionsRetryButton.Enabled = False
            _canonicalPermissions = MobilePermissionManagementService.LoadUserPermissions(_userId.Value)

            ' The view shares rows with _canonicalPermissions, so ticks made in the grid land
            ' directly in the table that is later saved. Desktop rows stay in the table but are
            ' filtered out of the grid.
            Dim mobileView As New DataView(_canonicalPermissions) With {
                .RowFilter = "is_mobile = true",
                .Sort = "group_order, display_order, title"
            }
            MobilePermissionsGrid.DataSource = mobileView
            ConfigureMobilePermissionColumns()
            UpdateMobilePermissionSummary()
            MobilePermissionsStatus.Appearance.ForeColor = Color.FromArgb(15, 118, 110)
            MobilePermissionsStatus.Text = $"Bu bölmə mobil tətbiq icazələrini idarə edir. {mobileView.Count} mobil icazə verilənlər bazasından yükləndi."
            ' The grid becomes editable only when the user is not the protected account.
            MobilePermissionsGrid.Enabled = CanModifyCurrentUser(False)
            Return True
        Catch ex As Exception
            ' Clearing the table here makes the save take the legacy-only path instead of sending
            ' stale or partial canonical data.
            _canonicalPermissions = Nothing
            MobilePermissionsGrid.DataSource = Nothing
            MobilePermissionsGrid.Enabled = False
            UpdateMobilePermissionSummary()
            MobilePermissionsStatus.Appearance.ForeColor = Color.Firebrick
            ' Shows the innermost exception message. For a database error wrapped by the service,
            ' that is the database's own message.
            MobilePermissionsStatus.Text = "Mobil icazələr yüklənmədi: " & CleanPermissionError(ex)

            If showMessage Then
                MessageBox.Show(MobilePermissionsStatus.Text, "Mobil icazələr", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Return False
        Finally
            MobilePermissionsRetryButton.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Function

    Private Sub ConfigureMobilePermissionColumns()
        ' PopulateColumns creates one column for every field of the view. All are then hidden and
        ' read-only, and only the four wanted ones are shown, with icazelidir the only editable
        ' one.
        MobilePermissionsView.PopulateColumns()
        MobilePermissionsView.OptionsBehavior.Editable = True
        MobilePermissionsView.OptionsSelection.EnableAppearanceFocusedCell = True
        MobilePermissionsView.OptionsView.ShowGroupPanel = False
        MobilePermissionsView.OptionsView.ShowIndicator = False
        MobilePermissionsView.OptionsView.RowAutoHeight = True
        MobilePermissionsView.OptionsFind.AlwaysVisible = True
        MobilePermissionsView.OptionsFind.FindNullPrompt = "Mobil icazələrdə axtar..."
        MobilePermissionsView.OptionsCustomization.AllowColumnMoving = False
        MobilePermissionsView.RowHeight = 34
        MobilePermissionsView.Appearance.Row.Font = New Font("Tahoma", 11.0!, FontStyle.Regular)
        MobilePermissionsView.Appearance.HeaderPanel.Font = New Font("Tahoma", 10.5!, FontStyle.Bold)
        MobilePermissionsView.Appearance.GroupRow.Font = New Font("Tahoma", 11.0!, FontStyle.Bold)

        For Each column As DevExpress.XtraGrid.Columns.GridColumn In MobilePermissionsView.Columns
            column.Visible = False
            column.OptionsColumn.AllowEdit = False
            column.OptionsColumn.ReadOnly = True
        Next

        Dim groupColumn = MobilePermissionsView.Columns.ColumnByFieldName("group_title")
        If groupColumn IsNot Nothing Then
            groupColumn.Caption = "Bölmə"
            ' Grouping by group_title sorts the groups by that title, so within each group rows
            ' follow display_order through the sort index 1 set below.
            groupColumn.GroupIndex = 0
            groupColumn.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        End If

        Dim titleColumn = MobilePermissionsView.Columns.ColumnByFieldName("display_title")
        If titleColumn IsNot Nothing Then
            titleColumn.Caption = "Ekran / əlavə imkan"
            titleColumn.Visible = True
            titleColumn.VisibleIndex = 0
            titleColumn.Width = 310
        End If

        Dim typeColumn = MobilePermissionsView.Columns.ColumnByFieldName("permission_type")
        If typeColumn IsNot Nothing Then
            typeColumn.Caption = "Növ"
            typeColumn.Visible = True
            typeColumn.VisibleIndex = 1
            typeColumn.Width = 115
        End If

        Dim descriptionColumn = MobilePermissionsView.Columns.ColumnByFieldName("description")
        If descriptionColumn IsNot Nothing Then
            descriptionColumn.Caption = "Aktiv etdikdə nə edə biləcək"
            descriptionColumn.Visible = True
            descriptionColumn.VisibleIndex = 2
            descriptionColumn.Width = 470
            descriptionColumn.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        End If

        Dim allowedColumn = MobilePermissionsView.Columns.ColumnByFieldName("icazelidir")
        If allowedColumn IsNot Nothing Then
            allowedColumn.Caption = "Verilsin"
            allowedColumn.Visible = True
            allowedColumn.VisibleIndex = 3
            allowedColumn.Width = 95
            allowedColumn.OptionsColumn.AllowEdit = True
            allowedColumn.OptionsColumn.ReadOnly = False
        End If

        Dim orderColumn = MobilePermissionsView.Columns.ColumnByFieldName("display_order")
        If orderColumn IsNot Nothing Then
            orderColumn.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            orderColumn.SortIndex = 1
        End If

        ' The indexes are set once more after every column is configured, so the final order is
        ' title, type, description and then the Verilsin box, whatever shifts the earlier
        ' assignments caused.
        If allowedColumn IsNot Nothing Then
            allowedColumn.VisibleIndex = 3
        End If
        If descriptionColumn IsNot Nothing Then
            descriptionColumn.VisibleIndex = 2
        End If
        If typeColumn IsNot Nothing Then
            typeColumn.VisibleIndex = 1
        End If
        If titleColumn IsNot Nothing Then
            titleColumn.VisibleIndex = 0
        End If

        MobilePermissionsView.CollapseAllGroups()
        MobilePermissionsView.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Handles only user edits of the icazelidir column. It updates the canonical table alone, and
    ''' the legacy row picks up the change only after the next save and reload.
    ''' </summary>
    Private Sub MobilePermissionsView_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        If _updatingMobilePermissions OrElse _canonicalPermissions Is Nothing OrElse e.Column Is Nothing Then
            Return
        End If

        If e.Column.FieldName <> "icazelidir" Then
            Return
        End If

        ' The row handle is turned into the underlying DataRow of the shared table. Group rows and
        ' invalid handles give Nothing and are ignored.
        Dim row As DataRow = MobilePermissionsView.GetDataRow(e.RowHandle)
        If row Is Nothing Then
            Return
        End If

        Try
            _updatingMobilePermissions = True
            ' The service receives the permission code and the new value and works on the whole
            ' table. The refresh afterwards redraws any rows it changed.
            MobilePermissionManagementService.UpdatePermissionSelection(
                _canonicalPermissions,
                Convert.ToString(row("code")),
                Convert.ToBoolean(row("icazelidir")))
            MobilePermissionsView.RefreshData()
            UpdateMobilePermissionSummary()
        Finally
            ' Cleared in Finally so one failed update does not leave every later grid edit
            ' ignored.
            _updatingMobilePermissions = False
        End Try
    End Sub

    ''' <summary>
    ''' Copies desktop check box values into the canonical desktop rows by matching icaze_kodu to a
    ''' Boolean column of the legacy row. Codes with no such column keep their canonical value, and
    ''' mobile rows are never touched.
    ''' </summary>
    Private Sub SyncLegacyPermissionsToCanonical()
        If _canonicalPermissions Is Nothing Then
            Return
        End If

        Dim currentView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
        If currentView Is Nothing Then
            Return
        End If

        For Each row As DataRow In _canonicalPermissions.Rows
            If Convert.ToBoolean(row("is_mobile")) Then
                Continue For
            End If

            Dim columnName As String = Convert.ToString(row("icaze_kodu"))
            If currentView.Row.Table.Columns.Contains(columnName) AndAlso currentView.Row.Table.Columns(columnName).DataType Is GetType(Boolean) Then
                ' Convert.ToBoolean throws if the legacy cell is DBNull, and the save then stops
                ' in its Catch block before anything is written.
                row("icazelidir") = Convert.ToBoolean(currentView(columnName))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The opposite direction covers every canonical row, mobile ones included. Any legacy Boolean
    ''' column named like a canonical code, such as the mobil columns hidden from the form, is
    ''' overwritten too.
    ''' </summary>
    Private Sub SyncCanonicalPermissionsToLegacy()
        If _canonicalPermissions Is Nothing Then
            Return
        End If

        Dim currentView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
        If currentView Is Nothing Then
            Return
        End If

        For Each row As DataRow In _canonicalPermissions.Rows
            Dim columnName As String = Convert.ToString(row("icaze_kodu"))
            If currentView.Row.Table.Columns.Contains(columnName) AndAlso currentView.Row.Table.Columns(columnName).DataType Is GetType(Boolean) Then
                currentView(columnName) = Convert.ToBoolean(row("icazelidir"))
            End If
        Next
    End Sub

    Private Shared Function CleanPermissionError(exceptionValue As Exception) As String
        Dim current As Exception = exceptionValue
        ' Follows the InnerException chain to its end, so the message of the deepest cause is
        ' returned.
        While current.InnerException IsNot Nothing
            current = current.InnerException
        End While
        Return current.Message
    End Function

    ''' <summary>
    ''' The set ignores case, matching the case-insensitive prefix tests in
    ''' EnsureMissingPermissionEditors.
    ''' </summary>
    Private Shared Function GetBoundPermissionCodes(parent As Control) As HashSet(Of String)
        Dim result As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        CollectBoundPermissionCodes(parent, result)
        Return result
    End Function

    Private Shared Sub CollectBoundPermissionCodes(parent As Control, result As ISet(Of String))
        For Each child As Control In parent.Controls
            Dim checkEditor = TryCast(child, CheckEdit)
            If checkEditor IsNot Nothing Then
                ' Every binding field of a CheckEdit counts, whatever property it is bound to.
                ' Non-CheckEdit controls are only searched for children.
                For Each dataBinding As System.Windows.Forms.Binding In checkEditor.DataBindings
                    Dim columnName = dataBinding.BindingMemberInfo.BindingField
                    If Not String.IsNullOrWhiteSpace(columnName) Then
                        result.Add(columnName)
                    End If
                Next
            End If

            ' Recursion reaches check boxes inside tab pages, which are not direct children of the
            ' form.
            If child.HasChildren Then
                CollectBoundPermissionCodes(child, result)
            End If
        Next
    End Sub

    Private Function CreatePermissionCheckEdit(name As String, caption As String, top As Integer) As DevExpress.XtraEditors.CheckEdit
        Dim permissionEditor As New DevExpress.XtraEditors.CheckEdit
        permissionEditor.Location = New Point(11, top)
        permissionEditor.Name = name
        permissionEditor.Properties.Caption = caption
        ' These editors are wider than the designer's 498 pixels, so longer captions from
        ' GetPermissionCaption fit on one line.
        permissionEditor.Size = New Size(555, 19)
        Return permissionEditor
    End Function

    Private Sub BindPermission(editor As CheckEdit, columnName As String)
        ' The same binding shape as the designer's check boxes: EditValue bound to the column of
        ' the current selahiyetler row, with formatting enabled.
        editor.DataBindings.Add(New Binding("EditValue", Me.SelahiyetlerBindingSource, columnName, True))
    End Sub

    Private Sub ConfigurePermissionDataSet()
        Setistifadeciler.selahiyetler.EnsureOptionalPermissionColumns()
        SelahiyetlerTableAdapter.ConfigureOptionalPermissionColumns()
    End Sub

    Private Sub ConfigurePermissionTemplateControls()
        TemplateCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        ' Placed on the form's bottom row beside the Saxla and Çıxış buttons and anchored the same
        ' way, so all of them move together when the form is resized.
        TemplateCaptionLabel.Location = New System.Drawing.Point(270, 514)
        TemplateCaptionLabel.Name = "TemplateCaptionLabel"
        TemplateCaptionLabel.Text = "Hazır rol:"
        TemplateCaptionLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        TemplateCaptionLabel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left

        TemplateLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        TemplateLookUpEdit.Location = New System.Drawing.Point(350, 510)
        TemplateLookUpEdit.Name = "TemplateLookUpEdit"
        TemplateLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {
            New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        TemplateLookUpEdit.Properties.DisplayMember = "sablon_adi"
        ' The lookup shows sablon_adi but stores the template id, which GetSelectedTemplateId
        ' later converts.
        TemplateLookUpEdit.Properties.ValueMember = "id"
        TemplateLookUpEdit.Properties.NullText = "Hazır rol seçilməyib"
        TemplateLookUpEdit.Properties.ShowHeader = False
        TemplateLookUpEdit.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sablon_adi", "Hazır rol"))
        TemplateLookUpEdit.Size = New System.Drawing.Size(280, 28)
        TemplateLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        TemplateLookUpEdit.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left

        TemplateApplyButton = New DevExpress.XtraEditors.SimpleButton()
        TemplateApplyButton.Location = New System.Drawing.Point(646, 506)
        TemplateApplyButton.Name = "TemplateApplyButton"
        TemplateApplyButton.Size = New System.Drawing.Size(140, 34)
        TemplateApplyButton.Text = "Rolu tətbiq et"
        TemplateApplyButton.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        TemplateApplyButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left

        AddHandler TemplateApplyButton.Click, AddressOf TemplateApplyButton_Click

        Me.Controls.Add(TemplateCaptionLabel)
        Me.Controls.Add(TemplateLookUpEdit)
        Me.Controls.Add(TemplateApplyButton)
    End Sub

    Private Sub LoadPermissionTemplates()
        If TemplateLookUpEdit Is Nothing Then
            Return
        End If

        Dim templates = PermissionTemplateService.GetActiveTemplates(True)
        TemplateLookUpEdit.Properties.DataSource = templates
        ' Resets the selection each time the list is loaded, so no earlier choice carries over.
        TemplateLookUpEdit.EditValue = 0

        ' The controls need more than one template row. A list with a single row leaves both the
        ' lookup and the apply button disabled.
        Dim hasTemplate = templates.Rows.Count > 1
        TemplateLookUpEdit.Enabled = hasTemplate
        TemplateApplyButton.Enabled = hasTemplate AndAlso _userId.HasValue AndAlso CanModifyCurrentUser(False)
    End Sub

    Private Function GetSelectedTemplateId() As Integer
        If TemplateLookUpEdit Is Nothing Then
            Return 0
        End If

        ' Returns 0 when the lookup does not exist. Otherwise the conversion of EditValue is left
        ' to PermissionTemplateService.
        Return PermissionTemplateService.TryGetTemplateId(TemplateLookUpEdit.EditValue)
    End Function

    Private Sub TemplateApplyButton_Click(sender As Object, e As EventArgs)
        Try
            If Not CanModifyCurrentUser(True) Then
                Exit Sub
            End If

            Dim permissionView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If permissionView Is Nothing Then
                Exit Sub
            End If

            Dim templateId = GetSelectedTemplateId()
            ' With the reset value 0, or any other non-positive id, the click does nothing and
            ' shows no message.
            If templateId <= 0 Then
                Exit Sub
            End If

            Dim answer = MessageBox.Show(
                "Seçilmiş hazır rol cari icazələri dəyişəcək. Sonra 'Saxla' düyməsini basın. Davam edilsin?",
                "Hazır rol",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Question)
            If answer <> DialogResult.Yes Then
                Exit Sub
            End If

            ' When the canonical table is loaded, the template goes through it and is copied on to
            ' the legacy row, so the desktop and mobile tabs both change. Otherwise the template
            ' is applied to the legacy row alone.
            If _canonicalPermissions IsNot Nothing Then
                Dim templatePermissions = MobilePermissionManagementService.LoadTemplatePermissions(templateId)
                MobilePermissionManagementService.CopyPermissionValues(_canonicalPermissions, templatePermissions)
                SyncCanonicalPermissionsToLegacy()
                MobilePermissionsView.RefreshData()
                MobilePermissionsView.CollapseAllGroups()
                UpdateMobilePermissionSummary()
            Else
                PermissionTemplateService.ApplyTemplateToPermissionRow(templateId, permissionView)
            End If
            OptionalPermissionCatalog.SynchronizeAliasValues(permissionView)
            ' ResetCurrentItem makes the bound check boxes re-read the row changed in code.
            ' Nothing is written to the database until Saxla is pressed.
            SelahiyetlerBindingSource.ResetCurrentItem()

            MessageBox.Show("Hazır rol tətbiq olundu. Dəyişikliyi saxlamaq üçün 'Saxla' düyməsini basın.", "Hazır rol", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Hazır rolu tətbiq etmək mümkün olmadı: " & ex.Message, "Hazır rol", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only the account with id 1 is refused. With no user loaded the result is True, so callers
    ''' that also need data check _userId or the canonical table themselves.
    ''' </summary>
    Private Function CanModifyCurrentUser(showMessage As Boolean) As Boolean
        If _userId.HasValue AndAlso _userId.Value = 1 Then
            If showMessage Then
                MessageBox.Show("Id 1 olan Admin istifadecinin selahiyyetleri deyisdirile bilmez.", "Selahiyyetler", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End If

        Return True
    End Function

    Private Sub ApplyProtectedAdminState()
        Dim canModify = CanModifyCurrentUser(False)
        ' Covers every CheckEdit on the form, the ones added in code included, because the walk
        ' goes through tab pages recursively.
        SetPermissionInputsEnabled(Me, canModify)
        SimpleButton1.Enabled = canModify
        If TemplateLookUpEdit IsNot Nothing Then
            ' The template controls are ANDed with their current state, so this method can only
            ' disable them. Enabling is left to LoadPermissionTemplates.
            TemplateLookUpEdit.Enabled = TemplateLookUpEdit.Enabled AndAlso canModify
        End If
        If TemplateApplyButton IsNot Nothing Then
            TemplateApplyButton.Enabled = TemplateApplyButton.Enabled AndAlso canModify
        End If
        If MobilePermissionsGrid IsNot Nothing Then
            MobilePermissionsGrid.Enabled = canModify AndAlso _canonicalPermissions IsNot Nothing
        End If
        Dim canUseMobileButtons As Boolean = canModify AndAlso _canonicalPermissions IsNot Nothing
        If MobileProfitHiddenButton IsNot Nothing Then
            MobileProfitHiddenButton.Enabled = canUseMobileButtons
        End If
        If MobileFullAccessButton IsNot Nothing Then
            MobileFullAccessButton.Enabled = canUseMobileButtons
        End If
        If MobileClearButton IsNot Nothing Then
            MobileClearButton.Enabled = canUseMobileButtons
        End If
        If MobileAdvancedButton IsNot Nothing Then
            ' Depends only on whether the canonical table loaded, so the grid can still be shown
            ' for the protected account, though it stays disabled.
            MobileAdvancedButton.Enabled = _canonicalPermissions IsNot Nothing
        End If

        ' The EndsWith check stops a retry from adding the suffix a second time.
        If Not canModify AndAlso Not LabelControl1.Text.EndsWith(" - deyisdirile bilmez") Then
            LabelControl1.Text &= " - deyisdirile bilmez"
        End If
    End Sub

    ''' <summary>
    ''' Only CheckEdit controls change state. Buttons, the lookup and the grid are handled
    ''' separately by the caller.
    ''' </summary>
    Private Sub SetPermissionInputsEnabled(parent As Control, enabled As Boolean)
        For Each child As Control In parent.Controls
            If TypeOf child Is CheckEdit Then
                child.Enabled = enabled
            End If

            If child.HasChildren Then
                SetPermissionInputsEnabled(child, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' None until LoadUserPermissions switches the form to User.
    ''' </summary>
    Private Enum PermissionEditorMode
        None
        User
    End Enum
End Class
