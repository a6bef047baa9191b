Option Explicit On
Option Strict On


''' <summary>
''' A white panel holding one titled group of value cards in a wrapping, left-to-right flow. The
''' owning dashboard calls ApplyAvailableWidth to pick 2, 3 or 4 columns and to size the panel to
''' fit every row.
''' </summary>
Friend Class GunHesabatDashboardSection
    Inherits Panel

    Private ReadOnly cardsPanel As New FlowLayoutPanel()
    Private ReadOnly cardHeight As Integer

    Public Sub New(
        titleText As String,
        subtitleText As String,
        accent As Color,
        cards As IList(Of GunHesabatCardData),
        preferredCardHeight As Integer)

        ' Stored so ApplyAvailableWidth can compute the section height from the same card height
        ' the cards were built with.
        cardHeight = preferredCardHeight
        BackColor = Color.White
        Margin = New Padding(0, 0, 0, 12)
        Padding = New Padding(14, 10, 14, 12)

        Dim accentBar As New Panel With {
            .Dock = DockStyle.Top,
            .Height = 3,
            .BackColor = accent
        }
        Dim subtitle As New Label With {
            .Dock = DockStyle.Top,
            .Height = 23,
            .Text = subtitleText,
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 9.0!, FontStyle.Regular),
            .Padding = New Padding(0, 2, 0, 0)
        }
        Dim title As New Label With {
            .Dock = DockStyle.Top,
            .Height = 31,
            .Text = titleText,
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Font = New Font("Segoe UI", 14.0!, FontStyle.Bold),
            .Padding = New Padding(0, 3, 0, 0)
        }

        cardsPanel.Dock = DockStyle.Fill
        cardsPanel.WrapContents = True
        cardsPanel.FlowDirection = FlowDirection.LeftToRight
        cardsPanel.AutoScroll = False
        cardsPanel.BackColor = Color.White
        cardsPanel.Padding = New Padding(0, 8, 0, 0)

        For Each card In cards
            cardsPanel.Controls.Add(New GunHesabatValueCard(card, cardHeight))
        Next

        ' Docking runs from the last control added, so the accent bar sits at the very top,
        ' followed by the title and subtitle, and the cards fill the rest.
        Controls.Add(cardsPanel)
        Controls.Add(subtitle)
        Controls.Add(title)
        Controls.Add(accentBar)
    End Sub

    Public Sub ApplyAvailableWidth(availableWidth As Integer)
        Width = availableWidth
        ' Horizontal padding is 28 pixels. For example, 1270 available gives 1238 of content
        ' width, which means 4 columns of max(250, 309 - 12) = 297 pixels each.
        Dim contentWidth = Math.Max(620, availableWidth - Padding.Horizontal - 4)
        Dim columnCount = If(contentWidth >= 1220, 4, If(contentWidth >= 860, 3, 2))
        Dim cardWidth = Math.Max(250, (contentWidth \ columnCount) - 12)
        For Each cardControl As Control In cardsPanel.Controls
            cardControl.Width = cardWidth
        Next
        ' The section height is set explicitly because it is not auto-sized. With 6 cards in 4
        ' columns there are 2 rows, so the height is 72 + 2 × (112 + 12) + 18 = 338 for the
        ' dashboard's card height.
        Dim rows = CInt(Math.Ceiling(cardsPanel.Controls.Count / CDbl(columnCount)))
        Height = 72 + rows * (cardHeight + 12) + 18
    End Sub
End Class
