Imports DevExpress.Utils
Imports System.Data.SqlClient
''' <summary>
''' Drives the product list: it fills the grid from the product list table, applies the user's
''' permissions to columns and menu items, and restores or saves the grid layout in an XML file. A
''' collapsible side panel shows a stock summary for the focused product. A 220 ms timer reloads
''' that panel, so quick moves through the grid trigger only one load. EnsureDataLoaded must run
''' first: it loads settings and permissions, then calls Yukle and Gridyukle and sets IsDataLoaded,
''' which later refreshes check. Deletes and deactivations run through RunWithAuditSession, and
''' edit, label, scale and movement actions open other forms for the focused row.
''' </summary>
Public Class stoklarcontrol
    ''' <summary>
    ''' A relative path, so the layout file is resolved against the process's current directory.
    ''' Gridyukle reads it; Layoutsaxla writes it; the permission code deletes it.
    ''' </summary>
    Dim stoksiyahi As String = "xml\stoksiyahi.xml"
    ''' <summary>
    ''' Starts as True until ApplyProductPriceColumnPermission sets it. Layoutsaxla reads it to
    ''' decide whether to save the layout or delete the file.
    ''' </summary>
    Private _canViewAndEditProductPrices As Boolean = True
    Public Sub New()
        InitializeComponent()
        ' Both run after InitializeComponent because they regroup and move controls the designer
        ' has just created.
        ConfigureModernProductMenu()
        ConfigureMovementDetailPanel()
    End Sub

    Private Sub ConfigureModernProductMenu()
        ' Styles the header button that opens the context menu; SimpleButton2_Click shows the menu
        ' anchored to it.
        ModernContextMenuStyle.ConfigureMenuButton(SimpleButton2, "Məhsul menyusu", 154)
        SimpleButton2.Location = New Point(229, 17)

        ' Groups the product information items under one titled section so the top level of the
        ' menu stays short.
        Dim productActions = ModernContextMenuStyle.CreateSection(
            "Məhsul məlumatları",
            ŞəkiləBaxToolStripMenuItem,
            QiymətGörToolStripMenuItem,
            QiymətTarixcəToolStripMenuItem,
            QiymətGörEkranıToolStripMenuItem,
            HərəkətlərnəBaxmaqToolStripMenuItem,
            MəhsulHərəkətToplamlarıToolStripMenuItem)

        Dim listActions = ModernContextMenuStyle.CreateSection(
            "Siyahı və çıxarış",
            ToolStripMenuItem5,
            GörünüşüÇapEtToolStripMenuItem,
            GörünüşüSaxlaToolStripMenuItem,
            SəhfəniYeniləToolStripMenuItem)

        ' The menu is cleared and rebuilt, so any designer item not listed below no longer appears
        ' at the top level.
        ContextMenuStrip1.Items.Clear()
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {
            ToolStripMenuItem1,
            ToolStripMenuItem2,
            MiqdarDüzəlişToolStripMenuItem,
            New ToolStripSeparator(),
            productActions,
            ToolStripMenuItem4,
            listActions,
            EtiketToolStripMenuItem,
            New ToolStripSeparator(),
            SilməkToolStripMenuItem
        })
        ' Applies the shared menu styling after the items are in place, so the styling covers the
        ' final item list.
        ModernContextMenuStyle.Apply(ContextMenuStrip1, 320)
    End Sub

    ''' <summary>
    ''' Opens the connection only if it is closed, and closes it afterwards only if it opened it
    ''' here. A caller's already-open connection stays open. The audit context is set on the open
    ''' connection before the action runs, so each delete or update passed in runs inside that
    ''' session.
    ''' </summary>
    Private Sub RunWithAuditSession(connection As SqlConnection, action As Action)
        Dim openedConnection = connection.State <> ConnectionState.Open
        If openedConnection Then connection.Open()
        Try
            AuditSessionContext.SetForOpenConnection(connection)
            action.Invoke()
        Finally
            If openedConnection Then connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs before EnsureDataLoaded has loaded permissions, so canViewStockSummary is still False
    ''' here and RestoreMovementPanelState hides the toggle button and keeps the panel collapsed.
    ''' Errors are swallowed, so a failure here leaves the control shown without the panel state.
    ''' </summary>
    Private Sub stoklarcontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GridControl1.ForceInitialize()
            GridView1.OptionsView.ShowColumnHeaders = True
            RestoreMovementPanelState()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' movementSplit and the other controls below are built in code rather than by the designer, so
    ''' every method that uses them first checks them for Nothing.
    ''' </summary>
    Private movementSplit As SplitContainer
    Private movementHost As Panel
    Private movementDetail As StockMovementDetailPanel
    Private movementToggleButton As DevExpress.XtraEditors.SimpleButton
    Private movementLoadTimer As Timer
    ''' <summary>
    ''' Set while code changes the splitter position, so MovementSplit_SplitterMoved does not store
    ''' that position as the user's chosen width.
    ''' </summary>
    Private restoringMovementPanelState As Boolean
    ''' <summary>
    ''' Set only through ApplyStockSummaryPermission, from the balance-visibility permission.
    ''' </summary>
    Private canViewStockSummary As Boolean

    ''' <summary>
    ''' Moves the grid into the left side of a split container. The right side holds the detail
    ''' panel, is fixed in width and starts collapsed. The host panel is padded at the top by the
    ''' header's height, and the header is brought to the front, so the split sits below the search
    ''' bar.
    ''' </summary>
    Private Sub ConfigureMovementDetailPanel()
        movementSplit = New SplitContainer() With {
            .Dock = DockStyle.Fill,
            .Orientation = Orientation.Vertical,
            .FixedPanel = FixedPanel.Panel2,
            .IsSplitterFixed = False,
            .SplitterWidth = 5,
            .Panel2Collapsed = True,
            .BackColor = Color.FromArgb(220, 227, 237)
        }
        movementHost = New Panel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(0, PanelControl1.Height, 0, 0),
            .BackColor = Color.White
        }

        ' The grid has to be removed from the control before it is added to Panel1, because a
        ' control can have only one parent.
        Controls.Remove(GridControl1)
        movementSplit.Panel1.Controls.Add(GridControl1)
        GridControl1.Dock = DockStyle.Fill

        movementDetail = New StockMovementDetailPanel() With {.Dock = DockStyle.Fill}
        movementSplit.Panel2.Controls.Add(movementDetail)
        ' The panel's close and open-full events are routed back here, so hiding the panel and
        ' opening the full form always go through this control's state handling.
        AddHandler movementDetail.CloseRequested, AddressOf MovementDetail_CloseRequested
        AddHandler movementDetail.OpenFullRequested, AddressOf MovementDetail_OpenFullRequested

        movementHost.Controls.Add(movementSplit)
        Controls.Add(movementHost)
        movementHost.BringToFront()
        PanelControl1.BringToFront()

        ' Sets the starting position of the toggle button. Example: a header 901 wide gives
        ' 901-204=697, and the left edge is never placed below 320.
        movementToggleButton = New DevExpress.XtraEditors.SimpleButton() With {
            .Text = "Stok xülasəsini gizlət",
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right,
            .Size = New Size(190, 32),
            .Location = New Point(Math.Max(320, PanelControl1.ClientSize.Width - 204), 17)
        }
        movementToggleButton.Appearance.BackColor = Color.FromArgb(42, 104, 229)
        movementToggleButton.Appearance.BorderColor = Color.FromArgb(42, 104, 229)
        movementToggleButton.Appearance.ForeColor = Color.White
        movementToggleButton.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        movementToggleButton.Appearance.Options.UseBackColor = True
        movementToggleButton.Appearance.Options.UseBorderColor = True
        movementToggleButton.Appearance.Options.UseForeColor = True
        movementToggleButton.Appearance.Options.UseFont = True
        movementToggleButton.ToolTip = "Seçilmiş məhsulun stok xülasəsini göstər"
        AddHandler movementToggleButton.Click, AddressOf MovementToggleButton_Click
        PanelControl1.Controls.Add(movementToggleButton)
        movementToggleButton.BringToFront()

        ' A debounce timer. Each focus change stops and restarts it, so only a selection that
        ' stays put for 220 ms loads the detail panel.
        movementLoadTimer = New Timer() With {.Interval = 220}
        AddHandler movementLoadTimer.Tick, AddressOf MovementLoadTimer_Tick
        AddHandler GridView1.FocusedRowChanged, AddressOf GridView1_FocusedRowChanged
        AddHandler movementSplit.SplitterMoved, AddressOf MovementSplit_SplitterMoved
        AddHandler Resize, AddressOf StoklarControl_Resize
    End Sub

    ''' <summary>
    ''' Panel2Collapsed being True means the panel is hidden, so passing it to
    ''' SetMovementPanelVisible flips the panel's state.
    ''' </summary>
    Private Sub MovementToggleButton_Click(sender As Object, e As EventArgs)
        If Not canViewStockSummary Then Return
        SetMovementPanelVisible(movementSplit.Panel2Collapsed)
    End Sub

    Private Sub MovementDetail_CloseRequested(sender As Object, e As EventArgs)
        SetMovementPanelVisible(False)
    End Sub

    ''' <summary>
    ''' The one path for showing or hiding the panel on the user's request. It persists the open or
    ''' closed choice in My.Settings.
    ''' </summary>
    Private Sub SetMovementPanelVisible(panelVisible As Boolean)
        If movementSplit Is Nothing Then Return
        If panelVisible AndAlso Not canViewStockSummary Then Return
        ' The width is saved before collapsing because SaveMovementPanelWidth ignores a collapsed
        ' panel. Saving after collapsing would lose the width.
        If Not panelVisible AndAlso Not movementSplit.Panel2Collapsed Then SaveMovementPanelWidth()
        movementSplit.Panel2Collapsed = Not panelVisible
        UpdateMovementToggleText(panelVisible)
        GridView1.OptionsView.ShowColumnHeaders = True
        If panelVisible Then
            ApplyMovementPanelWidth()
            ' Opening the panel queues a load, so it shows the focused product without waiting for
            ' a focus change.
            QueueMovementDetailLoad()
        ElseIf movementLoadTimer IsNot Nothing Then
            movementLoadTimer.Stop()
        End If
        My.Settings.stokXulasesiAciq = panelVisible
        SaveMovementPanelSettings()
    End Sub

    ''' <summary>
    ''' Applies the saved open or closed flag, but only if the user is allowed to see the summary.
    ''' Without that permission the toggle button is also hidden. The flag set around this block
    ''' keeps splitter events from overwriting the saved width.
    ''' </summary>
    Private Sub RestoreMovementPanelState()
        If movementSplit Is Nothing Then Return
        restoringMovementPanelState = True
        Try
            movementToggleButton.Visible = canViewStockSummary
            Dim shouldOpen = canViewStockSummary AndAlso My.Settings.stokXulasesiAciq
            movementSplit.Panel2Collapsed = Not shouldOpen
            UpdateMovementToggleText(shouldOpen)
            GridView1.OptionsView.ShowColumnHeaders = True
            If shouldOpen Then
                ApplyMovementPanelWidth()
                QueueMovementDetailLoad()
            ElseIf movementLoadTimer IsNot Nothing Then
                movementLoadTimer.Stop()
            End If
        Finally
            restoringMovementPanelState = False
        End Try
    End Sub

    ''' <summary>
    ''' Called from ApplyPermissions. It re-runs the restore so the panel and button follow the
    ''' newly loaded permission.
    ''' </summary>
    Private Sub ApplyStockSummaryPermission(canView As Boolean)
        canViewStockSummary = canView
        RestoreMovementPanelState()
    End Sub

    Private Sub UpdateMovementToggleText(panelVisible As Boolean)
        If movementToggleButton Is Nothing Then Return
        movementToggleButton.Text = If(panelVisible, "Stok xülasəsini gizlət", "Stok xülasəsini aç")
    End Sub

    ''' <summary>
    ''' Keeps the toggle button 14 px from the header's right edge (the same formula as in the
    ''' constructor for a 190 px button), and refits the panel width if it is open.
    ''' </summary>
    Private Sub StoklarControl_Resize(sender As Object, e As EventArgs)
        movementToggleButton.Location = New Point(Math.Max(320, PanelControl1.ClientSize.Width - movementToggleButton.Width - 14), 17)
        If Not movementSplit Is Nothing AndAlso Not movementSplit.Panel2Collapsed Then ApplyMovementPanelWidth()
    End Sub

    ''' <summary>
    ''' Places the splitter so the panel gets its saved width while the grid keeps at least 300 px.
    ''' Nothing changes when the split is narrower than 565 (560 plus a 5 px splitter). Example:
    ''' width 1000 and saved width 300 give maxWidth 695 and panelWidth 300, so the distance is
    ''' 1000-300-5=695, which is at most 735, and it is applied.
    ''' </summary>
    Private Sub ApplyMovementPanelWidth()
        If movementSplit Is Nothing OrElse movementSplit.Panel2Collapsed Then Return
        If movementSplit.ClientSize.Width < 560 + movementSplit.SplitterWidth Then Return

        Dim preferredWidth = My.Settings.stokXulasesiEni
        ' A missing width (zero or less) or a stored 450 is replaced with 300, and the replacement
        ' is written back to settings at once.
        If preferredWidth <= 0 OrElse preferredWidth = 450 Then
            preferredWidth = 300
            My.Settings.stokXulasesiEni = 300
            SaveMovementPanelSettings()
        End If
        Dim maxWidth = movementSplit.ClientSize.Width - 300 - movementSplit.SplitterWidth
        ' The panel width is kept between 260 and the space left after the grid's 300 px. Example:
        ' width 600 gives maxWidth 295 and panelWidth 295, so the distance is 300.
        Dim panelWidth = Math.Min(maxWidth, Math.Max(260, preferredWidth))
        Dim safeDistance = movementSplit.ClientSize.Width - panelWidth - movementSplit.SplitterWidth
        safeDistance = Math.Max(300, safeDistance)

        ' The last check keeps the panel at least 260 px wide; a distance outside the range is
        ' skipped rather than forced.
        If safeDistance < 300 OrElse safeDistance > movementSplit.ClientSize.Width - 260 - movementSplit.SplitterWidth Then Return
        restoringMovementPanelState = True
        Try
            movementSplit.SplitterDistance = safeDistance
        Finally
            restoringMovementPanelState = False
        End Try
    End Sub

    ''' <summary>
    ''' Saves only widths the user drags. Programmatic moves and a collapsed panel are ignored.
    ''' </summary>
    Private Sub MovementSplit_SplitterMoved(sender As Object, e As SplitterEventArgs)
        If restoringMovementPanelState OrElse movementSplit Is Nothing OrElse movementSplit.Panel2Collapsed Then Return
        SaveMovementPanelWidth()
        SaveMovementPanelSettings()
        GridView1.OptionsView.ShowColumnHeaders = True
    End Sub

    Private Sub SaveMovementPanelWidth()
        If movementSplit Is Nothing OrElse movementSplit.Panel2Collapsed Then Return
        Dim panelWidth = movementSplit.Panel2.ClientSize.Width
        ' Widths under 260 are not stored, so a nearly closed drag does not become the saved
        ' width.
        If panelWidth >= 260 Then My.Settings.stokXulasesiEni = panelWidth
    End Sub

    ''' <summary>
    ''' Errors from saving settings are swallowed, so a failed save never interrupts the UI action
    ''' that caused it.
    ''' </summary>
    Private Sub SaveMovementPanelSettings()
        Try
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' While the panel is hidden, focus changes cost nothing; opening the panel queues its own
        ' load.
        If movementSplit Is Nothing OrElse movementSplit.Panel2Collapsed Then Return
        QueueMovementDetailLoad()
    End Sub

    Private Sub QueueMovementDetailLoad()
        If movementLoadTimer Is Nothing Then Return
        ' Stop then Start restarts the full 220 ms interval, so a burst of calls ends in one tick.
        movementLoadTimer.Stop()
        movementLoadTimer.Start()
    End Sub

    Private Sub MovementLoadTimer_Tick(sender As Object, e As EventArgs)
        ' The timer is stopped first so each queued request produces exactly one load.
        movementLoadTimer.Stop()
        LoadFocusedProductMovementDetail()
    End Sub

    Private Sub LoadFocusedProductMovementDetail()
        If movementDetail Is Nothing OrElse movementSplit.Panel2Collapsed Then Return
        ' No rows, or a group row focused (negative handle), clears the panel instead of showing
        ' stale data.
        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then
            movementDetail.ClearProduct()
        Else
            ' Passes the id, name, barcode, balance and supplier name columns of the focused row.
            movementDetail.ShowProduct(
                GridView1.GetFocusedRowCellValue("id"),
                GridView1.GetFocusedRowCellValue("mehsul"),
                GridView1.GetFocusedRowCellValue("barkod"),
                GridView1.GetFocusedRowCellValue("qaliq"),
                GridView1.GetFocusedRowCellValue("cariad"))
        End If
    End Sub

    Private Sub MovementDetail_OpenFullRequested(sender As Object, e As EventArgs)
        ' Uses the product last loaded into the panel, which can trail the grid's focus by the
        ' debounce interval.
        OpenFullMovementForm(movementDetail.ProductId, movementDetail.SelectedProductName, movementDetail.ProductBalance)
    End Sub

    Private Sub OpenFullMovementForm(productId As Object, productName As Object, balance As Object)
        ' A missing or DBNull id means no product, so no form is opened.
        If productId Is Nothing OrElse Convert.IsDBNull(productId) Then Return
        ' A new form instance inside Using, so it is disposed after the modal dialog closes.
        ' filtir runs after idmal and the labels are set, so the form loads that product's
        ' movements before it is shown.
        Using secilenmal As New malhereketler() With {
            .idmal = Convert.ToString(productId)
        }
            secilenmal.qaliqSpinEdit2.EditValue = balance
            secilenmal.LabelControl4.Text = Convert.ToString(productName)
            secilenmal.filtir()
            secilenmal.ShowDialog(FindForm())
        End Using
    End Sub

    Private _SplashScreenManager1
    Private _IsDataLoaded As Boolean
    Public Property SplashScreenManager1
        Get
            Return _SplashScreenManager1
        End Get
        Set(ByVal value)
            _SplashScreenManager1 = value
        End Set
    End Property

    ''' <summary>
    ''' Set by EnsureDataLoaded and by Yukle. Yukle returns early while it is False unless the load
    ''' is forced.
    ''' </summary>
    Public Property IsDataLoaded As Boolean
        Get
            Return _IsDataLoaded
        End Get
        Set(ByVal value As Boolean)
            _IsDataLoaded = value
        End Set
    End Property

    ''' <summary>
    ''' A guard against re-entry: a call made while a load is in progress returns at once.
    ''' </summary>
    Private _isDataLoading As Boolean = False

    ''' <summary>
    ''' The order matters. Settings are filled first; the permission columns are prepared before the
    ''' user's permission row is filled; ApplyPermissions needs that row; the products are loaded
    ''' before the layout is restored. Any exception is shown and leaves IsDataLoaded False, so
    ''' a later call tries the whole sequence again.
    ''' </summary>
    Public Sub EnsureDataLoaded()
        If IsDataLoaded OrElse _isDataLoading Then Return
        _isDataLoading = True
        Try
            Try
                AyarTableAdapter.Fill(Setayar.Ayar)
                Setistifadeciler.Selahiyetyukle.EnsureOptionalPermissionColumns()
                SelahiyetyukleTableAdapter.ConfigureOptionalPermissionColumns()
                ' Loads the permission rows for the current user's permission id, held by
                ' Esasform. ApplyPermissions then reads the bound Current row.
                Me.SelahiyetyukleTableAdapter.FillBy(Me.Setistifadeciler.Selahiyetyukle, CInt(Esasform.idselahiyet))
                ApplyPermissions()
                Yukle(True)
                Gridyukle()
                Me.IsDataLoaded = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Finally
            _isDataLoading = False
        End Try
    End Sub
    ''' <summary>
    ''' Restores the saved column layout, then clears any filter the layout carried so no rows stay
    ''' hidden. Permissions are applied again afterwards because the restored layout can make
    ''' balance or price columns visible again.
    ''' </summary>
    Sub Gridyukle()
        Try
            GridControl1.ForceInitialize()
            Try
                GridControl1.MainView.RestoreLayoutFromXml(stoksiyahi)
            Catch
                ' XML bozulubsa faylı sil, yenidən yarat
                If IO.File.Exists(stoksiyahi) Then IO.File.Delete(stoksiyahi)

            End Try
            ' The saved layout may include a filter, and clearing it here means every product is
            ' shown after a restore.
            GridView1.ActiveFilter.Clear()

            ApplyPermissions()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads three flags from the current permission row. With no row, or a read error, the
    ''' defaults apply: the balance is hidden, quantity adjustment is off, and prices are shown. A
    ''' failure partway keeps the values read before it.
    ''' </summary>
    Private Sub ApplyPermissions()
        Dim canSeeBalance As Boolean = False
        Dim canEditDeposit As Boolean = False
        Dim canViewProductPrices As Boolean = True ' default allow if fails
        Try
            If SelahiyetyukleBindingSource.Current IsNot Nothing Then
                canViewProductPrices = PermissionAccess.CanViewAndEditProductPrices(SelahiyetyukleBindingSource)
                canSeeBalance = CType(SelahiyetyukleBindingSource.Current("qaliqhecyergorme"), Boolean)
                canEditDeposit = CType(SelahiyetyukleBindingSource.Current("depomiqdarduzelis"), Boolean)
            End If
        Catch
        End Try
        ' The quantity adjustment menu item follows the deposit quantity edit permission, and its
        ' click handler relies on this to gate access.
        MiqdarDüzəlişToolStripMenuItem.Enabled = canEditDeposit

        ApplyProductPriceColumnPermission(canViewProductPrices)
        ApplyStockSummaryPermission(canSeeBalance)
        Dim col = GridView1.Columns.ColumnByFieldName("qaliq") ' yoxdursa null
        If col Is Nothing Then Return

        If canSeeBalance Then
            col.OptionsColumn.ShowInCustomizationForm = True
            col.Visible = True
            ' A restored layout can leave the column hidden with index -1; giving it the column
            ' count as index puts it at the end.
            If col.VisibleIndex < 0 Then col.VisibleIndex = GridView1.Columns.Count
        Else
            col.OptionsColumn.ShowInCustomizationForm = False
            ' Hiding the column and taking it out of the customization form stops the user from
            ' showing the balance again by hand.
            col.Visible = False
            col.VisibleIndex = -1
            ' The saved layout is deleted so a layout that shows the balance cannot be restored
            ' for this user.
            If IO.File.Exists(stoksiyahi) Then IO.File.Delete(stoksiyahi)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the flag for Layoutsaxla and hands the price column rule to
    ''' ProductPriceGridPermission, naming the unbound margin column GridColumn13 so it is covered
    ''' too.
    ''' </summary>
    Private Sub ApplyProductPriceColumnPermission(canViewAndEdit As Boolean)
        _canViewAndEditProductPrices = canViewAndEdit
        ProductPriceGridPermission.Apply(GridView1, canViewAndEdit, {"GridColumn13"})
        If Not canViewAndEdit AndAlso IO.File.Exists(stoksiyahi) Then IO.File.Delete(stoksiyahi)
    End Sub
    ''' <summary>
    ''' When prices are restricted, the file is deleted instead of written, so a layout saved under
    ''' restricted rights never exists on disk. Otherwise the filter and search text are cleared
    ''' before saving so they are not stored with the layout, and they are put back afterwards.
    ''' </summary>
    Sub Layoutsaxla()
        Try
            If Not _canViewAndEditProductPrices Then
                If IO.File.Exists(stoksiyahi) Then IO.File.Delete(stoksiyahi)
                Return
            End If
            Dim filtr As String = GridView1.ActiveFilterString
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(stoksiyahi)
            GridView1.ActiveFilterString = filtr
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Without force, it does nothing until the first full load has happened. EnsureDataLoaded and
    ''' the refresh menu pass force=True. When focusId is given, the binding position moves to that
    ''' product after the refill, so the row the user acted on stays focused.
    ''' </summary>
    Sub Yukle(Optional ByVal force As Boolean = False, Optional ByVal focusId As Object = Nothing)
        Try
            If Not force AndAlso Not IsDataLoaded Then Return
            Me.MehsulsiyahiTableAdapter.Fill(Me.Setmehsul.Mehsulsiyahi)
            IsDataLoaded = True
            If focusId IsNot Nothing Then
                MehsulsiyahiBindingSource.Position = MehsulsiyahiBindingSource.Find("id", focusId)
            End If
            ' The refill replaces the rows, so an open detail panel is queued to reload for the
            ' newly focused row.
            If Not movementSplit Is Nothing AndAlso Not movementSplit.Panel2Collapsed Then QueueMovementDetailLoad()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Collects product ids in the grid's current sort and filter order. Group rows have negative
    ''' handles and are skipped. Duplicates and ids of zero or less are dropped by AddProductId. If
    ''' the grid yields none, it falls back to every row in the binding source, in source order.
    ''' </summary>
    Public Function GetVisibleProductIds() As List(Of Integer)
        Dim productIds As New List(Of Integer)()
        Try
            For i As Integer = 0 To GridView1.RowCount - 1
                Dim rowHandle = GridView1.GetVisibleRowHandle(i)
                If rowHandle < 0 Then Continue For
                AddProductId(productIds, GridView1.GetRowCellValue(rowHandle, "id"))
            Next
        Catch ex As Exception
        End Try

        If productIds.Count = 0 Then
            Try
                For Each row In MehsulsiyahiBindingSource.List
                    Dim view = TryCast(row, DataRowView)
                    If view IsNot Nothing Then AddProductId(productIds, view("id"))
                Next
            Catch ex As Exception
            End Try
        End If

        Return productIds
    End Function

    ''' <summary>
    ''' Any search text, column filter or sort means the grid order differs from the source order.
    ''' In that case the edit form receives an explicit list of ids.
    ''' </summary>
    Private Function ShouldUseVisibleProductNavigation() As Boolean
        Try
            If Not String.IsNullOrWhiteSpace(GridView1.FindFilterText) Then Return True
            If Not String.IsNullOrWhiteSpace(GridView1.ActiveFilterString) Then Return True
            If GridView1.SortedColumns IsNot Nothing AndAlso GridView1.SortedColumns.Count > 0 Then Return True
        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>
    ''' With a filter, search or sort active, yenistok gets the visible ids in grid order; otherwise
    ''' it is given this control as its source.
    ''' </summary>
    Private Sub ConfigureProductNavigationFor(productForm As yenistok)
        If ShouldUseVisibleProductNavigation() Then
            productForm.ConfigureProductNavigation(GetVisibleProductIds(), Me)
        Else
            productForm.ConfigureProductNavigationSource(Me)
        End If
    End Sub

    ''' <summary>
    ''' Moves both the binding position and the grid focus to the product, selects only that row and
    ''' scrolls it into view. An id that cannot be parsed or is not found changes nothing.
    ''' </summary>
    Public Sub FocusProduct(productIdValue As Object)
        Dim productId As Integer
        If Not TryGetProductId(productIdValue, productId) Then Return

        Try
            Dim mehsulPosition = MehsulsiyahiBindingSource.Find("id", productId)
            If mehsulPosition >= 0 Then
                MehsulsiyahiBindingSource.Position = mehsulPosition
            End If

            Dim rowHandle = GridView1.LocateByValue("id", productId)
            If rowHandle >= 0 Then
                GridView1.FocusedRowHandle = rowHandle
                GridView1.ClearSelection()
                GridView1.SelectRow(rowHandle)
                GridView1.MakeRowVisible(rowHandle)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AddProductId(productIds As List(Of Integer), value As Object)
        Dim productId As Integer
        ' Only positive ids that are not already in the list are added, so the list stays free of
        ' duplicates.
        If TryGetProductId(value, productId) AndAlso productId > 0 AndAlso Not productIds.Contains(productId) Then
            productIds.Add(productId)
        End If
    End Sub

    ''' <summary>
    ''' Parses through the value's string form. Nothing, DBNull or non-integer text returns False
    ''' with productId set to 0.
    ''' </summary>
    Private Function TryGetProductId(value As Object, ByRef productId As Integer) As Boolean
        productId = 0
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return False
        Return Integer.TryParse(Convert.ToString(value), productId)
    End Function

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ConfigureProductNavigationFor(yenistok)
            ' The default is set on the new form's table before AddNew, so the new row is created
            ' with today's date.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

            If GridView1.RowCount = 0 Then
                Return
            End If

            ' Exports the grid as it is displayed. With no rows it returns before the dialog
            ' opens.
            Dim save As New SaveFileDialog
            save.Filter = "xlsx files (*.xlsx)|*.xlsx"
            save.FilterIndex = 2
            save.RestoreDirectory = True
            If save.ShowDialog = DialogResult.OK Then
                ' With AutoWidth off, the export keeps the grid's column widths instead of
                ' squeezing them to page width.
                GridView1.OptionsPrint.AutoWidth = False
                Dim filename As String = save.FileName
                GridView1.ExportToXlsx(filename)
                If IO.File.Exists(filename) Then

                    Dim result As DialogResult = MessageBox.Show("Stoklar Excel Fayla Çıxarıldı " & filename & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If result = DialogResult.Yes Then

                        ' Opens the saved file with the program Windows associates with .xlsx
                        ' files.
                        Process.Start(filename)

                    End If

                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

            tereziaclas.ShowDialog()
            tereziaclas.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            stokqrub.Button3.Hide()
            stokqrub.ShowDialog()
            stokqrub.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            stokkateqorya1.Button3.Hide()
            stokkateqorya1.ShowDialog()
            stokkateqorya1.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try

            rongtoterezi.ShowDialog()
            rongtoterezi.Dispose()

        Catch ex As Exception
        End Try
    End Sub


    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' The creation date and VAT defaults go on the form's table columns before AddNew, so
            ' the new row starts with them. The VAT comes from the sabitedv field of the current
            ' settings row.
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Now
            yenistok.Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            ConfigureProductNavigationFor(yenistok)

            ' The default form instance is disposed after the dialog, so the next use of yenistok
            ' gets a fresh form with a fresh dataset.
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()

        Catch ex As Exception
            ' Unlike most handlers here, errors are shown to the user; an empty settings table,
            ' for example, makes AyarBindingSource.Current fail.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the focused product for editing. It loads only that product's row into yenistok by id,
    ''' sets up navigation across the list, enables the form's action buttons and refreshes its
    ''' navigation buttons before the modal dialog opens.
    ''' </summary>
    Sub deyis()
        Try
            If GridView1.RowCount = 0 Then
                Return
            End If
            Dim selectedmehsulid As String
            selectedmehsulid = GridView1.GetFocusedRow()("id")
            ' Navigation is set up before the row is loaded so RefreshProductNavigationButtons
            ' sees both the id list and the current product.
            ConfigureProductNavigationFor(yenistok)
            yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, CInt(selectedmehsulid))
            yenistok.SimpleButton6.Enabled = True
            yenistok.SimpleButton7.Enabled = True
            yenistok.SimpleButton10.Enabled = True
            yenistok.SimpleButton4.Enabled = True
            yenistok.SimpleButton15.Enabled = True
            yenistok.RefreshProductNavigationButtons()
            yenistok.ShowDialog()
            yenistok.Dispose()

        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Try
            deyis()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A double click anywhere on the grid opens the same edit form as the edit menu item.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            deyis()


        Catch ex As Exception
        End Try

    End Sub

    Private Sub RongtoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RongtoToolStripMenuItem.Click
        Try

            rongtoterezi.ShowDialog()
            rongtoterezi.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub AclassToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AclassToolStripMenuItem.Click
        Try

            tereziaclas.ShowDialog()
            tereziaclas.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the search box, the find filter and all column filters, then refreshes the view.
    ''' Clearing the text box also triggers EditValueChanged, which resets FindFilterText as well.
    ''' </summary>
    Public Sub ResetFiltersAndSearch(Optional ByVal clearLayoutFiltersToo As Boolean = False)
        Try

            TextEdit1.Text = ""
            GridView1.FindFilterText = ""


            GridView1.ActiveFilter.Clear()
            GridView1.ActiveFilterString = ""


            GridView1.ClearColumnsFilter()


            GridView1.ClearFindFilter()
            GridView1.RefreshData()

        Catch
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Each change of the text box runs the grid's find filter. The view's
            ' FindFilterColumns setting limits the search to the name, barcode and code columns.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        Try

            If GridView1.RowCount = 0 Then
                Return
            End If
            Dim save As New SaveFileDialog
            save.Filter = "xlsx files (*.xlsx)|*.xlsx"
            save.FilterIndex = 2
            save.RestoreDirectory = True
            If save.ShowDialog = DialogResult.OK Then
                GridView1.OptionsPrint.AutoWidth = False
                Dim filename As String = save.FileName
                GridView1.ExportToXlsx(filename)
                If IO.File.Exists(filename) Then

                    ' Same export as BarButtonItem8, but it asks through CustomMessageBox and
                    ' opens the file only on Yes.
                    Dim result As DialogResult = CustomMessageBox.Show("Excel fayla yaradıldı " & filename & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?")
                    If result = DialogResult.Yes Then

                        Process.Start(filename)


                    End If

                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub GörünüşüÇapEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüÇapEtToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Return
            End If

            GridView1.ShowPrintPreview()
            GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = WordWrap.Wrap
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SəhfəniYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SəhfəniYeniləToolStripMenuItem.Click
        Try
            Yukle(True)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saves the current layout on request. When prices are restricted, Layoutsaxla deletes the
    ''' file instead, and this message is not shown.
    ''' </summary>
    Private Sub GörünüşüSaxlaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        Try
            Layoutsaxla()
            If _canViewAndEditProductPrices Then MessageBox.Show("Ekran görünüşü ayarladığınız kimi saxlanıldı", "")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PassivMəhsullarToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try

            passivmehsullar.ShowDialog()
            passivmehsullar.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only column header menu items with a GridStringId tag are checked. When the tag value is 36
    ''' and the user answers No, the default action is cancelled and the layout is saved.
    ''' </summary>
    Private Sub GridView1_GridMenuItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.GridMenuItemClickEventArgs) Handles GridView1.GridMenuItemClick
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Column Then
            Dim itemType As Integer = If(TypeOf e.DXMenuItem.Tag Is DevExpress.XtraGrid.Localization.GridStringId, CInt(e.DXMenuItem.Tag), 0)
            If itemType = 36 Then
                If MessageBox.Show("Sütunu silmək istəiyinizdən əminsiniz?", "Xəbərdarlıq", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
                    e.Handled = True
                    Layoutsaxla()
                End If
            End If
        End If
    End Sub

    Private Sub SeçilənMəhsulÜçünEtiketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeçilənMəhsulÜçünEtiketToolStripMenuItem.Click
        Try
            ' No row check here; with no focused row the exception is swallowed and nothing is
            ' printed.
            Dim productId As String = GridView1.GetFocusedRow()("id")
            Dim productName As String = GridView1.GetFocusedRow()("mehsul")
            SingleProductLabelPrint.ShowSingleProductLabel(FindForm(), productId, productName, False)


        Catch ex As Exception
        End Try
    End Sub

    Private Sub TopluMəhsullarÜçünEtiketToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            topluetiket.ShowDialog()
            topluetiket.Dispose()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This item is enabled only for users with the quantity adjustment permission, through
    ''' ApplyPermissions. The row check guards against an empty grid or a focused group row.
    ''' </summary>
    Private Sub MiqdarDüzəlişToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MiqdarDüzəlişToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then
                MessageBox.Show("Miqdar düzəlişi üçün məhsulu seçin.", "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            miqdarduzeltme.ShowForProduct(FindForm(), GridView1.GetFocusedRow()("id"), GridView1.GetFocusedRow()("mehsul"), False)
        Catch ex As Exception
            MessageBox.Show("Miqdar pəncərəsi açılmadı. Məhsulu yenidən seçib cəhd edin.", "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the full movement form for the focused row, using the same path as the detail panel's
    ''' open-full request.
    ''' </summary>
    Private Sub HərəkətlərnəBaxmaqToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HərəkətlərnəBaxmaqToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then Return
            OpenFullMovementForm(
                GridView1.GetFocusedRow()("id"),
                GridView1.GetFocusedRow()("mehsul"),
                GridView1.GetFocusedRow()("qaliq"))
        Catch ex As Exception
            MessageBox.Show("Məhsul hərəkətləri açıla bilmədi. " & ex.Message, "Stok hərəkəti", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub QiymətGörToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QiymətGörToolStripMenuItem.Click
        Try

            qiymetgore.ShowDialog()
            qiymetgore.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves the layout when the column customization form closes, so columns shown or hidden there
    ''' are kept.
    ''' </summary>
    Private Sub GridView_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        AddHandler grid.CustomizationForm.FormClosing, Sub() Layoutsaxla()
    End Sub
    ''' <summary>
    ''' Each column move or resize saves the layout at once, so the file always matches the last
    ''' change.
    ''' </summary>
    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        Try
            Layoutsaxla()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        Try
            Layoutsaxla()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BizebraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BizebraToolStripMenuItem.Click
        Try
            Bizebraterezi.ShowDialog()
            Bizebraterezi.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A product that has any movement rows is refused. FillBy returns the number of movement rows
    ''' loaded for the id, and only zero lets the delete go ahead after confirmation.
    ''' </summary>
    Private Sub MəhsuluSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsuluSilToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Return
            End If
            Dim grup As String = GridView1.GetFocusedRow()("id")
            If MalhereketTableAdapter.FillBy(Setmehsul.malhereket, CInt(grup)) <> 0 Then
                CustomMessageError.Show("Silmək istədiyiniz məhsulun fəaliyyəti var silinə bilməz")
            Else
                If CustomMessageBox.Show("Silmək istədiyinizdən əminsiniz?") = Windows.Forms.DialogResult.Yes Then
                    ' The database delete runs inside the audit session, and the grid row is
                    ' removed only after it returns, so a failed delete leaves the row shown.
                    RunWithAuditSession(MehsulsiyahiTableAdapter.Connection, Sub() MehsulsiyahiTableAdapter.DeleteQuery(CInt(grup)))
                    GridView1.DeleteSelectedRows()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the product's movements first, then the product; only the product delete runs inside
    ''' the audit session. The designer disables this menu item.
    ''' </summary>
    Private Sub HərəkətGörmüyənMəhsullarıSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.Click
        Try
            Dim grup As String = GridView1.GetFocusedRow()("id")
            MalhereketTableAdapter.birmehsulhereketinisil(CInt(grup))
            RunWithAuditSession(MehsulsiyahiTableAdapter.Connection, Sub() MehsulsiyahiTableAdapter.DeleteQuery(CInt(grup)))
            GridView1.DeleteSelectedRows()

        Catch ex As Exception
        End Try

    End Sub


    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click

    End Sub
    Private Sub ŞəkiləBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ŞəkiləBaxToolStripMenuItem.Click

        Try
            If GridView1.RowCount = 0 Then
                Return
            End If
            ' Loads the focused product's row into the photo form before it opens, so the form
            ' shows that product.
            sekilebax.MehsulTableAdapter.FillBy1(sekilebax.Setmehsul.mehsul, CInt(GridView1.GetFocusedRow()("id")))
            sekilebax.ShowDialog()
            sekilebax.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CasToolStripMenuItem.Click
        Try
            casterezi.ShowDialog()
            casterezi.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub QiymətGörEkranıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QiymətGörEkranıToolStripMenuItem.Click
        Try
            ' The price-check screen of this program (003's qiymetgormek needs its POS form).
            qiymetgore.ShowDialog()
            qiymetgore.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the product row under the audit session first and its movements second, after a Yes
    ''' confirmation.
    ''' </summary>
    Private Sub SeçilənMəhsuluVəHərəkətləriniSilToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            If GridView1.RowCount = 0 Then
                Return
            End If
            Dim grup As String = GridView1.GetFocusedRow()("id")

            If MessageBox.Show("Silmək istədiyinizdən əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                RunWithAuditSession(MehsulsiyahiTableAdapter.Connection, Sub() MehsulsiyahiTableAdapter.DeleteQuery(CInt(grup)))
                MalhereketTableAdapter.birmehsulhereketinisil(CInt(grup))
                GridView1.DeleteSelectedRows()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deactivates rather than deletes. It loads the full product row into yenistok's dataset, sets
    ''' aktiv to False and commits the edit before the update is saved under the audit session. The
    ''' list is then reloaded with the same product focused.
    ''' </summary>
    Private Sub PassivEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PassivEtToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Return
            End If

            Dim mehsulid As String = GridView1.GetFocusedRow()("id")
            If CustomMessageBox.Show("Məhsulu passiv etmək İstədiyinizdən Əminsiniz ?") = DialogResult.Yes Then

                yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, CInt(mehsulid))
                yenistok.MehsulBindingSource.Current("aktiv") = False
                ' EndEdit pushes the pending change into the row; without it Update would find
                ' nothing to save.
                yenistok.MehsulBindingSource.EndEdit()
                RunWithAuditSession(yenistok.MehsulTableAdapter.Connection, Sub() yenistok.MehsulTableAdapter.Update(yenistok.Setmehsul.mehsul))
                Yukle(True, mehsulid)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub QiymətTarixcəToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QiymətTarixcəToolStripMenuItem.Click
        Try
            ' The access check comes first, so users it rejects never reach the audit log form.
            If Not StokAuditLogAccessGuard.CanOpen() Then Return

            StokAuditLogForm.ShowForProduct(
                GridView1.GetFocusedRow()("id"),
                GridView1.GetFocusedRow()("mehsul"),
                FindForm())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MəhsulHərəkətToplamlarıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MəhsulHərəkətToplamlarıToolStripMenuItem.Click
        Try

            Mehsulherekettoplamlar.ShowDialog()
            Mehsulherekettoplamlar.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The header button shows the same context menu as a right click on the grid, positioned by
    ''' ShowResponsive.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ModernContextMenuStyle.ShowResponsive(ContextMenuStrip1, SimpleButton2)
        Catch ex As Exception
        End Try
    End Sub


End Class
