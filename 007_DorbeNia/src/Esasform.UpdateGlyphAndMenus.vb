' Adds the ribbon menu items that the main form builds at run time, wires their clicks to dialogs,
' and draws the icons for the update indicator and the store assistant item. Each Configure method
' creates its item only while its backing field is still Nothing, registers it with RibbonControl1
' and, for most, links it into a sub-menu, so a repeated call adds nothing for that item. Click
' handlers open modal dialogs inside Try blocks and report failures in an XtraMessageBox instead
' of letting the exception reach the ribbon. The pulse timer flips UpdatePreviewPulseOn on each
' tick to swap between two prebuilt glyphs and two colour sets. The admin check on idselahiyet
' gates the hosting item both when it is shown and when it is clicked.
Imports System.Data.SqlClient
Imports SelviRo.PermissionCatalog
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO.Compression
Imports System.Linq
Imports System.Net.Http
Imports System.ServiceProcess

Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each tick swaps the indicator between two looks: with UpdatePreviewPulseOn True it takes the
    ''' alert glyph and the first colour of each If pair, with False the normal glyph and the second
    ''' colours, so the item alternates once per tick.
    ''' </summary>
    Private Sub UpdatePreviewPulseTimer_Tick(sender As Object, e As EventArgs)
        ' The timer can tick before the indicator item exists; returning here avoids a null
        ' reference.
        If UpdatePreviewIndicatorItem Is Nothing Then
            Return
        End If

        ' Once no update is pending, control passes to StopUpdatePreviewPulse and the toggle below
        ' is skipped.
        If Not UpdateStatusHasAvailableUpdate Then
            StopUpdatePreviewPulse()
            Return
        End If

        UpdatePreviewPulseOn = Not UpdatePreviewPulseOn
        UpdatePreviewIndicatorItem.ImageOptions.Image = If(UpdatePreviewPulseOn, UpdatePreviewGlyphAlert, UpdatePreviewGlyphNormal)
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.ForeColor = If(UpdatePreviewPulseOn, Color.White, Color.FromArgb(255, 236, 179))
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.BackColor = If(UpdatePreviewPulseOn, Color.FromArgb(220, 38, 38), Color.FromArgb(245, 124, 0))
        ' Without these Use flags DevExpress ignores the assigned colours and keeps the skin's
        ' defaults.
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.Options.UseForeColor = True
        UpdatePreviewIndicatorItem.ItemAppearance.Normal.Options.UseBackColor = True
        ' Forces an immediate repaint so each toggle shows on its own tick.
        RibbonControl1.Refresh()
    End Sub

    ''' <summary>
    ''' Draws the update icon on a 22-unit design grid scaled to the requested size; alertOn changes
    ''' only the corner badge's size and colour, and the new Bitmap is returned undisposed for the
    ''' caller to keep.
    ''' </summary>
    Private Function CreateUpdatePreviewGlyph(size As Integer, alertOn As Boolean) As Image
        Dim bitmap As New Bitmap(size, size)
        Using graphics = System.Drawing.Graphics.FromImage(bitmap)
            graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
            graphics.Clear(Color.Transparent)

            ' Worked example: size 22 gives scale 1.0; size 16 gives about 0.727, so the 18-unit
            ' body becomes about 13.1 pixels wide.
            Dim scale = size / 22.0F
            Dim bodyRect As New RectangleF(1.0F * scale, 2.0F * scale, 18.0F * scale, 18.0F * scale)

            ' The translucent shadow ellipse is painted first so the body drawn next covers its
            ' upper part.
            Using shadowBrush As New SolidBrush(Color.FromArgb(60, 0, 0, 0))
                graphics.FillEllipse(shadowBrush, 3.0F * scale, 17.0F * scale, 14.0F * scale, 3.0F * scale)
            End Using

            ' A 5-unit radius makes a 10-unit arc diameter, which fits inside the 18-unit body, so
            ' the corner arcs never overlap.
            Using bodyPath = CreateRoundedRectanglePath(bodyRect, 5.0F * scale)
                Using bodyBrush As New Drawing2D.LinearGradientBrush(bodyRect, Color.FromArgb(255, 193, 7), Color.FromArgb(245, 124, 0), Drawing2D.LinearGradientMode.Vertical)
                    graphics.FillPath(bodyBrush, bodyPath)
                End Using
                Using borderPen As New Pen(Color.FromArgb(255, 248, 225), 1.0F * scale)
                    graphics.DrawPath(borderPen, bodyPath)
                End Using
            End Using

            ' Three strokes form a downward arrow: a shaft at x 10 from y 5 to 12, and two
            ' diagonals meeting at (10, 13).
            Using arrowBrush As New Pen(Color.White, 2.0F * scale)
                arrowBrush.StartCap = Drawing2D.LineCap.Round
                arrowBrush.EndCap = Drawing2D.LineCap.Round
                graphics.DrawLine(arrowBrush, 10.0F * scale, 5.0F * scale, 10.0F * scale, 12.0F * scale)
                graphics.DrawLine(arrowBrush, 6.5F * scale, 9.5F * scale, 10.0F * scale, 13.0F * scale)
                graphics.DrawLine(arrowBrush, 13.5F * scale, 9.5F * scale, 10.0F * scale, 13.0F * scale)
            End Using

            ' A horizontal stroke at y 15.6 sits under the arrow tip.
            Using baselineBrush As New Pen(Color.White, 1.8F * scale)
                baselineBrush.StartCap = Drawing2D.LineCap.Round
                baselineBrush.EndCap = Drawing2D.LineCap.Round
                graphics.DrawLine(baselineBrush, 5.8F * scale, 15.6F * scale, 14.2F * scale, 15.6F * scale)
            End Using

            ' The alert badge is 7 units across, the normal one 5.5, so the alert frame also looks
            ' larger.
            Dim badgeSize = If(alertOn, 7.0F * scale, 5.5F * scale)
            ' The badge is anchored at the top-right corner: at size 22 with alertOn, x = 22 - 7 -
            ' 1 = 14, so it spans x 14 to 21 and y 0.5 to 7.5.
            Dim badgeRect As New RectangleF(size - badgeSize - 1.0F * scale, 0.5F * scale, badgeSize, badgeSize)
            Using badgeBrush As New SolidBrush(If(alertOn, Color.FromArgb(239, 68, 68), Color.FromArgb(255, 245, 157)))
                graphics.FillEllipse(badgeBrush, badgeRect)
            End Using
            ' A white outline is drawn over the filled badge to separate it from the body.
            Using badgePen As New Pen(Color.White, 1.0F * scale)
                graphics.DrawEllipse(badgePen, badgeRect)
            End Using
        End Using

        Return bitmap
    End Function

    ''' <summary>
    ''' Builds a closed outline from four corner arcs taken clockwise from the top-left (180°),
    ''' top-right (270°), bottom-right (0°) and bottom-left (90°); AddArc joins each arc to the
    ''' previous one with a straight edge, and CloseFigure adds the final left edge, so the radius
    ''' must leave the diameter no larger than the rectangle's width and height.
    ''' </summary>
    Private Function CreateRoundedRectanglePath(rect As RectangleF, radius As Single) As Drawing2D.GraphicsPath
        Dim path As New Drawing2D.GraphicsPath()
        Dim diameter = radius * 2.0F
        path.AddArc(rect.X, rect.Y, diameter, diameter, 180, 90)
        path.AddArc(rect.Right - diameter, rect.Y, diameter, diameter, 270, 90)
        path.AddArc(rect.Right - diameter, rect.Bottom - diameter, diameter, diameter, 0, 90)
        path.AddArc(rect.X, rect.Bottom - diameter, diameter, diameter, 90, 90)
        path.CloseFigure()
        Return path
    End Function
    ''' <summary>
    ''' Adds the order-preparation item once, at the end of BarSubItem2.
    ''' </summary>
    Private Sub ConfigureSifarisMenu()
        If SifarisMenuItem IsNot Nothing Then
            Return
        End If
        SifarisMenuItem = New BarButtonItem(RibbonControl1.Manager, "Sifaris hazirlama")
        SifarisMenuItem.Name = "SifarisMenuItem"
        AddHandler SifarisMenuItem.ItemClick, AddressOf SifarisMenuItem_ItemClick
        RibbonControl1.Items.Add(SifarisMenuItem)
        Dim link = BarSubItem2.AddItem(SifarisMenuItem)
        ' BeginGroup draws a separator above this link in the sub-menu.
        link.BeginGroup = True
    End Sub

    ''' <summary>
    ''' The Using block disposes the dialog after ShowDialog returns; errors in building or showing
    ''' it become a message box.
    ''' </summary>
    Private Sub SifarisMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            Using form As New SifarisHazirlamaForm()
                form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Sifaris hazirlama acilmadi: " & ex.Message, "Sifaris", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' After linking the item into BarSubItem4 it applies the admin visibility at once, so a
    ''' non-admin never sees it.
    ''' </summary>
    Private Sub ConfigureHostingMenu()
        If HostingMenuItem IsNot Nothing Then
            Return
        End If
        HostingMenuItem = New BarButtonItem(RibbonControl1.Manager, "Mobil tətbiq")
        HostingMenuItem.Name = "HostingMenuItem"
        AddHandler HostingMenuItem.ItemClick, AddressOf HostingMenuItem_ItemClick
        RibbonControl1.Items.Add(HostingMenuItem)
        Dim link = BarSubItem4.AddItem(HostingMenuItem)
        link.BeginGroup = True
        ApplyHostingMenuVisibility()
    End Sub

    ''' <summary>
    ''' Linked into BarSubItem4 without a separator, directly after the links already there; no
    ''' admin check applies to this item.
    ''' </summary>
    Private Sub ConfigureMobileDiagnosticsMenu()
        If MobileDiagnosticsMenuItem IsNot Nothing Then
            Return
        End If

        MobileDiagnosticsMenuItem = New BarButtonItem(RibbonControl1.Manager, "Mobil diaqnostika")
        MobileDiagnosticsMenuItem.Name = "MobileDiagnosticsMenuItem"
        MobileDiagnosticsMenuItem.Hint = "Mobil hosting bağlantısını yoxlayın və ya bərpa edin"
        AddHandler MobileDiagnosticsMenuItem.ItemClick, AddressOf MobileDiagnosticsMenuItem_ItemClick
        RibbonControl1.Items.Add(MobileDiagnosticsMenuItem)
        BarSubItem4.AddItem(MobileDiagnosticsMenuItem)
    End Sub

    ''' <summary>
    ''' Appended to BarSubItem4; its click goes through OpenSupportContact.
    ''' </summary>
    Private Sub ConfigureSupportMenu()
        If SupportMenuItem IsNot Nothing Then
            Return
        End If
        SupportMenuItem = New BarButtonItem(RibbonControl1.Manager, "Bizə yazın")
        SupportMenuItem.Name = "SupportMenuItem"
        AddHandler SupportMenuItem.ItemClick, AddressOf SupportMenuItem_ItemClick
        RibbonControl1.Items.Add(SupportMenuItem)
        BarSubItem4.AddItem(SupportMenuItem)
    End Sub

    ''' <summary>
    ''' The item is created, styled and registered with RibbonControl1.Items, but not linked into
    ''' any sub-menu.
    ''' </summary>
    Private Sub ConfigureStoreAssistantMenu()
        If StoreAssistantMenuItem IsNot Nothing Then
            Return
        End If

        StoreAssistantMenuItem = New BarButtonItem(RibbonControl1.Manager, "Mağaza köməkçisi")
        StoreAssistantMenuItem.Name = "StoreAssistantMenuItem"
        StoreAssistantMenuItem.Hint = "SelviRo haqqında sual verin — hazırda sınaq rejimindədir"
        ' CaptionGlyph shows both the caption text and the icon.
        StoreAssistantMenuItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        StoreAssistantMenuItem.ImageOptions.Image = CreateStoreAssistantGlyph(18)
        StoreAssistantMenuItem.ItemAppearance.Normal.Font = New Font("Tahoma", 9.0!, FontStyle.Bold)
        StoreAssistantMenuItem.ItemAppearance.Normal.ForeColor = Color.White
        StoreAssistantMenuItem.ItemAppearance.Normal.Options.UseFont = True
        StoreAssistantMenuItem.ItemAppearance.Normal.Options.UseForeColor = True
        ' The hovered state repeats the Use flags so its larger font and white text take effect on
        ' hover.
        StoreAssistantMenuItem.ItemAppearance.Hovered.Font = New Font("Tahoma", 9.5!, FontStyle.Bold)
        StoreAssistantMenuItem.ItemAppearance.Hovered.ForeColor = Color.White
        StoreAssistantMenuItem.ItemAppearance.Hovered.Options.UseFont = True
        StoreAssistantMenuItem.ItemAppearance.Hovered.Options.UseForeColor = True
        AddHandler StoreAssistantMenuItem.ItemClick, AddressOf StoreAssistantMenuItem_ItemClick
        RibbonControl1.Items.Add(StoreAssistantMenuItem)

        ' Set last, so the item keeps its handler and styling while staying hidden.
        StoreAssistantMenuItem.Visibility = BarItemVisibility.Never
    End Sub

    ''' <summary>
    ''' A chat-bubble icon of a filled ellipse, a tail polygon at the lower left and three white
    ''' dots. Worked example at size 18: the ellipse is 15 by 14 at (1, 1), dot = Max(2, 18 \ 7) =
    ''' 2, dotY = (18 - 2) \ 2 - 1 = 7, and the dots sit at x 4, 8 and 12.
    ''' </summary>
    Private Shared Function CreateStoreAssistantGlyph(size As Integer) As Image
        Dim bitmap As New Bitmap(size, size)
        Using graphics = System.Drawing.Graphics.FromImage(bitmap)
            graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            graphics.Clear(Color.Transparent)
            Using bubbleBrush As New SolidBrush(Color.FromArgb(37, 99, 235))
                graphics.FillEllipse(bubbleBrush, 1I, 1I, size - 3I, size - 4I)
                ' The tail's points overlap the ellipse's lower edge, so the two fills merge into
                ' one shape.
                Dim tail As Point() = {New Point(4I, size - 6I), New Point(3I, size - 1I), New Point(8I, size - 5I)}
                graphics.FillPolygon(bubbleBrush, tail)
            End Using
            Using dotBrush As New SolidBrush(Color.White)
                ' Integer division; the floor of 2 keeps the dots visible for any size below 14.
                Dim dot = Math.Max(2I, size \ 7)
                Dim dotY = (size - dot) \ 2 - 1
                For index = 0 To 2
                    Dim dotX = 4I + index * (dot + 2I)
                    graphics.FillEllipse(dotBrush, dotX, dotY, dot, dot)
                Next
            End Using
        End Using
        Return bitmap
    End Function

    ''' <summary>
    ''' Showing or bringing forward the assistant window is left to StoreAssistantWindows; any
    ''' failure is reported in a box owned by this form.
    ''' </summary>
    Private Sub StoreAssistantMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            StoreAssistantWindows.ShowOrActivate(Me)
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Mağaza köməkçisi açıla bilmədi." & Environment.NewLine & ex.Message, "Mağaza köməkçisi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Turns an assistant navigation request into a tab switch or a form opener, each behind a
    ''' permission check that shows a message and returns before navigating when denied. A Nothing
    ''' argument is ignored, and targets not listed do nothing.
    ''' </summary>
    Private Sub StoreAssistant_NavigationRequested(sender As Object, e As StoreAssistantNavigationEventArgs)
        If e Is Nothing Then
            Return
        End If

        Try
            ' Tab indices 1 to 4 follow the tab order of SuperTabControl1: products, purchases,
            ' sales, customers.
            Select Case e.Target
                Case StoreAssistantNavigationTarget.Products
                    If Not CanUseStoreAssistantPermission(StoreAssistantPermission.Products) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    SuperTabControl1.SelectedTabIndex = 1
                Case StoreAssistantNavigationTarget.Purchases
                    ' Purchases are checked by the key string through GetAssistantPermissionValue
                    ' rather than through CanUseStoreAssistantPermission.
                    If Not GetAssistantPermissionValue("alislar", False) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    SuperTabControl1.SelectedTabIndex = 2
                Case StoreAssistantNavigationTarget.Sales
                    If Not CanUseStoreAssistantPermission(StoreAssistantPermission.Sales) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    SuperTabControl1.SelectedTabIndex = 3
                Case StoreAssistantNavigationTarget.Customers
                    If Not CanUseStoreAssistantPermission(StoreAssistantPermission.Customers) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    SuperTabControl1.SelectedTabIndex = 4
                Case StoreAssistantNavigationTarget.Campaigns
                    ' Campaigns reuse the Sales permission.
                    If Not CanUseStoreAssistantPermission(StoreAssistantPermission.Sales) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    OpenSatisKampaniyalari()
                Case StoreAssistantNavigationTarget.DayReport
                    ' The day report and the audit centre are gated by the same key.
                    If Not GetAssistantPermissionValue("deporaporgorme", False) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    OpenDayReport()
                Case StoreAssistantNavigationTarget.AuditCenter
                    If Not GetAssistantPermissionValue("deporaporgorme", False) Then
                        ShowStoreAssistantPermissionMessage()
                        Return
                    End If
                    OpenAuditCenter()
                Case StoreAssistantNavigationTarget.BulkOperations
                    ' Bulk operations run the designer handler directly, with Nothing for both
                    ' sender and arguments, and no permission check here.
                    BarButtonItem13_ItemClick(Nothing, Nothing)
            End Select
        Catch ex As Exception
            ' This catch covers the tab switch and every opener called above.
            XtraMessageBox.Show(Me, "Bölmə açıla bilmədi." & Environment.NewLine & ex.Message, "Mağaza köməkçisi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowStoreAssistantPermissionMessage()
        XtraMessageBox.Show(Me, "Bu bölməni açmaq üçün istifadəçi səlahiyyətiniz yoxdur.", "Mağaza köməkçisi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SupportMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        OpenSupportContact()
    End Sub

    ''' <summary>
    ''' Public so code outside the menu can open the same modal dialog.
    ''' </summary>
    Public Sub OpenSupportContact()
        Try
            Using form As New SupportContactForm()
                form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Bizə yazın paneli açılmadı: " & ex.Message, "Bizə yazın", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Routes through OpenExternalUrl so a failure to open is reported the same way.
    ''' </summary>
    Public Sub OpenCompanyWebsite()
        OpenExternalUrl("https://www.vendor.example/")
    End Sub

    ''' <summary>
    ''' UseShellExecute True lets the shell open the URL with its registered handler; without it
    ''' Process.Start would treat the URL as an executable path.
    ''' </summary>
    Friend Sub OpenExternalUrl(url As String)
        Try
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Keçid açıla bilmədi." & Environment.NewLine & ex.Message, "Keçid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Admin status is checked again at click time; on denial the visibility is reapplied so the
    ''' item disappears from then on.
    ''' </summary>
    Private Sub HostingMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        If Not IsCurrentUserAdmin() Then
            XtraMessageBox.Show("Mobil tətbiq panelini yalnız admin istifadəçi aça bilər.", "Mobil tətbiq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ApplyHostingMenuVisibility()
            Return
        End If

        Try
            Using form As New HostingManagementForm()
                form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Mobil tətbiq paneli açılmadı: " & ex.Message, "Mobil tətbiq", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MobileDiagnosticsMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            Using form As New MobileDiagnosticsMenuForm()
                form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Mobil diaqnostika açıla bilmədi: " & ex.Message, "Mobil diaqnostika", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' True only when idselahiyet's text parses as the integer 1: Nothing becomes an empty string
    ''' and fails, "2" gives False, and " 1" gives True because Integer.TryParse accepts surrounding
    ''' whitespace.
    ''' </summary>
    Private Function IsCurrentUserAdmin() As Boolean
        Dim permissionValue As Integer
        Return Integer.TryParse((If(idselahiyet, "")).ToString(), permissionValue) AndAlso permissionValue = 1
    End Function

    ''' <summary>
    ''' Does nothing until ConfigureHostingMenu has created the item.
    ''' </summary>
    Private Sub ApplyHostingMenuVisibility()
        If HostingMenuItem Is Nothing Then
            Return
        End If
        HostingMenuItem.Visibility = If(IsCurrentUserAdmin(), BarItemVisibility.Always, BarItemVisibility.Never)
    End Sub

    ''' <summary>
    ''' Hides seven designer items, adds three report items once each to BarSubItem2, and places
    ''' BarSubItem1 after the link of BarButtonItem57.
    ''' </summary>
    Private Sub ConfigureQuickMenu()
        Dim hiddenItems() As BarItem = {
                BarButtonItem20,
                BarButtonItem21,
                BarButtonItem22,
                BarButtonItem23,
                BarButtonItem32,
                BarButtonItem33,
                BarButtonItem34
            }

        ' Hiding leaves the links in place, so other code can still reach these items.
        For Each item In hiddenItems
            item.Visibility = BarItemVisibility.Never
        Next

        If QrupQaliqMenuItem Is Nothing Then
            QrupQaliqMenuItem = New BarButtonItem(RibbonControl1.Manager, "Qrupa görə qalan məhsullar")
            QrupQaliqMenuItem.Name = "QrupQaliqMenuItem"
            AddHandler QrupQaliqMenuItem.ItemClick, AddressOf QrupQaliqMenuItem_ItemClick
            RibbonControl1.Items.Add(QrupQaliqMenuItem)

            ' The new item goes directly after BarButtonItem41's link when one exists, otherwise
            ' at the end of the sub-menu.
            Dim linkRemain = BarSubItem2.ItemLinks.FirstOrDefault(Function(link) ReferenceEquals(link.Item, BarButtonItem41))
            If linkRemain Is Nothing Then
                BarSubItem2.AddItem(QrupQaliqMenuItem)
            Else
                ' Example: if BarButtonItem41's link is at index 3, the new link is inserted at 4
                ' and the later links shift down by one.
                Dim index = BarSubItem2.ItemLinks.IndexOf(linkRemain) + 1
                BarSubItem2.ItemLinks.Insert(index, QrupQaliqMenuItem)
            End If
        End If

        If QrupSatisMenuItem Is Nothing Then
            QrupSatisMenuItem = New BarButtonItem(RibbonControl1.Manager, "Qrupa görə satılan məhsullar")
            QrupSatisMenuItem.Name = "QrupSatisMenuItem"
            AddHandler QrupSatisMenuItem.ItemClick, AddressOf QrupSatisMenuItem_ItemClick
            RibbonControl1.Items.Add(QrupSatisMenuItem)
            ' Appended at the end, after any link placed by the step above.
            BarSubItem2.AddItem(QrupSatisMenuItem)
        End If

        If RetailReturnsMenuItem Is Nothing Then
            RetailReturnsMenuItem = New BarButtonItem(RibbonControl1.Manager, "Satışdan qaytarılan məhsullar")
            RetailReturnsMenuItem.Name = "RetailReturnsMenuItem"
            RetailReturnsMenuItem.Hint = "Pərakəndə satışdan qaytarılan məhsulları iki tarix aralığında göstərin"
            AddHandler RetailReturnsMenuItem.ItemClick, AddressOf RetailReturnsMenuItem_ItemClick
            RibbonControl1.Items.Add(RetailReturnsMenuItem)
            Dim retailReturnsLink = BarSubItem2.AddItem(RetailReturnsMenuItem)
            ' Starts a new group with a separator above the returns report.
            retailReturnsLink.BeginGroup = True
        End If

        ' "Məhsul qalıq" (ambarqaliq: stock balance over a date range) sits under the remaining-stock report.
        Dim stockLink = BarSubItem2.ItemLinks.FirstOrDefault(Function(link) ReferenceEquals(link.Item, BarButtonItem57))
        ' The position is found the same way: just after BarButtonItem57's link, or at Count, the
        ' end, when there is none.
        BarSubItem2.ItemLinks.Insert(If(stockLink Is Nothing, BarSubItem2.ItemLinks.Count, BarSubItem2.ItemLinks.IndexOf(stockLink) + 1), BarSubItem1)
    End Sub

    ''' <summary>
    ''' Opens the audit centre directly at its RetailReturns section.
    ''' </summary>
    Private Sub RetailReturnsMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            AuditCenterForm.ShowAudit(Me, AuditCenterSection.RetailReturns)
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Satış qaytarmaları açıla bilmədi." & Environment.NewLine & ex.Message, "Satışdan qaytarılan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Placed in BarSubItem3 after BarButtonItem6's link, or at the end when that link is missing,
    ''' and in both cases begins a group.
    ''' </summary>
    Private Sub ConfigureQuickMenuSettingsMenu()
        If QuickMenuSettingsMenuItem IsNot Nothing Then
            Return
        End If

        QuickMenuSettingsMenuItem = New BarButtonItem(RibbonControl1.Manager, "Sürətli menyu ayarları")
        QuickMenuSettingsMenuItem.Name = "QuickMenuSettingsMenuItem"
        QuickMenuSettingsMenuItem.Hint = "Kassadakı sürətli menyunun görünüşünü və məhsullarını idarə edin"
        AddHandler QuickMenuSettingsMenuItem.ItemClick, AddressOf QuickMenuSettingsMenuItem_ItemClick
        RibbonControl1.Items.Add(QuickMenuSettingsMenuItem)

        Dim targetLink = BarSubItem3.ItemLinks.FirstOrDefault(Function(link) ReferenceEquals(link.Item, BarButtonItem6))
        Dim menuLink As BarItemLink
        If targetLink Is Nothing Then
            menuLink = BarSubItem3.AddItem(QuickMenuSettingsMenuItem)
        Else
            Dim index = BarSubItem3.ItemLinks.IndexOf(targetLink) + 1
            BarSubItem3.ItemLinks.Insert(index, QuickMenuSettingsMenuItem)
            ' In this branch the new link is read back by its index so BeginGroup can be set on it
            ' below, as with the link AddItem returns.
            menuLink = BarSubItem3.ItemLinks(index)
        End If

        menuLink.BeginGroup = True
    End Sub

    ''' <summary>
    ''' The settings dialog is modal and disposed when closed; failures are reported with this form
    ''' as owner.
    ''' </summary>
    Private Sub QuickMenuSettingsMenuItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            Using form As New QuickMenuSettingsForm()
                form.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Sürətli menyu ayarları açıla bilmədi." & Environment.NewLine & ex.Message, "Sürətli menyu", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
