Imports System.Windows.Forms
Imports DevExpress.XtraBars

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Declared Public, unlike its neighbours, so code outside the assembly can also reach this
    ''' status caption, which demo mode overwrites.
    ''' </summary>
    Public WithEvents lisensebarctaticitem As DevExpress.XtraBars.BarStaticItem

    Private Function IsDemoModeActive() As Boolean
        ' Passes DemoEnvironment.IsActive a delegate rather than a string, so the file at
        ' ConnectionStringFilePath is read only if IsActive invokes it; nothing is cached here.
        Return Foundation.Runtime.DemoEnvironment.IsActive(
            Function() DbConnectionStore.ReadConnectionString(
                ConnectionStringFilePath,
                False))
    End Function

    Private Sub ApplyDemoModeVisualState()
        ' Outside demo mode nothing is touched, and nothing below is ever reverted, so the
        ' designer values stay in place.
        If Not IsDemoModeActive() Then
            Return
        End If

        Me.Text = "SelviRo — DEMO BAZA"
        ' ApplyLicenseEntryVisibilityForAuthenticatedUser applies the same rule, so a later call
        ' keeps this item hidden.
        BarButtonItem1.Visibility = BarItemVisibility.Never
        lisensebarctaticitem.Caption = "DEMO BAZA"
        lisencelabel.Text = "DEMO BAZA  •  Bu baza yalnız test üçündür  •  Məlumatlar ümumidir və istənilən vaxt silinə bilər"
        lisencelabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.25!, System.Drawing.FontStyle.Bold)
        lisencelabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(185, 28, 28)
        lisencelabel.Appearance.BackColor = System.Drawing.Color.FromArgb(254, 226, 226)
        ' The Use flags make the DevExpress appearance apply these font and colour values instead
        ' of inherited defaults.
        lisencelabel.Appearance.Options.UseFont = True
        lisencelabel.Appearance.Options.UseForeColor = True
        lisencelabel.Appearance.Options.UseBackColor = True
        lisencelabel.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        lisencelabel.Margin = New System.Windows.Forms.Padding(8, 3, 6, 3)
        lisencelabel.Visible = True
        ' Each helper checks its own preconditions, so a missing footer layout does not stop the
        ' login warning from appearing.
        ApplyDemoFooterLayout()
        EnsureLoginDemoWarning()
    End Sub

    Private Sub ApplyLicenseEntryVisibilityForAuthenticatedUser()
        ' Uses Always rather than the designer value outside demo mode, so this shows the item
        ' even if it was hidden earlier.
        BarButtonItem1.Visibility = If(IsDemoModeActive(), BarItemVisibility.Never, BarItemVisibility.Always)
    End Sub

    Private Sub ApplyDemoFooterLayout()
        ' Indexes 0 to 3 are written below, so a missing layout or one with fewer than four column
        ' styles is left alone.
        If _footerStatusLayout Is Nothing OrElse _footerStatusLayout.ColumnStyles.Count < 4 Then
            Return
        End If

        _footerStatusLayout.ColumnStyles(0).SizeType = SizeType.Percent
        _footerStatusLayout.ColumnStyles(0).Width = 62
        _footerStatusLayout.ColumnStyles(1).SizeType = SizeType.Percent
        _footerStatusLayout.ColumnStyles(1).Width = 23
        _footerStatusLayout.ColumnStyles(2).SizeType = SizeType.Percent
        _footerStatusLayout.ColumnStyles(2).Width = 15
        ' The absolute column takes its 160 pixels first, and the three percent columns (62 + 23 +
        ' 15 = 100) share what remains. For a 1160-pixel footer that gives 620, 230 and 150
        ' pixels.
        _footerStatusLayout.ColumnStyles(3).SizeType = SizeType.Absolute
        _footerStatusLayout.ColumnStyles(3).Width = 160
    End Sub

    Private Sub EnsureLoginDemoWarning()
        ' Reuses an existing label, so repeated calls refresh its text and visibility instead of
        ' stacking new labels.
        If _loginDemoWarningLabel IsNot Nothing Then
            _loginDemoWarningLabel.Text = Foundation.Runtime.DemoEnvironment.LoginPinHelpText
            _loginDemoWarningLabel.Visible = True
            _loginDemoWarningLabel.BringToFront()
            Return
        End If

        ' Position and width are copied from TableLayoutPanel2 only once, at creation. The label
        ' sits 10 pixels below it, matches its width and is 68 pixels tall; after that, only the
        ' top-right anchor moves it on resize.
        _loginDemoWarningLabel = New Label() With {
            .Name = "LoginDemoWarningLabel",
            .Text = Foundation.Runtime.DemoEnvironment.LoginPinHelpText,
            .Location = New System.Drawing.Point(TableLayoutPanel2.Left, TableLayoutPanel2.Bottom + 10),
            .Size = New System.Drawing.Size(TableLayoutPanel2.Width, 68),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right,
            .AutoEllipsis = False,
            .BackColor = System.Drawing.Color.FromArgb(255, 247, 237),
            .ForeColor = System.Drawing.Color.FromArgb(154, 52, 18),
            .Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Bold),
            .TextAlign = System.Drawing.ContentAlignment.MiddleCenter,
            .BorderStyle = BorderStyle.None,
            .Padding = New Padding(8, 4, 8, 4),
            .TabStop = False
        }
        XtraTabPage1.Controls.Add(_loginDemoWarningLabel)
        _loginDemoWarningLabel.BringToFront()
    End Sub

    Private Sub TableLayoutAdjustments()
        ' Any exception raised while walking the controls is caught and discarded, so callers
        ' never see a failure from this step.
        Try
            For Each buttonControl As Control In TableLayoutPanel2.Controls
                ' Only children whose type derives from Button get the 50-pixel margin on all four
                ' sides; other controls keep their margins.
                If TypeOf buttonControl Is Button Then
                    CType(buttonControl, Button).Margin = New Padding(50)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FocusOnPinTextBox()
        ' Focus succeeds only when the text box can take focus, for example once it is visible,
        ' and its result is not checked here.
        Guna2TextBox1.Focus()
    End Sub


End Class
