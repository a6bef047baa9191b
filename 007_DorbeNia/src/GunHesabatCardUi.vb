''' <summary>
''' Gün hesabatı üçün premium kart və sektor göstəricisi.
''' </summary>
Friend Class GunHesabatValueCard
    Inherits Panel

    ''' <summary>
    ''' Height comes from the caller and width is left to the parent's layout. The padding
    ''' insets every docked child, so the accent strip sits inside the border and not flush
    ''' against it.
    ''' </summary>
    Public Sub New(data As GunHesabatCardData, preferredHeight As Integer)
        Height = preferredHeight
        BackColor = Color.FromArgb(248, 250, 252)
        Margin = New Padding(6)
        Padding = New Padding(14, 10, 12, 8)
        BorderStyle = BorderStyle.FixedSingle

        ' A 5-pixel strip on the left in the card's accent colour. The value label reuses the
        ' same colour, so the strip and the figure always match.
        Dim accent As New Panel() With {
            .Dock = DockStyle.Left,
            .Width = 5,
            .BackColor = data.Accent
        }

        Dim titleLabel As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 25,
            .Text = data.Title,
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .Padding = New Padding(10, 0, 0, 0),
            .AutoEllipsis = True
        }

        Dim valueLabel As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 38,
            .Text = data.Value,
            .ForeColor = data.Accent,
            .Font = New Font("Segoe UI", 18.0F, FontStyle.Bold),
            .Padding = New Padding(10, 0, 0, 0),
            .AutoEllipsis = True
        }

        Dim noteLabel As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = data.Note,
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 8.75F, FontStyle.Regular),
            .Padding = New Padding(10, 1, 0, 0),
            .AutoEllipsis = True
        }

        ' WinForms docks the last-added control first. Adding in reverse means the accent
        ' takes the full-height left edge, then the title docks top, then the value docks
        ' under it, and the note fills what is left. If the Fill label were added last, it
        ' would claim the whole area before the others docked.
        Controls.Add(noteLabel)
        Controls.Add(valueLabel)
        Controls.Add(titleLabel)
        Controls.Add(accent)
    End Sub
End Class

''' <summary>
''' Every string defaults to empty rather than Nothing. This lets the UI card and the report
''' assign them to labels directly.
''' </summary>
Friend Class GunHesabatCardData
    Public Property Title As String = String.Empty
    Public Property Value As String = String.Empty
    Public Property Note As String = String.Empty
    Public Property Accent As Color = Color.FromArgb(13, 99, 200)
End Class

''' <summary>
''' Cards starts as an empty list but can be set to Nothing. HasCards and the report's row
''' builder both check for that.
''' </summary>
Friend Class GunHesabatSectionData
    Public Property Title As String = String.Empty
    Public Property Subtitle As String = String.Empty
    Public Property Accent As Color = Color.FromArgb(13, 99, 200)
    Public Property Cards As New List(Of GunHesabatCardData)()
End Class

Friend Class GunHesabatDashboardPresentation
    Public Property Title As String = "Gün hesabatı"
    Public Property PeriodText As String = String.Empty
    Public Property Subtitle As String = String.Empty
    Public Property MobileNotice As String = String.Empty
    Public Property Sections As New List(Of GunHesabatSectionData)()
    ''' <summary>
    ''' True only when at least one non-null section has a non-null, non-empty card list. An
    ''' empty Sections list gives False, and CreateOutput then refuses to build output.
    ''' </summary>
    Public ReadOnly Property HasCards As Boolean
        Get
            Return Sections.Any(Function(section) section IsNot Nothing AndAlso section.Cards IsNot Nothing AndAlso section.Cards.Count > 0)
        End Get
    End Property
End Class
