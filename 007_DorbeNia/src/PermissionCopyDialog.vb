Imports System.Data
Imports System.Windows.Forms

''' <summary>
''' Modal dialog for picking a source user and a target user. It checks the pair and closes with
''' DialogResult.OK only when the pair is valid. The caller then reads the chosen ids from
''' SourceUserId and TargetUserId.
''' </summary>
Friend Class PermissionCopyDialog
    Inherits Form

    Private ReadOnly SourceComboBox As ComboBox
    Private ReadOnly TargetComboBox As ComboBox

    ''' <summary>
    ''' Both ids stay 0 unless CopyButton_Click passes every check, so read them only after the
    ''' dialog returns OK.
    ''' </summary>
    Public ReadOnly Property SourceUserId As Integer
    Public ReadOnly Property TargetUserId As Integer

    Public Sub New(defaultSourceUserId As Integer)
        Text = "Icazeni kopyala"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
        ClientSize = New Size(430, 165)

        Dim users As DataTable = PermissionTemplateService.GetPermissionCopyUsers()
        ' Copy gives the source combo every user. Clone gives the target an empty table with the
        ' same columns, which is filled only with rows whose id is not 1. Each combo gets its own
        ' table.
        Dim sourceUsers As DataTable = users.Copy()
        Dim targetUsers As DataTable = users.Clone()
        For Each row As DataRow In users.Rows
            If Convert.ToInt32(row("id")) <> 1 Then
                targetUsers.ImportRow(row)
            End If
        Next

        SourceComboBox = CreateUserComboBox(sourceUsers)
        TargetComboBox = CreateUserComboBox(targetUsers)
        SourceComboBox.BindingContext = BindingContext
        ' The default source is preselected only if it is positive and present in the list.
        ' Otherwise the combo keeps whatever row binding selected first.
        If defaultSourceUserId > 0 AndAlso ContainsUser(sourceUsers, defaultSourceUserId) Then
            SourceComboBox.SelectedValue = defaultSourceUserId
        End If

        Dim layoutPanel As New TableLayoutPanel()
        layoutPanel.Dock = DockStyle.Fill
        layoutPanel.Padding = New Padding(14)
        layoutPanel.ColumnCount = 2
        layoutPanel.RowCount = 4
        ' Column 0 holds the fixed-width labels and column 1 stretches the combos. Row 2 takes the
        ' spare height for the note, and row 3 holds the buttons.
        layoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120))
        layoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 32))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 32))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 35))

        Dim infoLabel As New Label()
        infoLabel.Text = "Id 1 Admin hedef kimi secile bilmez."
        infoLabel.Dock = DockStyle.Fill
        infoLabel.ForeColor = Color.DimGray

        layoutPanel.Controls.Add(New Label() With {.Text = "Kimden:", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, 0, 0)
        layoutPanel.Controls.Add(SourceComboBox, 1, 0)
        layoutPanel.Controls.Add(New Label() With {.Text = "Kime:", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, 0, 1)
        layoutPanel.Controls.Add(TargetComboBox, 1, 1)
        layoutPanel.Controls.Add(infoLabel, 0, 2)
        layoutPanel.SetColumnSpan(infoLabel, 2)

        Dim buttonPanel As New FlowLayoutPanel()
        buttonPanel.Dock = DockStyle.Fill
        ' With right-to-left flow, copyButton is added first so it sits at the right edge, and
        ' closeButton sits to its left.
        buttonPanel.FlowDirection = FlowDirection.RightToLeft
        ' DialogResult.None keeps the form open on click so CopyButton_Click can check the
        ' selection first. Enter triggers copy via AcceptButton, and Esc triggers close via
        ' CancelButton.
        Dim copyButton As New Button() With {.Text = "Kopyala", .Width = 92, .DialogResult = DialogResult.None}
        AddHandler copyButton.Click, AddressOf CopyButton_Click
        Dim closeButton As New Button() With {.Text = "Bagla", .Width = 92, .DialogResult = DialogResult.Cancel}
        buttonPanel.Controls.Add(copyButton)
        buttonPanel.Controls.Add(closeButton)

        layoutPanel.Controls.Add(buttonPanel, 0, 3)
        layoutPanel.SetColumnSpan(buttonPanel, 2)

        AcceptButton = copyButton
        CancelButton = closeButton
        Controls.Add(layoutPanel)
    End Sub

    Private Shared Function CreateUserComboBox(source As DataTable) As ComboBox
        Dim combo As New ComboBox()
        combo.DropDownStyle = ComboBoxStyle.DropDownList
        combo.DisplayMember = "display_name"
        combo.ValueMember = "id"
        combo.DataSource = source
        combo.Dock = DockStyle.Fill
        Return combo
    End Function

    ''' <summary>
    ''' Linear scan that compares each row's id, converted to Integer, with userId.
    ''' </summary>
    Private Shared Function ContainsUser(users As DataTable, userId As Integer) As Boolean
        For Each row As DataRow In users.Rows
            If Convert.ToInt32(row("id")) = userId Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' The checks run in order: missing selection, same user, then target id 1. For example, source
    ''' 3 and target 3 shows the same-user message, and the dialog stays open for another choice.
    ''' </summary>
    Private Sub CopyButton_Click(sender As Object, e As EventArgs)
        Dim sourceId As Integer = GetSelectedUserId(SourceComboBox)
        Dim targetId As Integer = GetSelectedUserId(TargetComboBox)

        If sourceId <= 0 OrElse targetId <= 0 Then
            MessageBox.Show("Istifadeci secin.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        If sourceId = targetId Then
            MessageBox.Show("Eyni istifadeciye kopyalama etmek olmaz.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' This repeats the constructor's filter, so id 1 is refused even if it reaches the target
        ' list some other way.
        If targetId = 1 Then
            MessageBox.Show("Id 1 Admin istifadecinin icazeleri deyisdirile bilmez.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' The backing fields of the ReadOnly properties are set only here, right before the dialog
        ' closes with OK.
        _SourceUserId = sourceId
        _TargetUserId = targetId
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Shared Function GetSelectedUserId(combo As ComboBox) As Integer
        ' An empty list gives Nothing, which becomes 0.
        If combo.SelectedValue Is Nothing Then
            Return 0
        End If

        Dim userId As Integer
        ' SelectedValue comes from the "id" column. It goes through a string and TryParse, so for
        ' example id 7 becomes "7" and then 7. A value that does not parse returns 0, which the
        ' caller treats as no selection.
        If Integer.TryParse(Convert.ToString(combo.SelectedValue), userId) Then
            Return userId
        End If

        Return 0
    End Function
End Class
