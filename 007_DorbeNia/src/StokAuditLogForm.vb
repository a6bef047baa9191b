Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' Modal form showing one product's stock-card audit log in a read-only grid; it queries the
''' database when it opens and again on every refresh, and rebuilds the column layout after each
''' load.
''' </summary>
Public Class StokAuditLogForm
    Inherits XtraForm

    Private ReadOnly _productId As Integer
    Private ReadOnly _productName As String

    Public Sub New(productId As Integer, productName As String)
        _productId = productId
        ' A null name becomes empty so BuildTitle can fall back to "Stok"; both fields are set
        ' before InitializeComponent because the designer code calls BuildTitle for the title
        ' label text.
        _productName = If(productName, "")
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Takes raw cell values, so the id must be non-null, not DBNull, parse as a whole number
    ''' and be above zero; "12" opens the form, while "12.5", "abc" or "0" only show the
    ''' warning.
    ''' </summary>
    Public Shared Sub ShowForProduct(productIdValue As Object, productNameValue As Object,
            Optional owner As IWin32Window = Nothing)
        Dim productId As Integer
        If productIdValue Is Nothing OrElse productIdValue Is DBNull.Value OrElse
                Not Integer.TryParse(Convert.ToString(productIdValue), productId) OrElse productId <= 0 Then
            XtraMessageBox.Show("Stok secilmeyib.", "Stok Audit Log", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Convert.ToString turns Nothing or DBNull into an empty string, giving the default
        ' title; Using disposes the form once the modal dialog closes.
        Using form As New StokAuditLogForm(productId, Convert.ToString(productNameValue))
            If owner Is Nothing Then
                form.ShowDialog()
            Else
                form.ShowDialog(owner)
            End If
        End Using
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' The base call raises the Load event first, then the log is read, so each opening
        ' fetches fresh rows.
        LoadAuditLog()
    End Sub

    Private Function BuildTitle() As String
        Dim productName = If(String.IsNullOrWhiteSpace(_productName), "Stok", _productName)
        Return $"{productName} - stok tarixçəsi"
    End Function

    ''' <summary>
    ''' Called from InitializeComponent before any data is bound; the view is made read-only and
    ''' filtering is turned off at view level, while per-column filtering is turned off later in
    ''' ConfigureColumns.
    ''' </summary>
    Private Sub ConfigureGridView()
        _gridView.OptionsBehavior.Editable = False
        _gridView.OptionsSelection.EnableAppearanceFocusedCell = False
        _gridView.OptionsCustomization.AllowFilter = False
        _gridView.OptionsFilter.AllowFilterEditor = False
        _gridView.OptionsView.ShowAutoFilterRow = False
        _gridView.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
        _gridView.OptionsView.ShowGroupPanel = False
        _gridView.OptionsView.ColumnAutoWidth = True
        _gridView.OptionsView.EnableAppearanceOddRow = True

        _gridView.Appearance.Row.Font = New Font("Segoe UI", 11.0F)
        _gridView.Appearance.HeaderPanel.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        _gridView.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        _gridView.Appearance.FocusedRow.BackColor = Color.FromArgb(30, 117, 190)
        _gridView.Appearance.FocusedRow.ForeColor = Color.White
        _gridView.Appearance.OddRow.BackColor = Color.FromArgb(248, 250, 252)
        _gridView.Appearance.Row.Options.UseFont = True
        _gridView.Appearance.HeaderPanel.Options.UseFont = True
        _gridView.Appearance.HeaderPanel.Options.UseTextOptions = True
        _gridView.Appearance.FocusedRow.Options.UseBackColor = True
        _gridView.Appearance.FocusedRow.Options.UseForeColor = True
        _gridView.Appearance.OddRow.Options.UseBackColor = True
        _gridView.RowHeight = 30
        _gridView.ColumnPanelRowHeight = 34
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs)
        LoadAuditLog()
    End Sub

    ''' <summary>
    ''' If the service throws, the error is shown and DataSource is left as it was, so the
    ''' previous rows stay visible.
    ''' </summary>
    Private Sub LoadAuditLog()
        Try
            Dim table As DataTable = StokAuditLogService.LoadProductLog(_productId)
            ' The grid builds its columns from the new table, so captions, widths and
            ' visibility must be applied again after every binding.
            _gridControl.DataSource = table
            ConfigureColumns()
        Catch ex As Exception
            XtraMessageBox.Show("Stok audit log oxunmadi: " & ex.Message, "Stok Audit Log",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ConfigureColumns()
        ' No columns means the binding produced nothing to lay out.
        If _gridView.Columns.Count = 0 Then Return

        DisableColumnFiltering()

        ' The later calls with an index decide the final state, for example TarixSaat ends at
        ' width 150 in position 4, and HostAdi, hidden above, is shown again as "Kompüter" at
        ' position 6.
        SetColumn("TarixSaat", "Tarix / saat", 165)
        SetColumn("Emeliyyat", "Əməliyyat", 190)
        SetColumn("SaheAdi", "Dəyişən məlumat", 180)
        SetColumn("EvvelkiDeyer", "Əvvəlki məlumat", 300)
        SetColumn("YeniDeyer", "Yeni məlumat", 300)
        HideColumn("Id")
        HideColumn("IdMehsul")
        HideColumn("Sahe")
        HideColumn("MehsulAdi")
        HideColumn("Barkod")
        HideColumn("DbIstifadeci")
        HideColumn("HostAdi")
        HideColumn("ProgramAdi")
        HideColumn("SessionId")
        SetColumn("Emeliyyat", "Əməliyyat", 165, 0)
        SetColumn("SaheAdi", "Dəyişən məlumat", 165, 1)
        SetColumn("EvvelkiDeyer", "Əvvəlki məlumat", 240, 2)
        SetColumn("YeniDeyer", "Yeni məlumat", 240, 3)
        SetColumn("TarixSaat", "Tarix / saat", 150, 4)
        SetColumn("AppIstifadeci", "İstifadəçi", 135, 5)
        SetColumn("HostAdi", "Kompüter", 125, 6)

        ' Dates are shown as day.month.year with 24-hour time to the second.
        If _gridView.Columns("TarixSaat") IsNot Nothing Then
            _gridView.Columns("TarixSaat").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            _gridView.Columns("TarixSaat").DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        End If

        ' Forces the view to redraw with the changed captions, widths and order.
        _gridView.LayoutChanged()
    End Sub

    ''' <summary>
    ''' Field names the table lacks are skipped silently; the default index of -1 keeps the
    ''' column's current position.
    ''' </summary>
    Private Sub SetColumn(fieldName As String, caption As String, width As Integer, Optional visibleIndex As Integer = -1)
        Dim column = _gridView.Columns(fieldName)
        If column Is Nothing Then Return
        column.Caption = caption
        column.Width = width
        column.Visible = True
        If visibleIndex >= 0 Then column.VisibleIndex = visibleIndex
        DisableColumnFiltering(column)
    End Sub

    Private Sub HideColumn(fieldName As String)
        Dim column = _gridView.Columns(fieldName)
        If column Is Nothing Then Return
        column.Visible = False
        DisableColumnFiltering(column)
    End Sub

    ''' <summary>
    ''' Covers every column, including ones no SetColumn or HideColumn call names.
    ''' </summary>
    Private Sub DisableColumnFiltering()
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In _gridView.Columns
            DisableColumnFiltering(column)
        Next
    End Sub

    Private Sub DisableColumnFiltering(column As DevExpress.XtraGrid.Columns.GridColumn)
        If column Is Nothing Then Return

        column.OptionsFilter.AllowAutoFilter = False
        column.OptionsFilter.AllowFilter = False
    End Sub
End Class
