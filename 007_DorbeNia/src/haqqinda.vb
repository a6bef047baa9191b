Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Builds the About window's content in code when the form loads, then fills in the website link.
''' The load handler first calls BuildAboutView, which takes the designer's ribbon and hyperlink off
''' the form and re-hosts that same hyperlink inside a four-row layout: header, description with
''' area chips, website row, and version with a close button. It then picks the link text from a
''' runtime snapshot and writes it into the hyperlink. Clicking the hyperlink turns its text into an
''' absolute URL and hands it to the shell, and the close button calls CloseWindow.
''' </summary>
Public Class haqqinda
    ''' <summary>
    ''' Guards BuildAboutView so a second call cannot add a second root panel or move the hyperlink
    ''' again.
    ''' </summary>
    Dim aboutViewBuilt As Boolean = False
    Private Function EnsureUrlHasScheme(ByVal raw As String) As String
        If String.IsNullOrWhiteSpace(raw) Then
            Return "https://vendor-site.example"
        End If

        Dim trimmed As String = raw.Trim()
        If trimmed.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse trimmed.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            Return trimmed
        End If

        Return "https://" & trimmed
    End Function

    Private Sub BuildAboutView()
        If aboutViewBuilt Then Return
        ' The flag is set before any work, so an exception partway through still blocks a rebuild.
        aboutViewBuilt = True

        ' Paired with ResumeLayout(False) at the end, so the nested panels are added without a
        ' layout pass after each one.
        Me.SuspendLayout()
        Me.Text = "SelviRo haqqında"
        Me.ClientSize = New Size(560, 430)
        Me.MinimumSize = New Size(520, 400)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.BackColor = Color.FromArgb(245, 247, 250)
        Me.StartPosition = FormStartPosition.CenterScreen

        ' The hyperlink must leave the form's own Controls before it can go into infoRow, because
        ' a control has only one parent.
        Me.Controls.Remove(Me.RibbonControl1)
        Dim detachedRibbon As Control = Me.RibbonControl1
        AddHandler Me.Disposed, Sub(s As Object, ev As EventArgs)
                                    If detachedRibbon IsNot Nothing Then detachedRibbon.Dispose()
                                End Sub
        Me.Controls.Remove(Me.HyperlinkLabelControl1)

        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .Padding = New Padding(24),
            .BackColor = Color.FromArgb(245, 247, 250)
        }
        ' With a 430 px client height and 24 px padding on each side, 382 px remain. The fixed
        ' rows take 112 + 54 + 48 = 214, which leaves about 168 for the percent row holding the
        ' body.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 112.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 54.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))

        Dim hero As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(15, 23, 42),
            .Padding = New Padding(24, 18, 24, 16)
        }
        Dim heroTitle As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 36,
            .Text = "SelviRo",
            .Font = New Font("Segoe UI", 21, FontStyle.Bold),
            .ForeColor = Color.White
        }
        Dim heroSub As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 42,
            .Text = "2006-cı ildən mağaza, restoran və xidmət sahələri üçün POS sistemləri hazırlayırıq.",
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(203, 213, 225)
        }
        ' The subtitle is added first and the title second because WinForms docks the last-added
        ' control first, which puts the title on the top edge and the subtitle below it.
        hero.Controls.Add(heroSub)
        hero.Controls.Add(heroTitle)

        Dim body As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .Padding = New Padding(4, 20, 4, 8),
            .BackColor = Color.FromArgb(245, 247, 250)
        }
        ' The description gets 96 px and the chips 82 px, and the detail text takes whatever
        ' height remains.
        body.RowStyles.Add(New RowStyle(SizeType.Absolute, 96.0F))
        body.RowStyles.Add(New RowStyle(SizeType.Absolute, 82.0F))
        body.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        Dim descLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "SelviRo satış, anbar, kassa, müştəri hesabı, ödəniş, hesabat və idarəetmə proseslərini bir yerdə toplayan iş sistemidir. Məqsədimiz gündəlik əməliyyatları sürətli, aydın və etibarlı etməkdir.",
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(30, 41, 59)
        }
        ' Each chip is 142 px wide plus an 8 px right margin, so it needs 150 px. The body is 504
        ' px wide inside both paddings, which fits three chips per line. The five chips wrap onto
        ' two 38 px lines, which plus the 6 px top padding makes the 82 px row.
        Dim chipsFlow As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .WrapContents = True,
            .Padding = New Padding(0, 6, 0, 0),
            .BackColor = Color.FromArgb(245, 247, 250)
        }
        chipsFlow.Controls.Add(CreateInfoChip("Market POS"))
        chipsFlow.Controls.Add(CreateInfoChip("Restoran sistemi"))
        chipsFlow.Controls.Add(CreateInfoChip("Anbar və stok"))
        chipsFlow.Controls.Add(CreateInfoChip("Satış və hesabat"))
        chipsFlow.Controls.Add(CreateInfoChip("Mobil və hosting"))

        Dim detailLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Sistem real iş axınına uyğun qurulur: məhsul hərəkətləri, fakturalar, qiymət nəzarəti, barkod/etiket, kassa əməliyyatları və rəhbər hesabatları vahid platformada işləyir.",
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(71, 85, 105)
        }
        body.Controls.Add(descLabel, 0, 0)
        body.Controls.Add(chipsFlow, 0, 1)
        body.Controls.Add(detailLabel, 0, 2)

        Dim infoRow As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.FromArgb(245, 247, 250)
        }
        ' The caption column is fixed at 82 px, and the link fills the rest of the width.
        infoRow.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 82.0F))
        infoRow.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))

        Dim webLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Web sayt",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }
        ' The designer instance is reused so its Handles clause keeps firing on click. Docking
        ' replaces its designer location and size.
        HyperlinkLabelControl1.Dock = DockStyle.Fill
        HyperlinkLabelControl1.Appearance.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        HyperlinkLabelControl1.Appearance.ForeColor = Color.FromArgb(37, 99, 235)
        HyperlinkLabelControl1.Appearance.Options.UseFont = True
        ' The UseFont and UseForeColor flags make the Appearance values take priority over the
        ' skin's defaults.
        HyperlinkLabelControl1.Appearance.Options.UseForeColor = True
        HyperlinkLabelControl1.TabIndex = 0
        infoRow.Controls.Add(webLabel, 0, 0)
        infoRow.Controls.Add(HyperlinkLabelControl1, 1, 0)

        Dim footer As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.FromArgb(245, 247, 250)
        }
        footer.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        footer.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 128.0F))

        ' The setting is read once, when the view is built.
        Dim versionLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Versiya: " & My.Settings.versiya,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(100, 116, 139)
        }
        Dim closeButton As New DevExpress.XtraEditors.SimpleButton() With {
            .Text = "Bağla",
            .Dock = DockStyle.Fill
        }
        closeButton.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        closeButton.Appearance.Options.UseFont = True
        ' The handler is wired here because the button exists only in code. VB's relaxed delegate
        ' conversion lets the parameterless CloseWindow handle Click.
        AddHandler closeButton.Click, AddressOf Me.CloseWindow

        footer.Controls.Add(versionLabel, 0, 0)
        footer.Controls.Add(closeButton, 1, 0)

        root.Controls.Add(hero, 0, 0)
        root.Controls.Add(body, 0, 1)
        root.Controls.Add(infoRow, 0, 2)
        root.Controls.Add(footer, 0, 3)
        Me.Controls.Add(root)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The fixed size makes every chip the same width, so the flow panel wraps at a predictable
    ''' count per line.
    ''' </summary>
    Private Function CreateInfoChip(ByVal text As String) As Label
        Return New Label() With {
            .AutoSize = False,
            .Width = 142,
            .Height = 30,
            .Margin = New Padding(0, 0, 8, 8),
            .Text = text,
            .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(30, 64, 175),
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle
        }
    End Function

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click
        Try
            ' This reads the text the load handler wrote, not the designer's text.
            Dim target As String = EnsureUrlHasScheme(HyperlinkLabelControl1.Text)
            ' Only a well-formed absolute URI is started; otherwise the click does nothing. Any
            ' exception from starting the process is dropped by the empty Catch.
            If Uri.IsWellFormedUriString(target, UriKind.Absolute) Then
                Dim psi As New System.Diagnostics.ProcessStartInfo() With {
                    .FileName = target,
                    .UseShellExecute = True
                }
                System.Diagnostics.Process.Start(psi)
            End If
        Catch
        End Try
    End Sub

    Private Sub haqqindaform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The view is built before the text is set, so the text lands on the hyperlink in its
            ' final place.
            BuildAboutView()
            Dim websr As String = "https://vendor-site.example"
            ' If LoadSnapshot throws, websr keeps the default site and is still written to the
            ' link.
            Try
                Dim snapRun = Foundation.Runtime.NodeVault.LoadSnapshot()
                ' Each link in the chain is checked, so a missing snapshot or account leaves the
                ' default site in place.
                If snapRun IsNot Nothing AndAlso snapRun.Account IsNot Nothing AndAlso snapRun.Account.CreateUserId.HasValue Then
                    Dim uid As Integer = 0
                    ' CreateUserId is parsed through its string form. If parsing fails, TryParse
                    ' leaves uid at 0, which keeps the default site.
                    Integer.TryParse(snapRun.Account.CreateUserId.ToString(), uid)
                    If uid = 9 Then
                        websr = "https://partner-site.example"
                    End If
                End If
            Catch
            End Try
            ' This replaces the designer's placeholder text on every load.
            HyperlinkLabelControl1.Text = websr
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The close button's handler and the window's only in-form way to close.
    ''' </summary>
    Private Sub CloseWindow()
        Me.Close()
    End Sub
End Class
