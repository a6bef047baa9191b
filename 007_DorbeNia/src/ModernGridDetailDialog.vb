Imports System.Globalization
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Shows one grid row in a modal dialog, as a plain-language explanation rather than a list of
''' cells.
''' </summary>
Public NotInheritable Class ModernGridDetailDialog
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The title comes from the first candidate column with non-blank text, with a fixed fallback.
    ''' The explanation is found the same way, and when none is found it is built from the visible
    ''' columns. contextText, if given, is placed above the explanation with a blank line between
    ''' them. When no text results at all, no dialog opens.
    ''' </summary>
    Public Shared Sub Show(owner As IWin32Window, formTitle As String, view As GridView, rowHandle As Integer, titleCandidates As IEnumerable(Of String), explanationCandidates As IEnumerable(Of String), Optional contextText As String = Nothing)
        If view Is Nothing OrElse rowHandle < 0 Then Return

        Dim row = GetDataRow(view, rowHandle)
        ' Row is Nothing when the grid item is neither a DataRowView nor a DataRow, so grids bound
        ' to other objects show nothing.
        If row Is Nothing Then Return

        Dim title = FirstExistingText(row, titleCandidates)
        If String.IsNullOrWhiteSpace(title) Then title = "Sətir detalı"

        Dim explanation = FirstExistingText(row, explanationCandidates)
        If String.IsNullOrWhiteSpace(explanation) Then
            explanation = BuildFallbackExplanation(view, row)
        End If

        If Not String.IsNullOrWhiteSpace(contextText) Then
            explanation = contextText.Trim() & Environment.NewLine & Environment.NewLine & explanation
        End If

        If String.IsNullOrWhiteSpace(explanation) Then Return

        ShowText(owner, formTitle, title, explanation)
    End Sub

    ''' <summary>
    ''' Builds a new form on every call. Using disposes of the form and its child controls once the
    ''' modal loop ends. A blank explanation shows nothing, and a blank title is replaced.
    ''' </summary>
    Public Shared Sub ShowText(owner As IWin32Window, formTitle As String, title As String, explanation As String)
        If String.IsNullOrWhiteSpace(explanation) Then Return
        If String.IsNullOrWhiteSpace(title) Then title = "Detal"

        Using form As New XtraForm()
            form.Text = formTitle & " - sətir detalı"
            form.StartPosition = FormStartPosition.CenterParent
            form.Size = New Size(920, 500)
            form.MinimumSize = New Size(760, 420)
            form.MinimizeBox = False
            form.MaximizeBox = False
            form.ShowInTaskbar = False
            form.IconOptions.ShowIcon = False
            form.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
            form.BackColor = Color.FromArgb(244, 247, 251)

            ' Three rows: a fixed 60 px header, content that takes the remaining height, and a
            ' fixed 58 px button bar.
            Dim root As New TableLayoutPanel With {
                .Dock = DockStyle.Fill,
                .ColumnCount = 1,
                .RowCount = 3,
                .BackColor = Color.FromArgb(244, 247, 251)
            }
            root.RowStyles.Add(New RowStyle(SizeType.Absolute, 60))
            root.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            root.RowStyles.Add(New RowStyle(SizeType.Absolute, 58))
            form.Controls.Add(root)

            ' By this point the explanation is known to be non-blank, so the header always gets
            ' its first subtitle text.
            root.Controls.Add(CreateHeader(title, Not String.IsNullOrWhiteSpace(explanation)), 0, 0)

            ' The top-docked, auto-sizing layout inside an AutoScroll panel lets long text grow
            ' downward and scroll instead of being clipped.
            Dim contentPanel As New Panel With {
                .Dock = DockStyle.Fill,
                .AutoScroll = True,
                .BackColor = Color.FromArgb(244, 247, 251),
                .Padding = New Padding(18, 12, 18, 10)
            }
            root.Controls.Add(contentPanel, 0, 1)

            Dim contentLayout As New TableLayoutPanel With {
                .Dock = DockStyle.Top,
                .AutoSize = True,
                .ColumnCount = 1,
                .BackColor = Color.Transparent
            }
            contentPanel.Controls.Add(contentLayout)

            If Not String.IsNullOrWhiteSpace(explanation) Then
                contentLayout.Controls.Add(CreateExplanationPanel(explanation), 0, 0)
            End If

            ' Right-to-left flow puts the close button at the right edge of the bar.
            Dim footer As New FlowLayoutPanel With {
                .Dock = DockStyle.Fill,
                .FlowDirection = FlowDirection.RightToLeft,
                .Padding = New Padding(0, 10, 18, 0),
                .BackColor = Color.FromArgb(244, 247, 251)
            }
            Dim closeButton As New SimpleButton With {
                .Text = "Bağla",
                .Width = 96,
                .Height = 32
            }
            AddHandler closeButton.Click, Sub() form.Close()
            footer.Controls.Add(closeButton)
            root.Controls.Add(footer, 0, 2)

            form.ShowDialog(owner)
        End Using
    End Sub

    ''' <summary>
    ''' Handles grids bound through a DataView (items are DataRowView) as well as grids bound
    ''' directly to DataRow items.
    ''' </summary>
    Private Shared Function GetDataRow(view As GridView, rowHandle As Integer) As DataRow
        Dim rowObject = view.GetRow(rowHandle)
        Dim rowView = TryCast(rowObject, DataRowView)
        If rowView IsNot Nothing Then Return rowView.Row

        Return TryCast(rowObject, DataRow)
    End Function

    ''' <summary>
    ''' WinForms docks controls in reverse order of addition, so the title label is added last in
    ''' order to sit at the very top, with the subtitle below it.
    ''' </summary>
    Private Shared Function CreateHeader(title As String, hasExplanation As Boolean) As Control
        Dim header As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(20, 8, 20, 6)
        }

        Dim iconLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 26,
            .Text = title,
            .ForeColor = Color.FromArgb(17, 24, 39),
            .Font = New Font("Segoe UI", 12.5F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        Dim badgeLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 20,
            .Text = If(hasExplanation, "Bu sətirin hesabı və görünən bütün göstəriciləri aşağıdadır.", "Bu sətirdə görünən bütün göstəricilər aşağıdadır."),
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Regular),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        header.Controls.Add(badgeLabel)
        header.Controls.Add(iconLabel)
        Return header
    End Function

    ''' <summary>
    ''' The heading and body settings made in the initializers are overwritten further down, so the
    ''' effective heading is "Sadə izah" at 12 pt bold and the body is 12 pt text that wraps at 840
    ''' px. Controls are added in reverse so the accent bar docks to the left first, then the
    ''' heading docks on top, then the text below it.
    ''' </summary>
    Private Shared Function CreateExplanationPanel(explanation As String) As Control
        Dim panel As New Panel With {
            .Dock = DockStyle.Top,
            .AutoSize = True,
            .BackColor = Color.White,
            .Padding = New Padding(18, 14, 18, 16),
            .Margin = New Padding(0, 0, 0, 10)
        }

        Dim accent As New Panel With {
            .Dock = DockStyle.Left,
            .Width = 5,
            .BackColor = Color.FromArgb(30, 136, 229)
        }

        Dim heading As New Label With {
            .Dock = DockStyle.Top,
            .Height = 24,
            .Text = "Hesabın sadə izahı",
            .ForeColor = Color.FromArgb(30, 64, 175),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        }

        Dim label As New Label With {
            .Dock = DockStyle.Top,
            .AutoSize = True,
            .MaximumSize = New Size(860, 0),
            .Text = explanation,
            .ForeColor = Color.FromArgb(31, 41, 55),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .Padding = New Padding(0, 4, 0, 0)
        }
        heading.Height = 28
        heading.Text = "Sadə izah"
        heading.Font = New Font("Segoe UI", 12.0F, FontStyle.Bold)
        ' A maximum width with zero height lets the auto-sized label wrap at 840 px and grow as
        ' tall as the text needs.
        label.MaximumSize = New Size(840, 0)
        label.Font = New Font("Segoe UI", 12.0F, FontStyle.Regular)
        label.Padding = New Padding(0, 6, 0, 0)

        panel.Controls.Add(label)
        panel.Controls.Add(heading)
        panel.Controls.Add(accent)
        Return panel
    End Function

    ''' <summary>
    ''' Uses visible columns in on-screen order, skipping explanation columns and any null, DBNull
    ''' or blank values. Each value becomes "caption value", and the parts are joined with commas
    ''' into one sentence. Example: columns Ad = "Çörək" and Qiymət = 1.5m give "…: Ad Çörək, Qiymət
    ''' 1.50." under a culture that uses a point as the decimal separator. Every visible column's
    ''' FieldName must be a column of the row's table.
    ''' </summary>
    Private Shared Function BuildFallbackExplanation(view As GridView, row As DataRow) As String
        Dim parts As New List(Of String)
        For Each column As GridColumn In view.Columns.Cast(Of GridColumn).Where(Function(c) c.Visible AndAlso Not IsExplanationColumn(c.FieldName)).OrderBy(Function(c) c.VisibleIndex)
            Dim value = row(column.FieldName)
            If value Is Nothing OrElse value Is DBNull.Value Then Continue For

            Dim text = FormatValue(value).Trim()
            If text.Length = 0 Then Continue For

            parts.Add(column.Caption & " " & text)
        Next

        If parts.Count = 0 Then Return String.Empty
        Return "Bu sətirdə görünən məlumatların sadə izahı: " & String.Join(", ", parts) & "."
    End Function

    ''' <summary>
    ''' Candidates are tried in the given order. Missing columns and null values are skipped, and
    ''' the first non-blank trimmed text wins. An empty string means none matched.
    ''' </summary>
    Private Shared Function FirstExistingText(row As DataRow, columnNames As IEnumerable(Of String)) As String
        For Each columnName In columnNames
            If row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName) Then
                Dim text = Convert.ToString(row(columnName), CultureInfo.CurrentCulture).Trim()
                If text.Length > 0 Then Return text
            End If
        Next

        Return String.Empty
    End Function

    ''' <summary>
    ''' Keeps the explanation fields out of the fallback text so they are not repeated. The
    ''' comparison ignores case.
    ''' </summary>
    Private Shared Function IsExplanationColumn(fieldName As String) As Boolean
        Return String.Equals(fieldName, "HesabIzah", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(fieldName, "Izah", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(fieldName, "Sebeb", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Decimal, Double and Single values are shown with two decimals and group separators from the
    ''' current culture. Dates use day.month.year hour:minute, and everything else uses the default
    ''' conversion.
    ''' </summary>
    Private Shared Function FormatValue(value As Object) As String
        If TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single Then
            Return Convert.ToDecimal(value).ToString("n2", CultureInfo.CurrentCulture)
        End If

        If TypeOf value Is DateTime Then
            Return DirectCast(value, DateTime).ToString("dd.MM.yyyy HH:mm", CultureInfo.CurrentCulture)
        End If

        Return Convert.ToString(value, CultureInfo.CurrentCulture)
    End Function
End Class
