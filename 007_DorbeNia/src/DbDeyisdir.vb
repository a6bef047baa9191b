Imports System.IO
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DbProcesses

''' <summary>
''' Lists the saved connections from the JSON list beside the executable, marks the one whose
''' connection string matches the active connection file, and either writes a verified choice to
''' that file or removes an entry from the list. The Load handler builds the layout, then the grid
''' columns, then binds the data. The enabled state of SimpleButton1 serves as the busy flag that
''' blocks a second selection and a close while verification runs.
''' </summary>
Public Class DbDeyisdir

    ''' <summary>
    ''' One entry of the saved JSON array; the JsonProperty attributes map the lower-case keys
    ''' "name" and "connectionString" to these properties on both read and write.
    ''' </summary>
    Public Class DbConnectionItem
        <JsonProperty("name")>
        Public Property ConnName As String
        <JsonProperty("connectionString")>
        Public Property ConnString As String
    End Class
    ''' <summary>
    ''' In-memory copy of the JSON list, replaced on every reload; the delete handler edits it and
    ''' serializes it back over the file.
    ''' </summary>
    Dim items As New List(Of DbConnectionItem)
    ''' <summary>
    ''' Set on the first layout pass so that a second call cannot clear and rebuild the control tree
    ''' again.
    ''' </summary>
    Private _layoutApplied As Boolean
    Private _activeConnectionString As String = ""
    ''' <summary>
    ''' Grid row of the active connection, or -1 when none matched; ApplyActiveRowStyle sets it
    ''' after each bind.
    ''' </summary>
    Private _activeRowIndex As Integer = -1

    ' JSON fayl yolu
    ReadOnly jsonPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DbConnections.json")
    ''' <summary>
    ''' Holds the active connection string; the dialog reads it to mark the green row and writes it
    ''' only after a successful verification.
    ''' </summary>
    Private ReadOnly outputFile As String = "C:\Miterodb\miterodata.txt"

    ''' <summary>
    ''' The order matters: the layout moves the grid into its table cell, GridHazirla creates the
    ''' named columns that binding and styling look up, and only then is the data bound.
    ''' </summary>
    Private Sub DbDeyisdir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplyModernLayout()
        GridHazirla()
        JsonYukleVeGridDoldur()
        ' DblClick üçün xüsusi hadisə
        AddHandler DataGridView1.CellDoubleClick, AddressOf DataGridView1_CellDoubleClick

    End Sub

    ''' <summary>
    ''' Replaces the designer layout at run time with a four-row table: header, hint, grid and
    ''' buttons.
    ''' </summary>
    Private Sub ApplyModernLayout()
        If _layoutApplied Then
            Return
        End If
        _layoutApplied = True

        SuspendLayout()
        ' Removes the designer-placed controls; the same button and grid instances are added back
        ' below, so their WithEvents handlers keep working.
        Controls.Clear()

        Me.Text = "Şöbə dəyişdir"
        BackColor = Color.FromArgb(245, 247, 250)
        ClientSize = New Size(760, 520)
        MinimumSize = New Size(640, 420)
        StartPosition = FormStartPosition.CenterParent

        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Me.BackColor,
            .Padding = New Padding(24, 20, 24, 20),
            .ColumnCount = 1,
            .RowCount = 4
        }
        root.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        ' Fixed heights for the header, hint and button rows; the grid row takes the rest. At the
        ' 520 px client height minus 40 px of vertical padding, the grid gets 480 - 66 - 42 - 62 =
        ' 310 px.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 66.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 42.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 62.0F))

        Dim header As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(15, 23, 42)
        }
        Dim lblTitle As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 38,
            .Padding = New Padding(18, 10, 0, 0),
            .Font = New Font("Segoe UI", 14.0F, FontStyle.Bold),
            .ForeColor = Color.White,
            .Text = "İşləyəcəyiniz şöbəni seçin"
        }
        Dim lblHint As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Bottom,
            .Height = 27,
            .Padding = New Padding(19, 0, 0, 7),
            .Font = New Font("Segoe UI", 9.0F),
            .ForeColor = Color.FromArgb(203, 213, 225),
            .Text = "Seçimdən sonra proqram yeni şöbə ilə yenidən açılacaq."
        }
        header.Controls.Add(lblTitle)
        header.Controls.Add(lblHint)
        root.Controls.Add(header, 0, 0)

        Dim activeHint As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Padding = New Padding(2, 13, 0, 0),
            .Font = New Font("Segoe UI", 9.5F),
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Text = "Yaşıl sətir hazırda işləyən şöbədir. Başqa şöbəyə keçmək üçün sətiri seçin."
        }
        root.Controls.Add(activeHint, 0, 1)

        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.Margin = New Padding(0)
        root.Controls.Add(DataGridView1, 0, 2)

        ' With a right-to-left flow, SimpleButton1 (added first) sits at the right edge and
        ' SimpleButton2 appears to its left, 8 px apart because of its left margin.
        Dim buttonPanel As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .Padding = New Padding(0, 14, 0, 0),
            .BackColor = Color.Transparent
        }

        SimpleButton1.Text = "Seçilmiş şöbəyə keç"
        SimpleButton1.Size = New Size(190, 38)
        SimpleButton1.Appearance.BackColor = Color.FromArgb(37, 99, 235)
        SimpleButton1.Appearance.ForeColor = Color.White
        SimpleButton1.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        SimpleButton1.Appearance.Options.UseBackColor = True
        SimpleButton1.Appearance.Options.UseForeColor = True
        SimpleButton1.Appearance.Options.UseFont = True

        SimpleButton2.Text = "Siyahıdan sil"
        SimpleButton2.Size = New Size(125, 38)
        SimpleButton2.Appearance.BackColor = Color.White
        SimpleButton2.Appearance.ForeColor = Color.FromArgb(185, 28, 28)
        SimpleButton2.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        SimpleButton2.Appearance.Options.UseBackColor = True
        SimpleButton2.Appearance.Options.UseForeColor = True
        SimpleButton2.Appearance.Options.UseFont = True
        SimpleButton2.Margin = New Padding(8, 0, 0, 0)

        buttonPanel.Controls.Add(SimpleButton1)
        buttonPanel.Controls.Add(SimpleButton2)
        root.Controls.Add(buttonPanel, 0, 3)

        Controls.Add(root)
        ' Pressing Enter clicks SimpleButton1, which runs the same selection path as the button
        ' and a double-click.
        AcceptButton = SimpleButton1
        ResumeLayout(True)
    End Sub

    ''' <summary>
    ''' Defines the grid's look and its four columns; each column name must match a DataTable column
    ''' and the cell lookups by name used elsewhere.
    ''' </summary>
    Private Sub GridHazirla()
        With DataGridView1
            ' Because columns are not generated, the IsActive column of the bound table gets no
            ' grid column, yet it stays readable through each row's DataRowView.
            .AutoGenerateColumns = False     ' columns əl ilə əlavə olunur
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            .ReadOnly = True                 ' edit qadağan
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect  ' tam sətir seçim
            .MultiSelect = False             ' yalnız tək sətir seçimi
            .RowHeadersVisible = False       ' solda boş başlıq olmasın
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .BackgroundColor = Color.White
            .BorderStyle = BorderStyle.None
            .CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
            .GridColor = Color.FromArgb(226, 232, 240)
            .EnableHeadersVisualStyles = False
            .ColumnHeadersHeight = 42
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .RowTemplate.Height = 38
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(241, 245, 249)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.FromArgb(30, 41, 59)
            .ColumnHeadersDefaultCellStyle.SelectionBackColor = Color.FromArgb(241, 245, 249)
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(37, 99, 235)
            .DefaultCellStyle.SelectionForeColor = Color.White
            .DefaultCellStyle.ForeColor = Color.FromArgb(30, 41, 59)
            .DefaultCellStyle.BackColor = Color.White
            .DefaultCellStyle.Font = New Font("Segoe UI", 10.0F)
            .DefaultCellStyle.Padding = New Padding(10, 0, 10, 0)
            .RowsDefaultCellStyle.BackColor = Color.White
            .RowsDefaultCellStyle.ForeColor = Color.Black
            .AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(245, 245, 245)

            .Columns.Clear()  ' əvvəlki sütunları sil

            ' --- Yeni sütunları yarat ---
            ' Ad
            Dim colName As New DataGridViewTextBoxColumn()
            colName.Name = "Name"
            colName.DataPropertyName = "Name"
            colName.HeaderText = "Şöbə adı"
            ' Fill weights 45, 38 and 27 share the visible width in proportion to a total of 110:
            ' about 41%, 35% and 25%.
            colName.FillWeight = 45
            colName.ReadOnly = True
            ' DB
            Dim colCatalog As New DataGridViewTextBoxColumn()
            colCatalog.Name = "Catalog"
            colCatalog.DataPropertyName = "Catalog"
            colCatalog.HeaderText = "DB adı"
            colCatalog.FillWeight = 38
            colCatalog.ReadOnly = True
            Dim colStatus As New DataGridViewTextBoxColumn()
            colStatus.Name = "Status"
            colStatus.DataPropertyName = "Status"
            colStatus.HeaderText = "Vəziyyət"
            colStatus.FillWeight = 27
            colStatus.ReadOnly = True
            ' ConnectionString (gizli)
            Dim colConnStr As New DataGridViewTextBoxColumn()
            ' Hidden column that carries the full connection string; selection and deletion read
            ' it from the current row.
            colConnStr.Name = "ConnectionString"
            colConnStr.DataPropertyName = "ConnectionString"
            colConnStr.HeaderText = "ConnectionString"
            colConnStr.Visible = False
            colConnStr.ReadOnly = True
            .Columns.Add(colName)
            .Columns.Add(colCatalog)
            .Columns.Add(colStatus)
            .Columns.Add(colConnStr)
        End With
    End Sub


    ''' <summary>
    ''' Reloads the saved list and the active connection string, builds a DataTable with one row per
    ''' entry, binds it, marks the active row and moves the selection to it.
    ''' </summary>
    Private Sub JsonYukleVeGridDoldur()
        items = New List(Of DbConnectionItem)()
        _activeConnectionString = ReadActiveConnectionString()
        _activeRowIndex = -1

        ' 1. JSON faylını oxu və deserialize et
        Try
            ' A missing file, or a file that fails to read or parse, leaves an empty list and an
            ' empty grid rather than an error.
            If File.Exists(jsonPath) Then
                Dim jsonText As String = DbConnectionStore.ReadDbConnectionsJson(jsonPath)
                Dim arr = JsonConvert.DeserializeObject(Of List(Of DbConnectionItem))(jsonText)
                If arr IsNot Nothing Then items = arr
            End If
        Catch
            items = New List(Of DbConnectionItem)()
        End Try

        ' 2. Manual DataTable yaratmaq
        Dim dt As New DataTable()
        dt.Columns.Add("Name", GetType(String))
        dt.Columns.Add("Catalog", GetType(String))
        dt.Columns.Add("Status", GetType(String))
        dt.Columns.Add("IsActive", GetType(Boolean))
        dt.Columns.Add("ConnectionString", GetType(String))
        ' Computed once, so at most one row gets IsActive = True and the status text.
        Dim activeIndex As Integer = FindActiveConnectionIndex(items, _activeConnectionString)

        For i As Integer = 0 To items.Count - 1
            Dim it = items(i)
            Dim catName As String = ""
            Try
                ' The database name is taken from the Initial Catalog key; a string the builder
                ' rejects shows an empty DB name instead of stopping the load.
                Dim csb As New SqlConnectionStringBuilder(it.ConnString)
                catName = csb.InitialCatalog
            Catch
                catName = ""
            End Try

            Dim r As DataRow = dt.NewRow()
            r("Name") = it.ConnName
            r("Catalog") = catName
            r("IsActive") = (i = activeIndex)
            r("Status") = If(i = activeIndex, "●  Hazırda aktivdir", "")
            r("ConnectionString") = it.ConnString
            dt.Rows.Add(r)
        Next

        ' 3. DataGridView-də göstər
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = dt
        ApplyActiveRowStyle()
        ' The bounds check covers -1 (no match); in that case the first row, if any, is selected
        ' so that the buttons have a current row.
        If _activeRowIndex >= 0 AndAlso _activeRowIndex < DataGridView1.Rows.Count Then
            DataGridView1.ClearSelection()
            DataGridView1.Rows(_activeRowIndex).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(_activeRowIndex).Cells("Name")
            DataGridView1.FirstDisplayedScrollingRowIndex = _activeRowIndex
        ElseIf DataGridView1.Rows.Count > 0 Then
            DataGridView1.ClearSelection()
            DataGridView1.Rows(0).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells("Name")
        End If
    End Sub

    ''' <summary>
    ''' Any failure while checking or reading the file yields an empty string, which
    ''' FindActiveConnectionIndex treats as no active connection.
    ''' </summary>
    Private Function ReadActiveConnectionString() As String
        Try
            If DbConnectionStore.Exists(outputFile) Then
                Return DbConnectionStore.ReadConnectionString(outputFile, False)
            End If
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Tries two passes: first an exact case-insensitive match of the normalized strings, then a
    ''' looser match on server, database and login. The first matching entry wins in each pass, so
    ''' with duplicates the earlier entry is marked.
    ''' </summary>
    Private Function FindActiveConnectionIndex(connectionItems As List(Of DbConnectionItem), activeConnection As String) As Integer
        If connectionItems Is Nothing OrElse String.IsNullOrWhiteSpace(activeConnection) Then
            Return -1
        End If

        Dim activeNormalized As String = DbConnectionStore.NormalizeConnectionString(activeConnection)
        For i As Integer = 0 To connectionItems.Count - 1
            Dim normalized = DbConnectionStore.NormalizeConnectionString(connectionItems(i).ConnString)
            If String.Equals(normalized, activeNormalized, StringComparison.OrdinalIgnoreCase) Then
                Return i
            End If
        Next

        For i As Integer = 0 To connectionItems.Count - 1
            If HasSameDatabaseIdentity(connectionItems(i).ConnString, activeConnection) Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Two strings count as the same database when the server, the catalog and the Integrated
    ''' Security flag agree, and the user ID also agrees when SQL login is used. Passwords and other
    ''' keys are never compared. For example, "Data Source=srv;Initial Catalog=A;Integrated
    ''' Security=True" matches the same string with an extra "Connect Timeout=30".
    ''' </summary>
    Private Function HasSameDatabaseIdentity(firstConnection As String, secondConnection As String) As Boolean
        Try
            Dim first As New SqlConnectionStringBuilder(firstConnection)
            Dim second As New SqlConnectionStringBuilder(secondConnection)
            Return String.Equals(first.DataSource.Trim(), second.DataSource.Trim(), StringComparison.OrdinalIgnoreCase) AndAlso
                String.Equals(first.InitialCatalog.Trim(), second.InitialCatalog.Trim(), StringComparison.OrdinalIgnoreCase) AndAlso
                first.IntegratedSecurity = second.IntegratedSecurity AndAlso
                (first.IntegratedSecurity OrElse String.Equals(first.UserID.Trim(), second.UserID.Trim(), StringComparison.OrdinalIgnoreCase))
        Catch
            ' A string that the builder cannot parse never matches, so the search moves on to the
            ' next entry.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Finds the first bound row whose IsActive value is true, gives it the green style and records
    ''' its index; rows without a DataRowView are skipped.
    ''' </summary>
    Private Sub ApplyActiveRowStyle()
        _activeRowIndex = -1
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim rowData = TryCast(row.DataBoundItem, DataRowView)
            If rowData Is Nothing OrElse Not Convert.ToBoolean(rowData("IsActive")) Then
                Continue For
            End If

            _activeRowIndex = row.Index
            row.DefaultCellStyle.BackColor = Color.FromArgb(220, 252, 231)
            row.DefaultCellStyle.ForeColor = Color.FromArgb(20, 83, 45)
            row.DefaultCellStyle.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
            row.DefaultCellStyle.SelectionBackColor = Color.FromArgb(22, 163, 74)
            row.DefaultCellStyle.SelectionForeColor = Color.White
            row.Cells("Status").Style.ForeColor = Color.FromArgb(21, 128, 61)
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' Seçilmiş sətirdəki bağlantını yoxlayır və aktiv bağlantı kimi fayla yazır.
    ''' </summary>
    Private Async Sub SecVeYaz()
        ' Ignores a second Enter or double-click while a verification is already running, since
        ' the button stays disabled until it finishes.
        If Not SimpleButton1.Enabled Then Return
        Try
            If DataGridView1.CurrentRow Is Nothing Then
                MessageBox.Show("Zəhmət olmasa şöbəni seçin.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            ' A DBNull or empty cell becomes an empty string, which the next check rejects.
            Dim connStr As String = Convert.ToString(DataGridView1.CurrentRow.Cells("ConnectionString").Value)
            If String.IsNullOrWhiteSpace(connStr) Then
                MessageBox.Show("Seçilmiş sətirdə bağlantı tapılmadı.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Disabling both controls blocks re-entry and keeps the current row fixed during the
            ' await; the same flag makes FormClosing refuse to close.
            SimpleButton1.Enabled = False
            DataGridView1.Enabled = False

            ' A failed verification throws, so the write below is skipped and the catch shows the
            ' message; the stored active connection only changes after verification succeeds.
            Await DatabaseConnectionConfiguration.VerifyAsync(connStr)
            DbConnectionStore.WriteConnectionString(connStr, outputFile)

            ' Re-enabled before Close because FormClosing cancels any close while this button is
            ' disabled; without this line the dialog would stay open after success.
            SimpleButton1.Enabled = True
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block also runs after Close, so it touches the controls only if the form
            ' has not been disposed.
            If Not Me.IsDisposed Then
                SimpleButton1.Enabled = True
                DataGridView1.Enabled = True
            End If
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SecVeYaz()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        ' A row index of -1 is the header row, so double-clicking a column header does not start a
        ' selection.
        If e.RowIndex >= 0 Then SecVeYaz()
    End Sub

    ''' <summary>
    ''' Blocks every kind of close, including the title-bar button, while a verification is pending.
    ''' </summary>
    Private Sub BranchSelection_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not SimpleButton1.Enabled Then
            e.Cancel = True
        End If
    End Sub

    'Sətiri sil
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' 1. Seçili sətiri yoxla
            If DataGridView1.CurrentRow Is Nothing Then
                MessageBox.Show("Zəhmət olmasa silmək üçün sətir seçin.", "Məlumat",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The name is used only in the confirmation text; the entry itself is matched by its
            ' connection string.
            Dim selectedName As String = Convert.ToString(DataGridView1.CurrentRow.Cells("Name").Value)

            ' 2. Təsdiq soruş
            Dim confirmText As String = """" & selectedName & """ qeydini silmək istədiyinizdən əminsiniz?"
            Dim confirm = MessageBox.Show(confirmText,
                                      "Təsdiq",
                                      MessageBoxButtons.YesNo,
                                      MessageBoxIcon.Question)

            If confirm <> DialogResult.Yes Then
                Exit Sub
            End If

            ' Read after the confirmation, from the same current row.
            Dim selectedConn As String = Convert.ToString(DataGridView1.CurrentRow.Cells("ConnectionString").Value)

            ' Siyahıdan uyğun olanı tap və sil
            Dim index = items.FindIndex(Function(x) String.Equals(x.ConnString, selectedConn, StringComparison.Ordinal))
            ' Only the first entry whose string matches exactly (ordinal, case-sensitive) is
            ' removed; if no entry matches, the list is written back unchanged.
            If index >= 0 Then
                items.RemoveAt(index)
            End If

            ' JSON faylını yenidən yaz
            Try
                ' The reload below reads the file again, so the entry disappears from the grid
                ' only if this write succeeds; after a failed write it comes back.
                Dim json As String = JsonConvert.SerializeObject(items, Formatting.Indented)
                DbConnectionStore.WriteDbConnectionsJson(jsonPath, json)
            Catch ex As Exception
                MessageBox.Show("JSON faylı yenilənə bilmədi: " & ex.Message,
                            "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Gridi və list-i yenilə
            JsonYukleVeGridDoldur()

        Catch ex As Exception
            ' Catches failures outside the JSON write, such as a missing column, and shows them
            ' without closing the dialog.
            MessageBox.Show(ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
