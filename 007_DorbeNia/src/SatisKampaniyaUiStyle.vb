Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

''' <summary>
''' Shared colours and factory methods keep the campaign screens consistent. The private
''' constructor means the class is used only through its shared members.
''' </summary>
Public NotInheritable Class SatisKampaniyaUiStyle
    Public Shared ReadOnly PageBackground As Color = Color.FromArgb(244, 247, 251)
    Public Shared ReadOnly CardBackground As Color = Color.White
    Public Shared ReadOnly PrimaryColor As Color = Color.FromArgb(30, 117, 190)
    Public Shared ReadOnly SuccessColor As Color = Color.FromArgb(22, 163, 74)
    Public Shared ReadOnly WarningColor As Color = Color.FromArgb(180, 104, 0)
    Public Shared ReadOnly DangerColor As Color = Color.FromArgb(220, 53, 69)
    Public Shared ReadOnly TextColor As Color = Color.FromArgb(30, 41, 59)
    Public Shared ReadOnly MutedTextColor As Color = Color.FromArgb(91, 105, 122)
    Public Shared ReadOnly BorderColor As Color = Color.FromArgb(218, 226, 237)

    Private Sub New()
    End Sub

    ''' <summary>
    ''' With no accent, the button follows the application's skin; the left margin of 8 spaces
    ''' buttons placed in a row.
    ''' </summary>
    Public Shared Function CreateButton(text As String, Optional width As Integer = 126, Optional accent As Color? = Nothing) As SimpleButton
        Dim btn As New SimpleButton With {
            .Text = text,
            .Width = width,
            .Height = 38,
            .Margin = New Padding(8, 0, 0, 0)
        }
        btn.Font = New Font("Segoe UI", 10.0!, FontStyle.Bold)
        If accent.HasValue Then
            ' DevExpress applies a custom back and fore colour only when the matching Use
            ' flags are set. The skin is switched off for this button and Flat style is chosen
            ' so the skin cannot paint over the accent colour.
            btn.Appearance.BackColor = accent.Value
            btn.Appearance.ForeColor = Color.White
            btn.Appearance.Options.UseBackColor = True
            btn.Appearance.Options.UseForeColor = True
            btn.LookAndFeel.UseDefaultLookAndFeel = False
            btn.LookAndFeel.Style = LookAndFeelStyle.Flat
        End If
        Return btn
    End Function

    ''' <summary>
    ''' AutoSize sizes the label to its text, and the transparent background lets the parent's
    ''' page or card colour show through.
    ''' </summary>
    Public Shared Function CreateTitle(text As String, Optional size As Single = 14.0!) As Label
        Return New Label With {
            .AutoSize = True,
            .Text = text,
            .Font = New Font("Segoe UI", size, FontStyle.Bold),
            .ForeColor = TextColor,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 0, 8)
        }
    End Function

    Public Shared Function CreateHint(text As String) As Label
        Return New Label With {
            .AutoSize = True,
            .MaximumSize = New Size(900, 0),
            .Text = text,
            .Font = New Font("Segoe UI", 10.0!, FontStyle.Regular),
            .ForeColor = MutedTextColor,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 0, 12)
        }
    End Function

    Public Shared Sub StyleGrid(grid As DataGridView)
        grid.BackgroundColor = CardBackground
        grid.BorderStyle = BorderStyle.FixedSingle
        grid.GridColor = BorderColor
        grid.RowHeadersVisible = False
        grid.AllowUserToAddRows = False
        grid.AllowUserToDeleteRows = False
        grid.AllowUserToResizeRows = False
        ' Columns are not created from the data source, so callers must add every column
        ' themselves before binding.
        grid.AutoGenerateColumns = False
        grid.MultiSelect = False
        grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' WinForms ignores header colours while visual styles are on, so this must be off for
        ' the header BackColor below to show.
        grid.EnableHeadersVisualStyles = False
        grid.ColumnHeadersHeight = 38
        grid.RowTemplate.Height = 34
        grid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(233, 239, 247)
        grid.ColumnHeadersDefaultCellStyle.ForeColor = TextColor
        grid.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        grid.DefaultCellStyle.Font = New Font("Segoe UI", 9.5!, FontStyle.Regular)
        grid.DefaultCellStyle.ForeColor = TextColor
        grid.DefaultCellStyle.SelectionBackColor = PrimaryColor
        grid.DefaultCellStyle.SelectionForeColor = Color.White
        grid.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(248, 250, 252)
    End Sub
End Class
