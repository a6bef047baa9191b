Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class FrmPendingSales

    ''' <summary>
    ''' Folder scanned for *.xml sales. It is created on every load if absent, so the listing never
    ''' fails because the folder is missing.
    ''' </summary>
    Private ReadOnly PendingRoot As String = "C:\Log\PendingSales"

    Private topPanel As PanelControl
    Private btnRefresh As SimpleButton
    Private btnDelete As SimpleButton
    Private chkToday As CheckEdit
    Private lblCount As LabelControl
    Private lblInfo As LabelControl

    Private split As SplitContainerControl
    Private gridFiles As GridControl
    Private viewFiles As GridView
    Private gridItems As GridControl
    Private viewItems As GridView

    ''' <summary>
    ''' dtFiles holds one row per listed file. Its hidden filePath column is the only link back to
    ''' disk and is used by item loading and deletion. dtItems holds the lines of the focused file
    ''' only and is refilled on every focus change.
    ''' </summary>
    Private dtFiles As DataTable
    Private dtItems As DataTable

    ''' <summary>
    ''' The UI and tables must exist before LoadFiles runs, because it writes into dtFiles, dtItems
    ''' and both labels.
    ''' </summary>
    Public Sub New()
        InitializeUi()
        LoadFiles()
    End Sub

    Private Sub InitializeUi()
        Text = "Satış Getməyənlər"
        StartPosition = FormStartPosition.CenterParent
        Width = 1100
        Height = 700

        topPanel = New PanelControl With {.Dock = DockStyle.Top, .Height = 52}
        btnRefresh = New SimpleButton With {.Text = "Yenilə", .Left = 10, .Top = 12, .Width = 90}
        btnDelete = New SimpleButton With {.Text = "Sil", .Left = 110, .Top = 12, .Width = 90}
        chkToday = New CheckEdit With {.Text = "Yalnız bu gün", .Left = 220, .Top = 15, .Width = 140}
        ' Set before the CheckedChanged handler is attached below, so no reload runs while the
        ' tables are still Nothing.
        chkToday.Checked = True
        lblCount = New LabelControl With {.Left = 380, .Top = 16, .AutoSizeMode = LabelAutoSizeMode.None, .Width = 250}
        lblInfo = New LabelControl With {.Left = 650, .Top = 16, .AutoSizeMode = LabelAutoSizeMode.None, .Width = 420}

        topPanel.Controls.Add(btnRefresh)
        topPanel.Controls.Add(btnDelete)
        topPanel.Controls.Add(chkToday)
        topPanel.Controls.Add(lblCount)
        topPanel.Controls.Add(lblInfo)

        ' Horizontal = False stacks the panels: the file list sits on top (330 px high) and the
        ' item lines sit beneath it.
        split = New SplitContainerControl With {.Dock = DockStyle.Fill, .Horizontal = False, .SplitterPosition = 330}

        gridFiles = New GridControl With {.Dock = DockStyle.Fill}
        viewFiles = New GridView(gridFiles)
        gridFiles.MainView = viewFiles
        gridFiles.ViewCollection.Add(viewFiles)

        gridItems = New GridControl With {.Dock = DockStyle.Fill}
        viewItems = New GridView(gridItems)
        gridItems.MainView = viewItems
        gridItems.ViewCollection.Add(viewItems)

        split.Panel1.Controls.Add(gridFiles)
        split.Panel2.Controls.Add(gridItems)

        ' The Fill split is added before the Top panel so docking gives the panel its strip first
        ' and the split fills only the rest. In the reverse order the grids would extend under the
        ' buttons.
        Controls.Add(split)
        Controls.Add(topPanel)

        AddHandler btnRefresh.Click, AddressOf BtnRefresh_Click
        AddHandler btnDelete.Click, AddressOf BtnDelete_Click
        AddHandler chkToday.CheckedChanged, AddressOf ChkToday_CheckedChanged
        AddHandler viewFiles.FocusedRowChanged, AddressOf ViewFiles_FocusedRowChanged

        SetupTables()
        SetupViews()
    End Sub

    ''' <summary>
    ''' Column order matters because LoadFiles and LoadItemsFromFocused add rows by position. A new
    ''' or moved column must be matched in those Rows.Add calls.
    ''' </summary>
    Private Sub SetupTables()
        dtFiles = New DataTable()
        dtFiles.Columns.Add("filePath", GetType(String))
        dtFiles.Columns.Add("createdAt", GetType(DateTime))
        dtFiles.Columns.Add("user", GetType(String))
        dtFiles.Columns.Add("nomre", GetType(String))
        dtFiles.Columns.Add("yekun", GetType(Decimal))
        dtFiles.Columns.Add("itemCount", GetType(Integer))
        dtFiles.Columns.Add("errorMessage", GetType(String))

        dtItems = New DataTable()
        dtItems.Columns.Add("mehsulad", GetType(String))
        dtItems.Columns.Add("barkod", GetType(String))
        dtItems.Columns.Add("miqdar", GetType(Decimal))
        dtItems.Columns.Add("qiymet", GetType(Decimal))
        dtItems.Columns.Add("setirToplam", GetType(Decimal))
    End Sub

    ''' <summary>
    ''' The column lookups by name rely on the views creating one column per DataTable column when
    ''' DataSource is assigned, so SetupTables must run first.
    ''' </summary>
    Private Sub SetupViews()
        gridFiles.DataSource = dtFiles
        viewFiles.OptionsBehavior.Editable = False
        viewFiles.OptionsSelection.EnableAppearanceFocusedCell = False
        viewFiles.OptionsView.ShowGroupPanel = False
        viewFiles.OptionsView.ColumnAutoWidth = False

        viewFiles.Columns("filePath").Visible = False
        viewFiles.Columns("createdAt").Caption = "Tarix/Saat"
        viewFiles.Columns("createdAt").DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
        viewFiles.Columns("createdAt").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        viewFiles.Columns("user").Caption = "İstifadəçi"
        viewFiles.Columns("nomre").Caption = "Qəbz №"

        viewFiles.Columns("yekun").Caption = "Yekun"
        viewFiles.Columns("yekun").DisplayFormat.FormatString = "0.00"
        viewFiles.Columns("yekun").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        viewFiles.Columns("itemCount").Caption = "Məhsul sayı"
        viewFiles.Columns("errorMessage").Caption = "Səbəb"

        viewFiles.BestFitColumns()

        gridItems.DataSource = dtItems
        viewItems.OptionsBehavior.Editable = False
        viewItems.OptionsSelection.EnableAppearanceFocusedCell = False
        viewItems.OptionsView.ShowGroupPanel = False
        viewItems.OptionsView.ColumnAutoWidth = False

        viewItems.Columns("mehsulad").Caption = "Məhsul"
        viewItems.Columns("barkod").Caption = "Barkod"
        viewItems.Columns("miqdar").Caption = "Miqdar"
        viewItems.Columns("miqdar").DisplayFormat.FormatString = "0.###"
        viewItems.Columns("miqdar").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        viewItems.Columns("qiymet").Caption = "Qiymət"
        viewItems.Columns("qiymet").DisplayFormat.FormatString = "0.00"
        viewItems.Columns("qiymet").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        viewItems.Columns("setirToplam").Caption = "Sətir toplam"
        viewItems.Columns("setirToplam").DisplayFormat.FormatString = "0.00"
        viewItems.Columns("setirToplam").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        viewItems.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Clearing dtItems and lblInfo first means no stale detail view remains when no file is found
    ''' or none passes the filter.
    ''' </summary>
    Private Sub LoadFiles()
        dtFiles.Rows.Clear()
        dtItems.Rows.Clear()
        lblInfo.Text = ""

        IO.Directory.CreateDirectory(PendingRoot)

        ' Files are ordered by their full path text, descending, not by file date.
        Dim files = IO.Directory.GetFiles(PendingRoot, "*.xml").OrderByDescending(Function(f) f).ToList()
        For Each f In files
            Dim dtWrite As DateTime = IO.File.GetLastWriteTime(f)

            Dim user, nomre As String
            Dim yekun As Decimal
            Dim itemCount As Integer
            Dim errMsg As String

            ' These defaults stay when a file or field cannot be read. A file that cannot be
            ' parsed is still listed with its last write time and empty fields, so it can be seen
            ' and deleted.
            user = "" : nomre = "" : yekun = 0D : itemCount = 0 : errMsg = ""

            Try
                Dim ds As New DataSet()
                ds.ReadXml(f, XmlReadMode.ReadSchema)

                If ds.Tables.Contains("Meta") AndAlso ds.Tables("Meta").Rows.Count > 0 Then
                    Dim r = ds.Tables("Meta").Rows(0)

                    ' The Meta createdAt value replaces the file's last write time, and this is
                    ' the value the today filter below checks.
                    Try : dtWrite = Convert.ToDateTime(r("createdAt")) : Catch : End Try
                    Try : user = r("user").ToString() : Catch : End Try
                    Try : errMsg = r("errorMessage").ToString() : Catch : End Try
                End If

                If ds.Tables.Contains("Qaimeler") AndAlso ds.Tables("Qaimeler").Rows.Count > 0 Then
                    Dim r = ds.Tables("Qaimeler").Rows(0)
                    Try : nomre = r("nomre").ToString() : Catch : End Try
                    Try
                        ' yekunmebleg wins over mebleg when both columns exist. A missing or
                        ' non-numeric value leaves 0.
                        If ds.Tables("Qaimeler").Columns.Contains("yekunmebleg") Then
                            yekun = Convert.ToDecimal(r("yekunmebleg"))
                        ElseIf ds.Tables("Qaimeler").Columns.Contains("mebleg") Then
                            yekun = Convert.ToDecimal(r("mebleg"))
                        End If
                    Catch
                        yekun = 0D
                    End Try
                End If

                If ds.Tables.Contains("Perakendemalhereket") Then
                    For Each mhr As DataRow In ds.Tables("Perakendemalhereket").Rows
                        Dim miq As Decimal = 0D
                        Try : miq = Convert.ToDecimal(mhr("miqdar")) : Catch : miq = 0D : End Try
                        ' Only positive quantities are counted, the same rule that hides lines in
                        ' the item grid. For example, quantities 2, 0, -1 and one unreadable value
                        ' give a count of 1.
                        If miq > 0D Then itemCount += 1
                    Next
                End If
            Catch
            End Try

            ' The filter runs after parsing, so every file is still read even when today-only is
            ' on.
            If chkToday.Checked AndAlso dtWrite.Date <> DateTime.Today Then
                Continue For
            End If

            dtFiles.Rows.Add(f, dtWrite, user, nomre, yekun, itemCount, errMsg)
        Next

        lblCount.Text = "Say: " & dtFiles.Rows.Count.ToString()
        viewFiles.BestFitColumns()

        ' Focus moves to the first row and the items are loaded explicitly. This covers the case
        ' where the handle was already 0 and no change event fires. If the event does fire, it
        ' only repeats the same clear-and-fill.
        If dtFiles.Rows.Count > 0 Then
            viewFiles.FocusedRowHandle = 0
            LoadItemsFromFocused()
        End If
    End Sub

    ''' <summary>
    ''' The focused row's file is read from disk again each time, not cached, so the detail shows
    ''' the file's current content. Any read error leaves the item grid empty.
    ''' </summary>
    Private Sub LoadItemsFromFocused()
        dtItems.Rows.Clear()
        lblInfo.Text = ""

        Dim fh As Integer = viewFiles.FocusedRowHandle
        ' A negative handle means no data row is focused, for example when the list is empty.
        If fh < 0 Then Exit Sub

        Dim filePath As String = TryCast(viewFiles.GetRowCellValue(fh, "filePath"), String)
        If String.IsNullOrEmpty(filePath) Then Exit Sub

        Try
            Dim ds As New DataSet()
            ds.ReadXml(filePath, XmlReadMode.ReadSchema)

            Dim user As String = ""
            Dim errMsg As String = ""

            If ds.Tables.Contains("Meta") AndAlso ds.Tables("Meta").Rows.Count > 0 Then
                Dim r = ds.Tables("Meta").Rows(0)
                ' The label shows the Meta creation time in the same format as the list. It is
                ' followed by " | " and the error text only when error text exists.
                Try : user = Convert.ToDateTime(r("createdAt")).ToString("dd.MM.yyyy HH:mm") : Catch : End Try
                Try : errMsg = r("errorMessage").ToString() : Catch : End Try
            End If

            lblInfo.Text = user & If(String.IsNullOrEmpty(errMsg), "", " | " & errMsg)

            If ds.Tables.Contains("Perakendemalhereket") Then
                For Each r As DataRow In ds.Tables("Perakendemalhereket").Rows
                    Dim ad As String = ""
                    Dim barkod As String = ""
                    Dim miqdar As Decimal = 0D
                    Dim qiymet As Decimal = 0D

                    Try : ad = r("mehsulad").ToString() : Catch : End Try
                    Try : barkod = r("barkod").ToString() : Catch : End Try
                    Try : miqdar = Convert.ToDecimal(r("miqdar")) : Catch : miqdar = 0D : End Try
                    Try : qiymet = Convert.ToDecimal(r("qiymet")) : Catch : qiymet = 0D : End Try

                    If miqdar <= 0D Then Continue For
                    ' The line total is computed here, not read from the file. For example, 1.5 ×
                    ' 2.40 gives 3.60.
                    dtItems.Rows.Add(ad, barkod, miqdar, qiymet, miqdar * qiymet)
                Next
            End If

        Catch
        End Try

        viewItems.BestFitColumns()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs)
        LoadFiles()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs)
        ' Row handles are turned into paths inside the loop, before LoadFiles rebuilds the table.
        ' After the rebuild these handles would point to other rows.
        Dim rows = viewFiles.GetSelectedRows()
        If rows Is Nothing OrElse rows.Length = 0 Then
            XtraMessageBox.Show("Silmək üçün seçim edin.")
            Exit Sub
        End If

        If XtraMessageBox.Show("Seçilənləri silmək istəyirsiniz?", "Təsdiq", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub

        For Each h In rows
            Dim fp As String = TryCast(viewFiles.GetRowCellValue(h, "filePath"), String)
            Try
                ' A failed delete is ignored for that file only, and the file simply reappears in
                ' the reloaded list.
                If Not String.IsNullOrEmpty(fp) AndAlso IO.File.Exists(fp) Then IO.File.Delete(fp)
            Catch
            End Try
        Next

        LoadFiles()
    End Sub

    ''' <summary>
    ''' The list is reloaded from disk instead of filtering the current rows, because files that
    ''' were skipped were never added to dtFiles.
    ''' </summary>
    Private Sub ChkToday_CheckedChanged(sender As Object, e As EventArgs)
        LoadFiles()
    End Sub

    Private Sub ViewFiles_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        LoadItemsFromFocused()
    End Sub

End Class
