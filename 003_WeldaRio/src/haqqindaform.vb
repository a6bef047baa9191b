Imports Foundation.Runtime

''' <summary>
''' The Load handler replaces the designer layout with one built in code, keeping only
''' HyperlinkLabelControl1, whose Text decides both what the link shows and where a click opens.
''' </summary>
Public Class haqqindaform
    ''' <summary>
    ''' Guards BuildAboutView so the layout is built at most once per form instance.
    ''' </summary>
    Private aboutViewBuilt As Boolean

    Private Sub BuildAboutView()
        If aboutViewBuilt Then
            Return
        End If

        ' The flag is set before any building, so a second call returns at once, and a build that
        ' throws part-way is not retried.
        aboutViewBuilt = True
        ' Layout stays suspended while the control tree is assembled; ResumeLayout(False) at the
        ' end resumes it without forcing an immediate layout pass.
        SuspendLayout()
        ' Clearing detaches the designer-placed controls from the form; only
        ' HyperlinkLabelControl1 is added back, inside linkPanel below.
        Controls.Clear()

        Text = "SelviRo haqqında"
        ' The designer's 298x142 client area is replaced here; FixedDialog keeps the user from
        ' resizing it.
        ClientSize = New Size(560, 520)
        MinimumSize = New Size(520, 400)
        FormBorderStyle = FormBorderStyle.FixedDialog
        BackColor = Color.FromArgb(245, 247, 250)
        StartPosition = FormStartPosition.CenterParent

        ' Fixed rows hold the header (112), link (54) and bottom bar (48), and the body takes the
        ' rest: 520 high minus 48 padding is 472, minus 214 fixed leaves 258 for the body.
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .Padding = New Padding(24),
            .BackColor = BackColor
        }
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 112))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 54))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 48))

        ' The dark header panel docks its title to the top and the tagline to the bottom.
        Dim hero As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(15, 23, 42),
            .Padding = New Padding(24, 18, 24, 16)
        }
        hero.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Bottom,
            .Height = 42,
            .Text = "2006-cı ildən mağaza, restoran və xidmət sahələri üçün POS sistemləri hazırlayırıq.",
            .Font = New Font("Segoe UI", 10.5!),
            .ForeColor = Color.FromArgb(203, 213, 225)
        })
        hero.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 38,
            .Text = "SelviRo",
            .Font = New Font("Segoe UI", 21.0!, FontStyle.Bold),
            .ForeColor = Color.White
        })

        Dim body As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(4, 20, 4, 8),
            .BackColor = BackColor
        }
        ' The first two body rows are fixed (description 96, chips 82) and the closing sentence
        ' gets whatever height remains.
        body.RowStyles.Add(New RowStyle(SizeType.Absolute, 96))
        body.RowStyles.Add(New RowStyle(SizeType.Absolute, 82))
        body.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        body.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "SelviRo satış, anbar, kassa, müştəri hesabı, ödəniş, hesabat və idarəetmə proseslərini bir yerdə toplayan iş sistemidir. Məqsədimiz gündəlik əməliyyatları sürətli, aydın və etibarlı etməkdir.",
            .Font = New Font("Segoe UI", 10.5!),
            .ForeColor = Color.FromArgb(30, 41, 59)
        }, 0, 0)

        ' Each chip takes 150 px (142 plus an 8 right margin), and the body gives about 504 px
        ' (512 minus 8 padding), so three fit per line; five chips make two lines of 38, plus 6
        ' top padding, exactly the 82-px row.
        Dim chips As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .WrapContents = True,
            .Padding = New Padding(0, 6, 0, 0),
            .BackColor = BackColor
        }
        chips.Controls.Add(CreateInfoChip("Market POS"))
        chips.Controls.Add(CreateInfoChip("Restoran sistemi"))
        chips.Controls.Add(CreateInfoChip("Kassa və satış"))
        chips.Controls.Add(CreateInfoChip("Anbar və stok"))
        chips.Controls.Add(CreateInfoChip("Hesabat və nəzarət"))
        body.Controls.Add(chips, 0, 1)
        body.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Kassa əməliyyatları, barkod satışı, növbə idarəetməsi, ödənişlər və rəhbər hesabatları vahid platformada işləyir.",
            .Font = New Font("Segoe UI", 10.0!),
            .ForeColor = Color.FromArgb(71, 85, 105)
        }, 0, 2)

        Dim linkPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .BackColor = BackColor
        }
        ' A fixed 82-px column holds the caption and the link fills the rest of the width.
        linkPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 82))
        linkPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        linkPanel.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Web sayt",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5!, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }, 0, 0)
        ' The designer's instance is reused so its Handles-bound Click handler still fires; the
        ' Use* options make the DevExpress appearance apply this font and colour.
        HyperlinkLabelControl1.Dock = DockStyle.Fill
        HyperlinkLabelControl1.Appearance.Font = New Font("Segoe UI", 10.5!, FontStyle.Bold)
        HyperlinkLabelControl1.Appearance.ForeColor = Color.FromArgb(37, 99, 235)
        HyperlinkLabelControl1.Appearance.Options.UseFont = True
        HyperlinkLabelControl1.Appearance.Options.UseForeColor = True
        linkPanel.Controls.Add(HyperlinkLabelControl1, 1, 0)

        Dim bottomBar As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .BackColor = BackColor
        }
        bottomBar.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        bottomBar.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 128))
        ' The version comes from the application setting versiya, shown after the prefix.
        bottomBar.Controls.Add(New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Versiya: " & My.Settings.versiya,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.0!),
            .ForeColor = Color.FromArgb(100, 116, 139)
        }, 0, 0)

        Dim closeClickButton As New DevExpress.XtraEditors.SimpleButton() With {
            .Text = "Bağla",
            .Dock = DockStyle.Fill
        }
        closeClickButton.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        closeClickButton.Appearance.Options.UseFont = True
        ' Closing is wired with a lambda because this button is created at run time and has no
        ' Handles clause.
        AddHandler closeClickButton.Click, Sub() Close()
        bottomBar.Controls.Add(closeClickButton, 1, 0)

        root.Controls.Add(hero, 0, 0)
        root.Controls.Add(body, 0, 1)
        root.Controls.Add(linkPanel, 0, 2)
        root.Controls.Add(bottomBar, 0, 3)
        Controls.Add(root)
        ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Chips are given a fixed size so the flow panel wraps them predictably.
    ''' </summary>
    Private Shared Function CreateInfoChip(text As String) As Label
        Return New Label() With {
            .AutoSize = False,
            .Width = 142,
            .Height = 30,
            .Margin = New Padding(0, 0, 8, 8),
            .Text = text,
            .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Segoe UI", 9.0!, FontStyle.Bold),
            .ForeColor = Color.FromArgb(30, 64, 175),
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle
        }
    End Function

    Private Function EnsureUrlHasScheme(raw As String) As String
        If String.IsNullOrWhiteSpace(raw) Then
            Return "https://selviro.example"
        End If

        Dim value = raw.Trim()
        If value.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse value.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            Return value
        End If

        Return "https://" & value
    End Function

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click
        Try
            Dim url = EnsureUrlHasScheme(HyperlinkLabelControl1.Text)
            ' A string that is still not a well-formed absolute URI is ignored, so the click does
            ' nothing; launch failures are swallowed by the empty Catch.
            If Uri.IsWellFormedUriString(url, UriKind.Absolute) Then
                ' UseShellExecute hands the URL to the shell, which opens it in the default
                ' browser.
                Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The view is built before the URL is chosen, and the outer Try keeps any failure from
    ''' stopping the form from opening.
    ''' </summary>
    Private Sub haqqindaform_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            BuildAboutView()
            Dim aboutUrl As String = "https://selviro.example"
            ' The inner Try keeps the default URL if loading the snapshot throws.
            Try
                Dim snapshot = NodeVault.LoadSnapshot()
                If snapshot IsNot Nothing AndAlso snapshot.Account IsNot Nothing AndAlso snapshot.Account.CreateUserId.HasValue Then
                    Dim createUserId As Integer = 0
                    ' A failed parse leaves createUserId at 0, which keeps the default URL; only a
                    ' parsed value of 9 switches to the partner site.
                    Integer.TryParse(snapshot.Account.CreateUserId.ToString(), createUserId)
                    If createUserId = 9 Then
                        aboutUrl = "https://reseller.example"
                    End If
                End If
            Catch
            End Try
            ' This overwrites the designer text, and the click handler reads the same Text, so the
            ' link opens what it shows.
            HyperlinkLabelControl1.Text = aboutUrl
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles the designer's Ok button by closing the form, swallowing any exception from Close.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Close()
        Catch
        End Try
    End Sub
End Class
