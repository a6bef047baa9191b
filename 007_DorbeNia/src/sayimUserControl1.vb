Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Shows stock counts in a grid whose columns are built in code, with a saved XML layout laid over
''' them, and reloads the rows from MobilSayimRepository at load, every 30 seconds, and after each
''' open, create or delete. _loading keeps reloads from overlapping. _restoringLayout stops the
''' grid's column events from saving the layout while columns are being built or restored. Opening
''' or creating a count shows the sayimfakturam dialog modally and reloads when it closes. The
''' layout is saved on each column move or resize and again when the control's handle is destroyed.
''' </summary>
Public Class sayimUserControl1
    Private ReadOnly _refreshTimer As New System.Windows.Forms.Timer()
    Private _loading As Boolean
    Private _restoringLayout As Boolean
    Private ReadOnly _layoutFile As String = IO.Path.Combine(Application.StartupPath, "xml", "mobilsayimsiyahi.xml")

    Private Sub sayimUserControl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing and adding columns raises ColumnPositionChanged, which would otherwise write
        ' the default columns over the saved layout file before RestoreGridLayout could read it.
        _restoringLayout = True
        Try
            ConfigureGrid()
        Finally
            _restoringLayout = False
        End Try

        ' The restore must follow ConfigureGrid so the saved layout is applied to the columns
        ' built there.
        RestoreGridLayout()
        AddColumnCustomizationCommand()

        _refreshTimer.Interval = 30000
        AddHandler _refreshTimer.Tick, AddressOf RefreshTimer_Tick
        _refreshTimer.Start()

        Yukle()
    End Sub

    Private Sub sayimUserControl1_HandleDestroyed(sender As Object, e As EventArgs) Handles Me.HandleDestroyed
        ' The layout is saved while the grid and view still exist, so the final column state is
        ' kept even if the user never moved a column.
        SaveGridLayout()
    End Sub

    Private Sub sayimUserControl1_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        _refreshTimer.Stop()
        _refreshTimer.Dispose()
    End Sub

    Private Sub RefreshTimer_Tick(sender As Object, e As EventArgs)
        ' Timer reloads run silently, so a lasting database error does not show a message box
        ' every 30 seconds.
        If Visible AndAlso Not _loading Then Yukle(True)
    End Sub

    Public Sub Yukle(Optional silent As Boolean = False)
        ' A reload that starts while another is running is dropped, not queued.
        If _loading Then Exit Sub
        _loading = True
        Try
            Dim repository As New MobilSayimRepository()
            repository.EnsureSchema(False)
            ' The search text also goes to the query. The result replaces the designer's binding
            ' source as the grid's data source.
            GridControl1.DataSource = repository.LoadCounts(TextEdit1.Text)
            ' Best fit runs only while no layout file exists; otherwise it would override the
            ' restored widths on every reload.
            If Not IO.File.Exists(_layoutFile) Then GridView1.BestFitColumns()
        Catch ex As Exception
            If Not silent Then
                MessageBox.Show(ex.Message, "Sayım", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            _loading = False
        End Try
    End Sub

    Private Sub ConfigureGrid()
        ' The designer columns are removed. The field names added below must match the properties
        ' of the rows LoadCounts returns, or the cells stay empty.
        GridView1.Columns.Clear()
        With GridView1
            .OptionsBehavior.Editable = False
            .OptionsView.ShowGroupPanel = False
            .OptionsView.ShowAutoFilterRow = False
            .OptionsView.RowAutoHeight = True
            .OptionsCustomization.AllowColumnMoving = True
            .OptionsCustomization.AllowQuickHideColumns = True
            .OptionsMenu.EnableColumnMenu = True
            AddColumn("Id", "№", 0, 62)
            AddColumn("Ad", "Sayım", 1, 190)
            AddColumn("StatusText", "Status", 2, 100)
            AddColumn("ProductCount", "Məhsul", 3, 75, FormatType.Numeric, "n0")
            AddColumn("ExtraCount", "Artıq", 4, 70, FormatType.Numeric, "n0")
            AddColumn("ShortCount", "Əskik", 5, 70, FormatType.Numeric, "n0")
            AddColumn("ExtraAmount", "Artıq məbləğ", 6, 105, FormatType.Numeric, "n2")
            AddColumn("ShortAmount", "Əskik məbləğ", 7, 105, FormatType.Numeric, "n2")
            AddColumn("Ambar", "Anbar", 8, 115)
            AddColumn("Istifadeci", "İstifadəçi", 9, 105)
            AddColumn("UpdatedAt", "Son yenilənmə", 10, 135, FormatType.DateTime, "dd.MM.yyyy HH:mm")
        End With
    End Sub

    Private Sub AddColumn(fieldName As String, caption As String, visibleIndex As Integer, width As Integer,
                          Optional displayFormatType As FormatType = FormatType.None, Optional formatString As String = Nothing)
        Dim column As New GridColumn() With {
            .FieldName = fieldName,
            .Caption = caption,
            .Visible = True,
            .VisibleIndex = visibleIndex,
            .Width = width
        }
        ' The format string is used only with a format type. For example, "n0" shows counts as
        ' whole numbers, while "n2" shows amounts with two decimals.
        If displayFormatType <> FormatType.None Then
            column.DisplayFormat.FormatType = displayFormatType
            column.DisplayFormat.FormatString = formatString
        End If
        GridView1.Columns.Add(column)
    End Sub

    Private Sub RestoreGridLayout()
        If Not IO.File.Exists(_layoutFile) Then Exit Sub
        Try
            _restoringLayout = True
            ' The grid is initialized first so the restored layout applies to a built view. A
            ' corrupt file is ignored and leaves the columns from ConfigureGrid.
            GridControl1.ForceInitialize()
            GridView1.RestoreLayoutFromXml(_layoutFile)
        Catch
        Finally
            _restoringLayout = False
        End Try
    End Sub

    Private Sub SaveGridLayout()
        ' With no columns there is nothing useful to save, and saving would overwrite a good
        ' layout with an empty one.
        If _restoringLayout OrElse GridView1.Columns.Count = 0 Then Exit Sub
        Try
            ' The xml folder under the startup path is created when it is missing. Write errors
            ' are ignored so the layout never blocks the screen.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(_layoutFile))
            GridView1.SaveLayoutToXml(_layoutFile)
        Catch
        End Try
    End Sub

    Private Sub AddColumnCustomizationCommand()
        ' The item is found by its Name, so running Load again does not add a second separator and
        ' item.
        If ContextMenuStrip1.Items.ContainsKey("SayimSutunSecimi") Then Exit Sub
        ContextMenuStrip1.Items.Add(New ToolStripSeparator())
        Dim customizationItem As New ToolStripMenuItem("Sütun seçimi") With {.Name = "SayimSutunSecimi"}
        AddHandler customizationItem.Click, Sub(sender, e) GridView1.ShowCustomization()
        ContextMenuStrip1.Items.Add(customizationItem)
    End Sub

    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        SaveGridLayout()
    End Sub

    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        SaveGridLayout()
    End Sub

    Private Sub GridView1_HiddenEditor(sender As Object, e As EventArgs) Handles GridView1.HiddenEditor
        SaveGridLayout()
    End Sub

    Private Sub YeniSayımFakturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniSayımFakturaToolStripMenuItem.Click
        Try
            Dim repository As New MobilSayimRepository()
            repository.EnsureSchema(False)
            ' A new count row is created for the logged-in user and opened at once under its new
            ' id.
            Dim countId As Long = repository.CreateCount(CurrentUserId())
            OpenCount(countId)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Yeni sayım", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        OpenSelectedCount()
    End Sub

    Private Sub DəyişdirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DəyişdirToolStripMenuItem.Click
        OpenSelectedCount()
    End Sub

    Private Sub OpenSelectedCount()
        ' A negative handle means no data row is focused.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim countId As Long
        ' A missing or non-numeric Id leaves the method without opening anything.
        If Not Long.TryParse(Convert.ToString(GridView1.GetFocusedRowCellValue("Id")), countId) Then Exit Sub
        OpenCount(countId)
    End Sub

    Private Sub OpenCount(countId As Long)
        ' The dialog is modal and disposed when closed, and the list then reloads to show any
        ' changes.
        Using openFrm As New sayimfakturam(countId)
            openFrm.ShowDialog(Me)
        End Using
        Yukle()
    End Sub

    Private Sub LəğvEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LəğvEtToolStripMenuItem.Click
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim status As Integer = Convert.ToInt32(GridView1.GetFocusedRowCellValue("Status"))
        ' Only status 0 reaches the confirmation; for any other status a message is shown and
        ' nothing is deleted.
        If status <> 0 Then
            MessageBox.Show("Tamamlanmış sayım silinmir.", "Sayım", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Bu davam edən sayımı silmək istədiyinizdən əminsiniz?", "Sayımı sil", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        Try
            Dim countId As Long = Convert.ToInt64(GridView1.GetFocusedRowCellValue("Id"))
            Dim repository As New MobilSayimRepository()
            repository.DeleteDraft(countId)
            Yukle()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayımı sil", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        If GridControl1.DataSource Is Nothing Then Exit Sub
        ' This filters only the rows already loaded. The next reload also passes the same text to
        ' LoadCounts.
        GridView1.FindFilterText = TextEdit1.Text
    End Sub

    Private Shared Function CurrentUserId() As Integer
        Try
            ' The user id is the login form's lookup value. Any failure to read or convert it
            ' gives 0.
            Return Convert.ToInt32(My.Forms.giris.LookUpEdit1.EditValue)
        Catch
            Return 0
        End Try
    End Function
End Class
