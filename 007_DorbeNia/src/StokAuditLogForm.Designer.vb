Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Class StokAuditLogForm

    Private _gridControl As GridControl
    Private _gridView As GridView
    Private _titleLabel As LabelControl
    Private _subtitleLabel As LabelControl
    Private _refreshButton As SimpleButton

    Private Sub InitializeComponent()
        Text = "Stok Audit Log"
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        MinimizeBox = False
        MinimumSize = New Size(1050, 650)
        Size = New Size(1220, 760)

        Dim topPanel As New PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 78,
            .Padding = New Padding(18, 12, 18, 12)
        }
        topPanel.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        topPanel.Appearance.Options.UseBackColor = True

        Dim titlePanel As New PanelControl With {
            .Dock = DockStyle.Fill,
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        titlePanel.Appearance.BackColor = Color.Transparent
        titlePanel.Appearance.Options.UseBackColor = True

        _titleLabel = New LabelControl With {
            .Dock = DockStyle.Top,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Height = 30,
            .Text = BuildTitle()
        }
        _titleLabel.Appearance.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        _titleLabel.Appearance.Options.UseFont = True
        _titleLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

        _subtitleLabel = New LabelControl With {
            .Dock = DockStyle.Top,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Height = 24,
            .Text = "Stok kartında yaradılma və dəyişiklik tarixçəsi"
        }
        _subtitleLabel.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        _subtitleLabel.Appearance.ForeColor = Color.FromArgb(91, 105, 122)
        _subtitleLabel.Appearance.Options.UseFont = True
        _subtitleLabel.Appearance.Options.UseForeColor = True
        _subtitleLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

        _refreshButton = New SimpleButton With {
            .Dock = DockStyle.Right,
            .Width = 128,
            .Text = "Yenilə"
        }
        _refreshButton.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _refreshButton.Appearance.Options.UseFont = True
        AddHandler _refreshButton.Click, AddressOf RefreshButton_Click

        _gridControl = New GridControl With {
            .Dock = DockStyle.Fill
        }
        _gridView = New GridView(_gridControl)
        _gridControl.MainView = _gridView
        _gridControl.ViewCollection.Add(_gridView)

        ConfigureGridView()

        titlePanel.Controls.Add(_subtitleLabel)
        titlePanel.Controls.Add(_titleLabel)
        topPanel.Controls.Add(titlePanel)
        topPanel.Controls.Add(_refreshButton)

        Controls.Add(_gridControl)
        Controls.Add(topPanel)
    End Sub
End Class
