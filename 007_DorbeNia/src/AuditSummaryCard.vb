Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

''' <summary>
''' A bordered white card that shows an icon, title, one-line description, a large value and a unit.
''' Clicking anywhere on it, labels included, raises CardClick.
''' </summary>
Friend Class AuditSummaryCard
    Inherits PanelControl

    ''' <summary>
    ''' Carries no arguments, so a listener learns which card was clicked only from the handler it
    ''' attached to that instance.
    ''' </summary>
    Public Event CardClick()

    Private ReadOnly _valueLabel As LabelControl
    Private ReadOnly _unitLabel As LabelControl
    ''' <summary>
    ''' Kept because SetUnavailable and SetInactive recolour the value red or grey, and SetValue
    ''' must restore the accent afterwards.
    ''' </summary>
    Private ReadOnly _accentColor As Color

    Public Sub New(title As String, description As String, symbol As String, accentColor As Color)
        _accentColor = accentColor

        Dock = DockStyle.Fill
        Margin = New Padding(8)
        Padding = New Padding(18)
        Cursor = Cursors.Hand
        BorderStyle = BorderStyles.Simple
        Appearance.BackColor = Color.White
        Appearance.BorderColor = Color.FromArgb(226, 232, 240)
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseBorderColor = True

        ' The layout is in fixed pixels: the 48-pixel icon sits at 18,18, so title and description
        ' start at x 80 (18 + 48 + 14 gap), the value sits below at y 92, and the unit sits to its
        ' right at x 171.
        Dim iconLabel As New LabelControl() With {
            .Location = New Point(18, 18),
            .Size = New Size(48, 48),
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = symbol
        }
        iconLabel.Appearance.BackColor = accentColor
        iconLabel.Appearance.ForeColor = Color.White
        iconLabel.Appearance.Font = New Font("Segoe UI", 16.0F, FontStyle.Bold)
        iconLabel.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        iconLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center
        iconLabel.Appearance.Options.UseBackColor = True
        iconLabel.Appearance.Options.UseForeColor = True
        iconLabel.Appearance.Options.UseFont = True

        Dim titleLabel As New LabelControl() With {
            .Location = New Point(80, 17),
            .Size = New Size(260, 28),
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = title
        }
        titleLabel.Appearance.Font = New Font("Segoe UI", 12.0F, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        titleLabel.Appearance.Options.UseFont = True
        titleLabel.Appearance.Options.UseForeColor = True

        Dim descriptionLabel As New LabelControl() With {
            .Location = New Point(80, 44),
            .Size = New Size(290, 40),
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = description
        }
        descriptionLabel.Appearance.Font = New Font("Segoe UI", 9.0F)
        descriptionLabel.Appearance.ForeColor = Color.FromArgb(100, 116, 139)
        descriptionLabel.Appearance.Options.UseFont = True
        descriptionLabel.Appearance.Options.UseForeColor = True
        ' NoWrap keeps the description on a single line inside its 290×40 box instead of wrapping.
        descriptionLabel.Appearance.TextOptions.WordWrap = WordWrap.NoWrap

        ' Starts with the same dash SetInactive uses, but in the accent colour, until one of the
        ' Set methods is called.
        _valueLabel = New LabelControl() With {
            .Location = New Point(18, 92),
            .Size = New Size(150, 50),
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = "—"
        }
        _valueLabel.Appearance.Font = New Font("Segoe UI", 27.0F, FontStyle.Bold)
        _valueLabel.Appearance.ForeColor = accentColor
        _valueLabel.Appearance.Options.UseFont = True
        _valueLabel.Appearance.Options.UseForeColor = True
        _valueLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center

        _unitLabel = New LabelControl() With {
            .Location = New Point(171, 107),
            .Size = New Size(90, 28),
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = ""
        }
        _unitLabel.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _unitLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        _unitLabel.Appearance.Options.UseFont = True
        _unitLabel.Appearance.Options.UseForeColor = True

        Dim detailsLabel As New LabelControl() With {
            .Dock = DockStyle.Bottom,
            .Height = 28,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = "Detallara bax  →"
        }
        detailsLabel.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        detailsLabel.Appearance.ForeColor = accentColor
        detailsLabel.Appearance.Options.UseFont = True
        detailsLabel.Appearance.Options.UseForeColor = True
        detailsLabel.Appearance.TextOptions.HAlignment = HorzAlignment.Far
        detailsLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center

        ' All labels must be added before AddClickHandler runs, because the handler walk only
        ' reaches controls already present; a label added later would take clicks without raising
        ' CardClick.
        Controls.Add(detailsLabel)
        Controls.Add(_unitLabel)
        Controls.Add(_valueLabel)
        Controls.Add(descriptionLabel)
        Controls.Add(titleLabel)
        Controls.Add(iconLabel)

        AddClickHandler(Me)
    End Sub

    ''' <summary>
    ''' Shows the integer as plain text in the accent colour. For example, SetValue(12, unit) shows
    ''' "12" with the unit text beside it, and zero or a negative number is shown as-is.
    ''' </summary>
    Public Sub SetValue(value As Integer, unitText As String)
        _valueLabel.Text = value.ToString()
        _valueLabel.Appearance.ForeColor = _accentColor
        _unitLabel.Text = unitText
    End Sub

    ''' <summary>
    ''' Red "!" with a fixed unit text; the opposite of SetValue, which later restores the accent
    ''' colour.
    ''' </summary>
    Public Sub SetUnavailable()
        _valueLabel.Text = "!"
        _valueLabel.Appearance.ForeColor = Color.FromArgb(185, 28, 28)
        _unitLabel.Text = "oxunmadı"
    End Sub

    ''' <summary>
    ''' Grey dash with a fixed unit text; unlike the constructor's dash, it is not in the accent
    ''' colour.
    ''' </summary>
    Public Sub SetInactive()
        _valueLabel.Text = "—"
        _valueLabel.Appearance.ForeColor = Color.FromArgb(100, 116, 139)
        _unitLabel.Text = "aktiv deyil"
    End Sub

    ''' <summary>
    ''' Recursively subscribes the control and every descendant to Card_Click and gives descendants
    ''' the hand cursor. It runs once from the constructor, and calling it again would subscribe
    ''' twice and raise CardClick twice per click.
    ''' </summary>
    Private Sub AddClickHandler(control As Control)
        AddHandler control.Click, AddressOf Card_Click

        For Each item As Control In control.Controls
            item.Cursor = Cursors.Hand
            AddClickHandler(item)
        Next
    End Sub

    Private Sub Card_Click(sender As Object, e As EventArgs)
        RaiseEvent CardClick()
    End Sub
End Class
