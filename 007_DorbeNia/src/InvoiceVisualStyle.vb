Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Shared helpers that give invoice forms a common skin, grid appearance, grid filter policy and
''' action bar layout; every member is Shared and acts directly on the controls passed in.
''' </summary>
Public NotInheritable Class InvoiceVisualStyle
    ''' <summary>
    ''' The private constructor blocks instantiation, so the members are always called through the
    ''' class name.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Neither argument is null-checked before use, so both must be live controls; the grid filter
    ''' policy is applied last, after the appearance settings.
    ''' </summary>
    Public Shared Sub ApplyFormAndGrid(ByVal form As XtraForm, ByVal view As GridView)
        ' The form must leave the default look and feel, or the application-wide skin would
        ' replace the skin name set next.
        form.LookAndFeel.UseDefaultLookAndFeel = False
        form.LookAndFeel.SkinName = "WXI"
        form.MinimumSize = New Size(900, 600)
        form.WindowState = FormWindowState.Maximized

        view.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        view.Appearance.HeaderPanel.ForeColor = Color.FromArgb(30, 41, 59)
        ' DevExpress appearance values take effect only when the matching Use option is true, so
        ' each colour or font assignment here is paired with its flag.
        view.Appearance.HeaderPanel.Options.UseFont = True
        view.Appearance.HeaderPanel.Options.UseForeColor = True

        view.Appearance.Row.Font = New Font("Segoe UI", 10.5F, FontStyle.Regular)
        view.Appearance.Row.ForeColor = Color.FromArgb(51, 65, 85)
        view.Appearance.Row.Options.UseFont = True
        view.Appearance.Row.Options.UseForeColor = True

        view.Appearance.FocusedRow.BackColor = Color.FromArgb(219, 234, 254)
        view.Appearance.FocusedRow.ForeColor = Color.FromArgb(15, 23, 42)
        view.Appearance.FocusedRow.Options.UseBackColor = True
        view.Appearance.FocusedRow.Options.UseForeColor = True
        ' Assign copies the focused-row appearance as it stands at this point, so the focused row
        ' keeps the same highlight when the grid loses focus; later changes to FocusedRow are not
        ' carried over.
        view.Appearance.HideSelectionRow.Assign(view.Appearance.FocusedRow)

        view.IndicatorWidth = 42
        view.OptionsCustomization.AllowGroup = False
        ApplyInvoiceGridPolicy(view)
    End Sub

    ''' <summary>
    ''' This method is also public and returns early on Nothing, so a form can apply the filter
    ''' policy without the rest of the styling.
    ''' </summary>
    Public Shared Sub ApplyInvoiceGridPolicy(ByVal view As GridView)
        If view Is Nothing Then Return

        ' Any filter already active is cleared before the filter UI is hidden, because rows hidden
        ' by an old filter could not be brought back once the menus and filter panel are gone.
        view.ActiveFilter.Clear()
        view.OptionsCustomization.AllowFilter = False
        view.OptionsFilter.AllowFilterEditor = False
        view.OptionsMenu.ShowAutoFilterRowItem = False
        view.OptionsView.ShowAutoFilterRow = False
        view.OptionsView.ShowGroupPanel = False
        view.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
    End Sub

    ''' <summary>
    ''' Styles the bottom action panel, moves the five buttons into fixed cells of a one-row table,
    ''' then sets their captions and colours.
    ''' </summary>
    Public Shared Sub ConfigureActionBar(ByVal panel As PanelControl, ByVal table As TableLayoutPanel, ByVal saveButton As SimpleButton, ByVal saveAndCloseButton As SimpleButton, ByVal newButton As SimpleButton, ByVal printButton As SimpleButton, ByVal excelButton As SimpleButton)
        panel.Height = 56
        panel.Padding = New Padding(8, 6, 8, 6)
        panel.BorderStyle = BorderStyles.NoBorder
        panel.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        panel.Appearance.Options.UseBackColor = True

        ' Layout is suspended while columns and cells are rebuilt, so the table lays itself out
        ' only once, at ResumeLayout.
        table.SuspendLayout()
        table.Dock = DockStyle.Fill
        table.Margin = New Padding(0)
        table.Padding = New Padding(0)
        table.ColumnCount = 6
        table.ColumnStyles.Clear()
        ' The five button columns take 124 + 168 + 88 + 88 + 148 = 616 pixels, and the sixth
        ' column's 100 percent absorbs the remaining width, so the buttons stay left-aligned.
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 124.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 168.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 88.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 148.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        table.RowStyles.Clear()
        table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        ' Column indexes 0 to 4 fix the button order from left to right; column 5 is left empty as
        ' filler.
        EnsureButtonCell(table, saveButton, 0)
        EnsureButtonCell(table, saveAndCloseButton, 1)
        EnsureButtonCell(table, newButton, 2)
        EnsureButtonCell(table, printButton, 3)
        EnsureButtonCell(table, excelButton, 4)
        table.ResumeLayout(True)

        saveButton.Text = "Yadda saxla  F11"
        saveAndCloseButton.Text = "Yadda saxla və çıx"
        newButton.Text = "Yeni"
        printButton.Text = "Çap"
        excelButton.Text = "Excel yarat"

        ' The arguments are back colour, text colour and border colour; the first two buttons get
        ' filled colours, and the others get light backgrounds with dark text.
        StyleButton(saveButton, Color.FromArgb(37, 99, 235), Color.White, Color.FromArgb(29, 78, 216))
        StyleButton(saveAndCloseButton, Color.FromArgb(15, 118, 110), Color.White, Color.FromArgb(13, 98, 91))
        StyleButton(newButton, Color.White, Color.FromArgb(30, 41, 59), Color.FromArgb(203, 213, 225))
        StyleButton(printButton, Color.White, Color.FromArgb(30, 41, 59), Color.FromArgb(203, 213, 225))
        StyleButton(excelButton, Color.FromArgb(241, 245, 249), Color.FromArgb(30, 41, 59), Color.FromArgb(203, 213, 225))
    End Sub

    ''' <summary>
    ''' If the button is not yet in the table, it is detached from its current parent and added at
    ''' the given column of row 0. If it is already in the table, it is only moved to that cell, so
    ''' repeated calls never add it twice.
    ''' </summary>
    Private Shared Sub EnsureButtonCell(ByVal table As TableLayoutPanel, ByVal button As SimpleButton, ByVal column As Integer)
        If Not ReferenceEquals(button.Parent, table) Then
            If button.Parent IsNot Nothing Then button.Parent.Controls.Remove(button)
            table.Controls.Add(button, column, 0)
        Else
            table.SetCellPosition(button, New TableLayoutPanelCellPosition(column, 0))
        End If
        ' Fill docking with a 3-pixel margin makes each button fill its cell, minus a small gap,
        ' whatever the column width.
        button.Dock = DockStyle.Fill
        button.Margin = New Padding(3)
    End Sub

    ''' <summary>
    ''' Sets a bold font and three colours, then switches the button to Flat style outside the
    ''' default look and feel, so the custom colours are painted rather than the skin's.
    ''' </summary>
    Private Shared Sub StyleButton(ByVal button As SimpleButton, ByVal backColor As Color, ByVal foreColor As Color, ByVal borderColor As Color)
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.Appearance.BorderColor = borderColor
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseBorderColor = True
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = LookAndFeelStyle.Flat
    End Sub
End Class

''' <summary>
''' Invoice-only grid summary. The counts are transient UI state: persisted item rows are
''' never modified and the summary is recalculated from the current binding source.
''' </summary>
Public Structure InvoiceLineSummary
    ''' <summary>
    ''' Fills the two read-only properties. Nothing is validated, so negative values pass through
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal varietyCount As Integer, ByVal pieceQuantity As Decimal)
        Me.VarietyCount = varietyCount
        Me.PieceQuantity = pieceQuantity
    End Sub

    Public ReadOnly Property VarietyCount As Integer
    Public ReadOnly Property PieceQuantity As Decimal

    ''' <summary>
    ''' The variety count is always formatted with N0 in the current culture, so 1234 becomes 1,234
    ''' under an en-US culture. The quantity is formatted by FormatQuantity.
    ''' </summary>
    Public Function ToDisplayText() As String
        Return String.Concat(
            VarietyCount.ToString("N0", Globalization.CultureInfo.CurrentCulture),
            " çeşid  •  ",
            FormatQuantity(PieceQuantity),
            " ədəd")
    End Function

    ''' <summary>
    ''' Whole values use N0 with group separators, so 1250 becomes 1,250 in en-US. Fractional values
    ''' use 0.## with no grouping and at most two decimals, so 2.5 stays 2.5 and 2.456 rounds to
    ''' 2.46. Decimal.Truncate(12.00) equals 12.00, so trailing zeros count as whole.
    ''' </summary>
    Private Shared Function FormatQuantity(ByVal value As Decimal) As String
        If Decimal.Truncate(value) = value Then
            Return value.ToString("N0", Globalization.CultureInfo.CurrentCulture)
        End If
        Return value.ToString("0.##", Globalization.CultureInfo.CurrentCulture)
    End Function
End Structure

''' <summary>
''' Owns the summary card, its lifetime and the recalculation events for one invoice form.
''' Piece units are located through the unit table's type metadata, not through mutable row UI.
''' </summary>
Public NotInheritable Class InvoiceLineSummaryPresenter
    Implements IDisposable

    ''' <summary>
    ''' This is the olcutipi value that BuildPieceUnitIds treats as a piece unit.
    ''' </summary>
    Private Const PieceUnitType As Decimal = 0D
    ''' <summary>
    ''' The number of pixels added to the top of the action panel to hold the summary card; the card
    ''' itself is 32 pixels tall.
    ''' </summary>
    Private Const SummaryBandHeight As Integer = 40
    Private Const SummaryCardWidth As Integer = 340

    ''' <summary>
    ''' The view, binding source and unit table are held only to read data and to unhook events in
    ''' Dispose; the presenter never writes to them.
    ''' </summary>
    Private ReadOnly _view As GridView
    Private ReadOnly _source As BindingSource
    Private ReadOnly _unitTable As DataTable
    Private ReadOnly _summaryCard As PanelControl
    Private ReadOnly _summaryLabel As LabelControl
    ''' <summary>
    ''' Set once by Dispose; after that, Refresh and a second Dispose do nothing.
    ''' </summary>
    Private _disposed As Boolean

    ''' <summary>
    ''' The order matters. The panel is enlarged before the card is placed, so the card lands in the
    ''' new top band. Handlers are hooked before the first Refresh, so the label shows current
    ''' totals at once. actionTable may be Nothing.
    ''' </summary>
    Private Sub New(ByVal actionPanel As PanelControl,
                    ByVal actionTable As TableLayoutPanel,
                    ByVal view As GridView,
                    ByVal source As BindingSource,
                    ByVal unitTable As DataTable)
        If actionPanel Is Nothing Then Throw New ArgumentNullException(NameOf(actionPanel))
        If view Is Nothing Then Throw New ArgumentNullException(NameOf(view))
        If source Is Nothing Then Throw New ArgumentNullException(NameOf(source))
        If unitTable Is Nothing Then Throw New ArgumentNullException(NameOf(unitTable))

        _view = view
        _source = source
        _unitTable = unitTable
        _summaryCard = New PanelControl()
        _summaryLabel = New LabelControl()

        ConfigureActionPanel(actionPanel, actionTable)
        ConfigureSummaryCard(actionPanel)
        AddHandler _source.ListChanged, AddressOf Source_ListChanged
        AddHandler _view.CellValueChanged, AddressOf View_CellValueChanged
        AddHandler _view.RowCountChanged, AddressOf View_RowCountChanged
        ' When the card is disposed together with its form, the presenter unhooks itself, so the
        ' source and view stop calling Refresh on a dead label.
        AddHandler _summaryCard.Disposed, AddressOf SummaryCard_Disposed
        Refresh()
    End Sub

    ''' <summary>
    ''' Construction has visible side effects: it grows the panel, adds a card and hooks events.
    ''' Attaching twice to the same panel therefore adds a second band and a second card.
    ''' </summary>
    Public Shared Function Attach(ByVal actionPanel As PanelControl,
                                  ByVal actionTable As TableLayoutPanel,
                                  ByVal view As GridView,
                                  ByVal source As BindingSource,
                                  ByVal unitTable As DataTable) As InvoiceLineSummaryPresenter
        Return New InvoiceLineSummaryPresenter(actionPanel, actionTable, view, source, unitTable)
    End Function

    ''' <summary>
    ''' Recomputes from scratch over source.List. Variety counts distinct trimmed, case-insensitive
    ''' idmal values. Pieces sums the absolute miqdar of rows whose idolcu is a piece unit. Example:
    ''' rows (5, piece, 2), ( 5 , piece, -1) and (7, other unit, 10) give VarietyCount 2 and
    ''' PieceQuantity 3.
    ''' </summary>
    Public Shared Function Calculate(ByVal source As BindingSource,
                                     ByVal unitTable As DataTable) As InvoiceLineSummary
        If source Is Nothing OrElse unitTable Is Nothing Then Return New InvoiceLineSummary(0, 0D)

        Dim pieceUnitIds = BuildPieceUnitIds(unitTable)
        Dim itemIds = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim pieceQuantity As Decimal = 0D

        For Each item As Object In source.List
            If Not IsUsableItem(item) Then Continue For

            Dim itemId As String = NormalizeKey(ReadValue(item, "idmal"))
            ' Rows with a blank idmal or "0" are left out of both totals, so a line with no
            ' product chosen yet does not count.
            If String.IsNullOrWhiteSpace(itemId) OrElse itemId = "0" Then Continue For

            ' The product is counted for variety before the unit check, so products measured in
            ' other units still add to the variety count but not to the pieces total.
            itemIds.Add(itemId)
            Dim unitId As String = NormalizeKey(ReadValue(item, "idolcu"))
            If Not pieceUnitIds.Contains(unitId) Then Continue For

            Dim quantity As Decimal
            If TryReadDecimal(ReadValue(item, "miqdar"), quantity) Then
                ' Absolute values are summed, so a line of -3 and a line of 2 add up to 5 rather
                ' than -1. Quantities that cannot be read add nothing.
                pieceQuantity += Math.Abs(quantity)
            End If
        Next

        Return New InvoiceLineSummary(itemIds.Count, pieceQuantity)
    End Function

    ''' <summary>
    ''' Recalculates every row on each call and rewrites the label. It does nothing once the
    ''' presenter or the label has been disposed.
    ''' </summary>
    Public Sub Refresh()
        If _disposed OrElse _summaryLabel.IsDisposed Then Return

        Dim summary = Calculate(_source, _unitTable)
        _summaryLabel.Text = summary.ToDisplayText()
        _summaryLabel.AccessibleDescription = "Fakturadakı məhsul çeşidi və yalnız ədəd ölçülü məhsulların miqdarı"
    End Sub

    ''' <summary>
    ''' The panel grows by SummaryBandHeight, and the button table is moved into the bottom band.
    ''' </summary>
    Private Sub ConfigureActionPanel(ByVal actionPanel As PanelControl,
                                     ByVal actionTable As TableLayoutPanel)
        actionPanel.SuspendLayout()
        Try
            Dim actionPanelHeight As Integer = actionPanel.Height
            actionPanel.Height = actionPanelHeight + SummaryBandHeight

            If actionTable IsNot Nothing Then
                ' A Fill-docked table would stretch over the new top band as well. It is therefore
                ' undocked and given an explicit height and position, with a Bottom anchor that
                ' keeps it in the lower band when the panel resizes.
                Dim atStableFillBottom As Boolean = actionTable.Dock = DockStyle.Fill
                Dim stableHeight As Integer
                If atStableFillBottom Then
                    ' The height is derived from the panel's height before growth. For a panel 56
                    ' high with 6-pixel top and bottom padding, that gives max(32, 56 - 12) = 44.
                    ' If the client height then equals the new 96, the table's top is 96 - 6 - 44
                    ' = 46.
                    stableHeight = Math.Max(32, actionPanelHeight - actionPanel.Padding.Vertical)
                Else
                    stableHeight = Math.Max(31, actionTable.Height)
                End If
                Dim stableWidth As Integer = actionTable.Width

                actionTable.Dock = DockStyle.None
                actionTable.Height = stableHeight
                actionTable.Location = New Point(
                    actionPanel.Padding.Left,
                    actionPanel.ClientSize.Height - actionPanel.Padding.Bottom - stableHeight)
                If atStableFillBottom Then
                    ' A table that was filling keeps stretching horizontally: its width is the
                    ' client width minus the horizontal padding, at least 100. A table that was
                    ' not filling keeps its previous width and a left anchor only.
                    actionTable.Width = Math.Max(100, actionPanel.ClientSize.Width - actionPanel.Padding.Horizontal)
                    actionTable.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                Else
                    actionTable.Width = stableWidth
                    actionTable.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                End If
            Else
                ' Existing forms without the compact table keep their button layout;
                ' the summary simply uses the newly created top band.
                For Each control As Control In actionPanel.Controls
                    ' Docked controls are left alone because docking repositions them itself; only
                    ' free-positioned controls need the manual shift.
                    If control.Dock = DockStyle.None Then control.Top += SummaryBandHeight
                Next
            End If
        Finally
            actionPanel.ResumeLayout(True)
        End Try
    End Sub

    ''' <summary>
    ''' Places the card in the top band, at least 8 pixels from the left and 5 from the top.
    ''' </summary>
    Private Sub ConfigureSummaryCard(ByVal actionPanel As PanelControl)
        _summaryCard.Name = "InvoiceLineSummaryCard"
        _summaryCard.BorderStyle = BorderStyles.Simple
        _summaryCard.Location = New Point(
            Math.Max(8, actionPanel.Padding.Left),
            Math.Max(5, actionPanel.Padding.Top))
        ' The width is capped at 340 and kept at least 220. A 1000-pixel client gives min(340,
        ' max(220, 980)) = 340; a 200-pixel client gives min(340, max(220, 180)) = 220.
        _summaryCard.Size = New Size(
            Math.Min(SummaryCardWidth, Math.Max(220, actionPanel.ClientSize.Width - 20)),
            32)
        _summaryCard.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        _summaryCard.Appearance.BackColor = Color.FromArgb(239, 246, 255)
        _summaryCard.Appearance.BorderColor = Color.FromArgb(147, 197, 253)
        _summaryCard.Appearance.Options.UseBackColor = True
        _summaryCard.Appearance.Options.UseBorderColor = True
        _summaryCard.Padding = New Padding(5, 0, 4, 0)

        Dim accent As New Panel() With {
            .Dock = DockStyle.Left,
            .Width = 4,
            .BackColor = Color.FromArgb(37, 99, 235),
            .Margin = New Padding(0)
        }

        _summaryLabel.Name = "InvoiceLineSummaryLabel"
        _summaryLabel.AutoSizeMode = LabelAutoSizeMode.Horizontal
        _summaryLabel.Dock = DockStyle.Fill
        _summaryLabel.Padding = New Padding(10, 0, 6, 0)
        _summaryLabel.Appearance.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        _summaryLabel.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
        _summaryLabel.Appearance.Options.UseFont = True
        _summaryLabel.Appearance.Options.UseForeColor = True
        _summaryLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center
        _summaryLabel.ToolTip = "Çeşid: unikal məhsul sayı. Ədəd: yalnız Ədəd ölçü vahidinin miqdarı."

        ' The label is added before the accent, which puts the accent behind it in z-order.
        ' WinForms then docks the accent to the left edge first, and the Fill label takes the
        ' rest. Reversing the two adds would let the label cover the accent strip.
        _summaryCard.Controls.Add(_summaryLabel)
        _summaryCard.Controls.Add(accent)
        actionPanel.Controls.Add(_summaryCard)
        ' Keeps the card above any existing panel controls that overlap the top band.
        _summaryCard.BringToFront()
    End Sub

    ''' <summary>
    ''' Collects the trimmed ids of non-deleted unit rows whose olcutipi reads as PieceUnitType. If
    ''' either column is missing, the set is empty and the pieces total is always 0.
    ''' </summary>
    Private Shared Function BuildPieceUnitIds(ByVal unitTable As DataTable) As HashSet(Of String)
        Dim unitIds = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        If Not unitTable.Columns.Contains("id") OrElse Not unitTable.Columns.Contains("olcutipi") Then Return unitIds

        For Each row As DataRow In unitTable.Rows
            ' Reading values from a deleted row throws, so such rows are skipped.
            If row.RowState = DataRowState.Deleted Then Continue For

            Dim type As Decimal
            If TryReadDecimal(row("olcutipi"), type) AndAlso type = PieceUnitType Then
                unitIds.Add(NormalizeKey(row("id")))
            End If
        Next

        Return unitIds
    End Function

    ''' <summary>
    ''' Deleted and detached rows (rows not in their table) are excluded. Any other non-null object
    ''' is accepted and read through its properties.
    ''' </summary>
    Private Shared Function IsUsableItem(ByVal item As Object) As Boolean
        If item Is Nothing Then Return False

        Dim rowView As DataRowView = TryCast(item, DataRowView)
        If rowView IsNot Nothing Then
            Return rowView.Row.RowState <> DataRowState.Deleted AndAlso
                   rowView.Row.RowState <> DataRowState.Detached
        End If

        Dim row As DataRow = TryCast(item, DataRow)
        If row IsNot Nothing Then
            Return row.RowState <> DataRowState.Deleted AndAlso
                   row.RowState <> DataRowState.Detached
        End If

        Return True
    End Function

    ''' <summary>
    ''' A missing column or property yields Nothing, which NormalizeKey turns into an empty key, so
    ''' the row is skipped without an error.
    ''' </summary>
    Private Shared Function ReadValue(ByVal item As Object, ByVal fieldName As String) As Object
        Dim rowView As DataRowView = TryCast(item, DataRowView)
        If rowView IsNot Nothing Then
            Return If(rowView.DataView.Table.Columns.Contains(fieldName), rowView(fieldName), Nothing)
        End If

        Dim row As DataRow = TryCast(item, DataRow)
        If row IsNot Nothing Then
            Return If(row.Table.Columns.Contains(fieldName), row(fieldName), Nothing)
        End If

        ' The property lookup ignores case, so a plain object exposing IdMal still matches idmal.
        Dim descriptor = System.ComponentModel.TypeDescriptor.GetProperties(item).Find(fieldName, True)
        If descriptor Is Nothing Then Return Nothing
        Return descriptor.GetValue(item)
    End Function

    ''' <summary>
    ''' Formats with the invariant culture and trims, so that unit-table ids and line ids compare as
    ''' the same text. For example, an integer 12 and the string " 12" both become "12".
    ''' </summary>
    Private Shared Function NormalizeKey(ByVal value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then Return String.Empty
        Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture).Trim()
    End Function

    ''' <summary>
    ''' Numeric types and invariant-format strings are converted directly. If that throws, the text
    ''' is parsed again in the current culture. A false result leaves result at 0, and the caller
    ''' then ignores the value.
    ''' </summary>
    Private Shared Function TryReadDecimal(ByVal value As Object, ByRef result As Decimal) As Boolean
        result = 0D
        If value Is Nothing OrElse value Is DBNull.Value Then Return False

        Try
            result = Convert.ToDecimal(value, Globalization.CultureInfo.InvariantCulture)
            Return True
        Catch ex As Exception
            Return Decimal.TryParse(Convert.ToString(value, Globalization.CultureInfo.CurrentCulture), result)
        End Try
    End Function

    ''' <summary>
    ''' Adds, removals and committed edits in the binding source all trigger a full recalculation.
    ''' </summary>
    Private Sub Source_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Refresh()
    End Sub

    ''' <summary>
    ''' Edits made in the grid may not reach the source until they are committed, so cell changes
    ''' are also watched. A missing column recalculates just in case.
    ''' </summary>
    Private Sub View_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        If e.Column Is Nothing Then
            Refresh()
            Return
        End If

        ' The field name is lower-cased, so only edits to the three fields Calculate reads trigger
        ' a refresh, whatever their case.
        Select Case e.Column.FieldName.ToLowerInvariant()
            Case "idmal", "idolcu", "miqdar"
                Refresh()
        End Select
    End Sub

    ''' <summary>
    ''' A change in the number of grid rows, for example one caused by adding or deleting a line,
    ''' also recalculates; duplicate refreshes just produce the same totals.
    ''' </summary>
    Private Sub View_RowCountChanged(ByVal sender As Object, ByVal e As EventArgs)
        Refresh()
    End Sub

    Private Sub SummaryCard_Disposed(ByVal sender As Object, ByVal e As EventArgs)
        Dispose()
    End Sub

    ''' <summary>
    ''' Only unhooks the four handlers and marks the presenter disposed; the card and label stay
    ''' under their parent control's ownership.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return

        _disposed = True
        RemoveHandler _source.ListChanged, AddressOf Source_ListChanged
        RemoveHandler _view.CellValueChanged, AddressOf View_CellValueChanged
        RemoveHandler _view.RowCountChanged, AddressOf View_RowCountChanged
        RemoveHandler _summaryCard.Disposed, AddressOf SummaryCard_Disposed
    End Sub
End Class
