Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraEditors

''' <summary>
''' Every measurement below is first worked out in millimetres and then scaled by this factor, so a
''' 60 mm label width becomes 226.8 report units; paper size is still written in millimetres.
''' </summary>
Public Module StandardLabelTemplateService
    Private Const ReportUnitPerMillimeter As Double = 3.78
    ''' <summary>
    ''' This name is the only key that turns on version checking. It must match the spec name
    ''' exactly, ignoring case, or the Terezi file will never be regenerated.
    ''' </summary>
    Private Const TereziTemplateName As String = "Terezi etiketi"
    ''' <summary>
    ''' Stored in each generated Terezi file and compared ordinally on the next ensure. Changing
    ''' this string makes every existing Terezi file be overwritten with the current layout.
    ''' </summary>
    Private Const TereziTemplateVersion As String = "Terezi-2026-07-09-v2"

    ''' <summary>
    ''' Ensures all standard templates exist, then reloads the list box from the folder. If ensuring
    ''' throws, the list is not refreshed.
    ''' </summary>
    Public Function EnsurePremiumTemplatesAndRefreshList(listBox As ListBoxControl, folderPath As String, dataSource As StandardLabelTemplateDataSource) As StandardLabelTemplateEnsureResult
        ' The selection is read before LoadTemplateList clears the items, because the selection is
        ' lost once the list is cleared.
        Dim selectedName As String = GetSelectedTemplateName(listBox)
        Dim result As StandardLabelTemplateEnsureResult = EnsurePremiumTemplates(folderPath, dataSource)
        ' The user's current pick wins. Only when nothing was selected is the first newly created
        ' template offered instead.
        Dim preferredName As String = If(String.IsNullOrWhiteSpace(selectedName), result.FirstCreatedName, selectedName)
        LoadTemplateList(listBox, folderPath, preferredName)
        Return result
    End Function

    ''' <summary>
    ''' Walks every spec in order and writes a file only when it is missing or, for the Terezi
    ''' template, outdated. Other existing files are never touched. Each spec name ends up in
    ''' exactly one of the created, updated or existing lists.
    ''' </summary>
    Public Function EnsurePremiumTemplates(folderPath As String, dataSource As StandardLabelTemplateDataSource) As StandardLabelTemplateEnsureResult
        If String.IsNullOrWhiteSpace(folderPath) Then
            Throw New ArgumentException("Sablon qovlugu tapilmadi", "folderPath")
        End If

        Dim result As New StandardLabelTemplateEnsureResult()
        ' Does nothing if the folder already exists, so repeated calls are harmless.
        Directory.CreateDirectory(folderPath)

        For Each spec In GetTemplateSpecs()
            ' The spec name is the file name, so renaming a spec leaves the old file in place and
            ' creates a new one beside it.
            Dim reportPath As String = Path.Combine(folderPath, spec.Name & ".frx")
            If File.Exists(reportPath) Then
                If ShouldRegenerateExistingTemplate(reportPath, spec) Then
                    ' Overwrites the whole file. Any manual changes to an outdated Terezi template
                    ' are replaced.
                    CreatePremiumTemplate(reportPath, spec, dataSource)
                    result.UpdatedNames.Add(spec.Name)
                Else
                    result.ExistingNames.Add(spec.Name)
                End If
            Else
                ' A write failure here propagates, leaving the templates created so far on disk
                ' while the result object is lost.
                CreatePremiumTemplate(reportPath, spec, dataSource)
                result.CreatedNames.Add(spec.Name)
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Rebuilds the list from the .frx files actually on disk, shown without their extension. A
    ''' missing folder gives an empty list, not an error.
    ''' </summary>
    Public Sub LoadTemplateList(listBox As ListBoxControl, folderPath As String, Optional preferredTemplate As String = Nothing)
        If listBox Is Nothing Then
            Throw New ArgumentNullException("listBox")
        End If

        listBox.Items.Clear()
        If Directory.Exists(folderPath) Then
            Dim templates As String() = Directory.GetFiles(folderPath, "*.frx")
            ' Sorted case-insensitively in the current culture, so the order matches what the user
            ' reads rather than file-system order.
            Array.Sort(templates, StringComparer.CurrentCultureIgnoreCase)
            For Each templatePath In templates
                listBox.Items.Add(Path.GetFileNameWithoutExtension(templatePath))
            Next
        End If

        ' When the preferred name matches no item, no item is selected by this method.
        If Not String.IsNullOrWhiteSpace(preferredTemplate) Then
            SelectTemplate(listBox, preferredTemplate)
        End If
    End Sub

    ''' <summary>
    ''' Builds the user-facing summary. A null result gives an empty string, and a run that created
    ''' or updated nothing collapses to a single line.
    ''' </summary>
    Public Function FormatEnsureMessage(result As StandardLabelTemplateEnsureResult) As String
        If result Is Nothing Then
            Return ""
        End If

        If result.CreatedCount = 0 AndAlso result.UpdatedCount = 0 Then
            Return "Bütün standart şablonlar artıq var."
        End If

        ' Counts use the current culture because they are shown to the user, unlike the invariant
        ' numbers written into report files.
        Return result.CreatedCount.ToString(CultureInfo.CurrentCulture) & " standart şablon yaradıldı." & vbCrLf & result.UpdatedCount.ToString(CultureInfo.CurrentCulture) & " standart şablon yeniləndi." & vbCrLf & result.ExistingCount.ToString(CultureInfo.CurrentCulture) & " şablon əvvəlcədən var idi."
    End Function

    ''' <summary>
    ''' Only the Terezi template is ever reconsidered; every other spec returns False, so its
    ''' existing file is kept as is.
    ''' </summary>
    Private Function ShouldRegenerateExistingTemplate(reportPath As String, spec As StandardLabelTemplateSpec) As Boolean
        If spec Is Nothing OrElse Not String.Equals(spec.Name, TereziTemplateName, StringComparison.OrdinalIgnoreCase) Then
            Return False
        End If

        Try
            ' Any load or parse failure jumps to the Catch, so a corrupt or non-XML file counts as
            ' outdated and is rewritten.
            Dim document As XDocument = XDocument.Load(reportPath)
            ' A missing attribute yields no value, which never equals the current version, so
            ' older Terezi files without a version stamp are regenerated.
            Dim version As String = Convert.ToString(document.Root.Attribute("ReportInfo.StandardTemplateVersion")?.Value, CultureInfo.InvariantCulture)
            Return Not String.Equals(version, TereziTemplateVersion, StringComparison.Ordinal)
        Catch
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Builds the whole report XML in memory and saves it in one step. The data band covers the
    ''' full page with zero page margins, so all object coordinates are measured from the label's
    ''' top-left corner.
    ''' </summary>
    Private Sub CreatePremiumTemplate(reportPath As String, spec As StandardLabelTemplateSpec, dataSource As StandardLabelTemplateDataSource)
        Dim binding As StandardLabelTemplateBinding = StandardLabelTemplateBinding.Create(dataSource)
        Dim pageWidth As Double = MillimetersToReportUnits(spec.WidthMm)
        Dim pageHeight As Double = MillimetersToReportUnits(spec.HeightMm)
        ' Invariant culture keeps the stamp format the same on machines with different regional
        ' settings.
        Dim createdAt As String = DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        ' The band's DataSource must equal the TableDataSource name that CreateDictionary writes.
        ' Both come from the same binding, so they always agree.
        Dim dataBand As New XElement("DataBand", New XAttribute("Name", "Data1"), New XAttribute("Width", FormatMeasure(pageWidth)), New XAttribute("Height", FormatMeasure(pageHeight)), New XAttribute("DataSource", binding.TableName), New XAttribute("Border.Lines", "All"))

        AddLayoutObjects(dataBand, spec, binding, pageWidth, pageHeight)

        ' The StandardTemplateVersion attribute is what ShouldRegenerateExistingTemplate reads
        ' back later. PaperWidth and PaperHeight take millimetres, whereas the band and its
        ' objects use converted report units.
        Dim document As New XDocument(New XDeclaration("1.0", "utf-8", Nothing), New XElement("Report", New XAttribute("ScriptLanguage", "Vb"), New XAttribute("ReportInfo.Created", createdAt), New XAttribute("ReportInfo.Modified", createdAt), New XAttribute("ReportInfo.CreatorVersion", "2024.2.0.0"), New XAttribute("ReportInfo.Description", "Standard premium clean label"), New XAttribute("ReportInfo.StandardTemplateName", spec.Name), New XAttribute("ReportInfo.StandardTemplateVersion", GetTemplateVersion(spec)), New XAttribute("PrintSettings.ShowDialog", "false"), CreateDictionary(binding), New XElement("ReportPage", New XAttribute("Name", "Page1"), New XAttribute("PaperWidth", FormatMeasure(spec.WidthMm)), New XAttribute("PaperHeight", FormatMeasure(spec.HeightMm)), New XAttribute("LeftMargin", "0"), New XAttribute("TopMargin", "0"), New XAttribute("RightMargin", "0"), New XAttribute("BottomMargin", "0"), New XAttribute("Watermark.Font", "Arial, 60pt"), dataBand)))
        document.Save(reportPath)
    End Sub

    ''' <summary>
    ''' Non-Terezi templates get a fixed "1", which is written but never compared.
    ''' </summary>
    Private Function GetTemplateVersion(spec As StandardLabelTemplateSpec) As String
        If spec IsNot Nothing AndAlso String.Equals(spec.Name, TereziTemplateName, StringComparison.OrdinalIgnoreCase) Then
            Return TereziTemplateVersion
        End If

        Return "1"
    End Function

    Private Sub AddLayoutObjects(dataBand As XElement, spec As StandardLabelTemplateSpec, binding As StandardLabelTemplateBinding, pageWidth As Double, pageHeight As Double)
        ' There is no Case Else, so a layout value without a branch produces a page holding only
        ' the bordered empty band.
        Select Case spec.Layout
            Case StandardLabelTemplateLayout.Horizontal
                AddHorizontalLayout(dataBand, binding, pageWidth, pageHeight)
            Case StandardLabelTemplateLayout.Mobil
                AddMobilLayout(dataBand, binding, pageWidth, pageHeight)
            Case StandardLabelTemplateLayout.Tablo
                AddTabloLayout(dataBand, binding, pageWidth, pageHeight)
            Case StandardLabelTemplateLayout.Terezi
                AddTereziLayout(dataBand, binding, pageWidth, pageHeight)
        End Select
    End Sub

    ''' <summary>
    ''' Price box at top right, product name at top left, and barcode with its digits across the
    ''' bottom, all scaled from page size. For 40x20 mm (151.2x75.6 units): margin 4.54, price 51.41
    ''' wide, product 86.18 wide, barcode top 36.29 and height 29.
    ''' </summary>
    Private Sub AddHorizontalLayout(dataBand As XElement, binding As StandardLabelTemplateBinding, pageWidth As Double, pageHeight As Double)
        ' Six percent of the shorter side, but never less than 4.5 units; at 40x20 mm,
        ' 75.6*0.06=4.536 just beats the floor.
        Dim margin As Double = Math.Max(4.5, Math.Min(pageWidth, pageHeight) * 0.06)
        ' Clamped to between 34% and 42% of the width, with a 48-unit floor inside that range.
        Dim priceWidth As Double = Math.Min(Math.Max(pageWidth * 0.34, 48), pageWidth * 0.42)
        Dim priceHeight As Double = Math.Max(14, pageHeight * 0.19)
        ' Three margins are taken out: the left edge, the gap between product and price, and the
        ' right edge.
        Dim productWidth As Double = Math.Max(20, pageWidth - priceWidth - (margin * 3))
        Dim productHeight As Double = Math.Max(18, pageHeight * 0.32)
        ' Whichever is lower wins: just under the product box, or 48% of the page height.
        Dim barcodeTop As Double = Math.Max(margin + productHeight + 5, pageHeight * 0.48)
        Dim barcodeTextHeight As Double = Math.Max(8, pageHeight * 0.11)
        ' Subtracts the digit row and a 2-unit gap so the digits fit below the bars, with an
        ' 18-unit floor.
        Dim barcodeHeight As Double = Math.Max(18, pageHeight - barcodeTop - barcodeTextHeight - 2)

        ' Black fill with white text gives the inverted price panel. The font is page height times
        ' 0.11, kept between 8 and 13 pt.
        dataBand.Add(CreateText("TextPrice", pageWidth - priceWidth - margin, margin, priceWidth, priceHeight, binding.PriceExpression, "Arial, " & FontSize(pageHeight, 8, 13, 0.11) & "pt, style=Bold", "Center", "Center", "Black", "White"))
        dataBand.Add(CreateText("TextMehsul", margin, margin, productWidth, productHeight, binding.ProductExpression, "Arial, " & FontSize(pageHeight, 7, 11, 0.1) & "pt, style=Bold", "Left", "Center"))
        dataBand.Add(CreateBarcode("Barcode1", margin, barcodeTop, pageWidth - (margin * 2), barcodeHeight, binding.BarcodeDataColumn))
        dataBand.Add(CreateText("TextBarkod", margin, barcodeTop + barcodeHeight + 1, pageWidth - (margin * 2), barcodeTextHeight, binding.BarcodeExpression, "Arial, " & FontSize(pageHeight, 5, 7, 0.07) & "pt", "Center", "Center"))
    End Sub

    ''' <summary>
    ''' Price sits in the top-right corner, and a centred product name left of the price starts partway
    ''' down the price box. For 50x30 mm (189x113.4): margin 6.8, price top 6.8 and height 21.55,
    ''' product top 18.65, barcode top 56.7 and height 38.56.
    ''' </summary>
    Private Sub AddMobilLayout(dataBand As XElement, binding As StandardLabelTemplateBinding, pageWidth As Double, pageHeight As Double)
        Dim margin As Double = Math.Max(5, Math.Min(pageWidth, pageHeight) * 0.06)
        Dim priceWidth As Double = Math.Min(Math.Max(pageWidth * 0.32, 50), pageWidth * 0.38)
        Dim priceHeight As Double = Math.Max(16, pageHeight * 0.19)
        ' The product box starts 55% of the way down the price box, so the two overlap vertically
        ' and the name can use the width to the left of the price.
        Dim productTop As Double = margin + (priceHeight * 0.55)
        Dim productHeight As Double = Math.Max(22, pageHeight * 0.29)
        Dim barcodeTop As Double = Math.Max(productTop + productHeight + 3, pageHeight * 0.5)
        Dim barcodeTextHeight As Double = Math.Max(9, pageHeight * 0.1)
        ' Unlike the horizontal layout, a full margin is kept below the digit row rather than 2
        ' units.
        Dim barcodeHeight As Double = Math.Max(20, pageHeight - barcodeTop - barcodeTextHeight - margin)

        dataBand.Add(CreateText("TextPrice", pageWidth - priceWidth - margin, margin, priceWidth, priceHeight, binding.PriceExpression, "Arial, " & FontSize(pageHeight, 8, 14, 0.1) & "pt, style=Bold", "Center", "Center", "Black", "White"))
        dataBand.Add(CreateText("TextMehsul", margin, productTop, pageWidth - priceWidth - (margin * 3), productHeight, binding.ProductExpression, "Arial, " & FontSize(pageHeight, 7.5, 12, 0.085) & "pt, style=Bold", "Center", "Center"))
        dataBand.Add(CreateBarcode("Barcode1", margin, barcodeTop, pageWidth - (margin * 2), barcodeHeight, binding.BarcodeDataColumn))
        dataBand.Add(CreateText("TextBarkod", margin, barcodeTop + barcodeHeight + 1, pageWidth - (margin * 2), barcodeTextHeight, binding.BarcodeExpression, "Arial, " & FontSize(pageHeight, 5, 7, 0.06) & "pt", "Center", "Center"))
    End Sub

    ''' <summary>
    ''' Two columns: product name above the price on the left 40%, barcode with its digits on the
    ''' right. For 70x30 mm (264.6x113.4): left width 105.84, price top 80.51, right column starting
    ''' at 119.45 and 138.35 wide.
    ''' </summary>
    Private Sub AddTabloLayout(dataBand As XElement, binding As StandardLabelTemplateBinding, pageWidth As Double, pageHeight As Double)
        Dim margin As Double = Math.Max(6, Math.Min(pageWidth, pageHeight) * 0.06)
        Dim leftWidth As Double = pageWidth * 0.4
        Dim priceHeight As Double = Math.Max(20, pageHeight * 0.23)
        ' Three margins here are the top margin, the gap above the price and the bottom margin.
        ' With the values above, the product ends at 73.71, one margin (6.8) above the price.
        Dim productHeight As Double = Math.Max(24, pageHeight - priceHeight - (margin * 3))
        ' The left column runs from margin to margin+leftWidth, so adding a second margin leaves
        ' exactly one margin of gap before the right column.
        Dim rightLeft As Double = leftWidth + (margin * 2)
        Dim rightWidth As Double = pageWidth - rightLeft - margin
        Dim barcodeTextHeight As Double = Math.Max(10, pageHeight * 0.11)
        ' Vertical placement of the barcode is independent of the left column, starting at 24% of
        ' the page height or margin+8, whichever is lower.
        Dim barcodeTop As Double = Math.Max(margin + 8, pageHeight * 0.24)
        Dim barcodeHeight As Double = Math.Max(24, pageHeight - barcodeTop - barcodeTextHeight - (margin * 2))

        dataBand.Add(CreateText("TextMehsul", margin, margin, leftWidth, productHeight, binding.ProductExpression, "Arial, " & FontSize(pageHeight, 8, 14, 0.1) & "pt, style=Bold", "Left", "Center"))
        dataBand.Add(CreateText("TextPrice", margin, pageHeight - priceHeight - margin, leftWidth, priceHeight, binding.PriceExpression, "Arial, " & FontSize(pageHeight, 9, 17, 0.13) & "pt, style=Bold", "Center", "Center", "Black", "White"))
        dataBand.Add(CreateBarcode("Barcode1", rightLeft, barcodeTop, rightWidth, barcodeHeight, binding.BarcodeDataColumn))
        dataBand.Add(CreateText("TextBarkod", rightLeft, barcodeTop + barcodeHeight + 2, rightWidth, barcodeTextHeight, binding.BarcodeExpression, "Arial, " & FontSize(pageHeight, 5.5, 8, 0.06) & "pt", "Center", "Center"))
    End Sub

    ''' <summary>
    ''' Uses fixed millimetre positions built for the 60x40 mm Terezi spec. Page height only drives
    ''' font sizes, and page width sizes the product, barcode and price widths. On 60x40 mm the
    ''' bottom panel ends at 38.2 mm.
    ''' </summary>
    Private Sub AddTereziLayout(dataBand As XElement, binding As StandardLabelTemplateBinding, pageWidth As Double, pageHeight As Double)
        Dim margin As Double = MillimetersToReportUnits(1.8)
        Dim topMargin As Double = margin
        Dim productHeight As Double = MillimetersToReportUnits(9.5)
        Dim barcodeTop As Double = MillimetersToReportUnits(12.4)
        Dim barcodeHeight As Double = MillimetersToReportUnits(10.8)
        Dim barcodeTextTop As Double = MillimetersToReportUnits(23.4)
        Dim barcodeTextHeight As Double = MillimetersToReportUnits(4.8)
        Dim bottomPanelTop As Double = MillimetersToReportUnits(29.4)
        Dim bottomPanelHeight As Double = MillimetersToReportUnits(8.8)
        Dim pluWidth As Double = MillimetersToReportUnits(15.5)
        ' The price panel fills what the fixed-width PLU panel leaves: 226.8-3*6.8-58.59=147.8
        ' units at 60 mm width.
        Dim priceWidth As Double = pageWidth - (margin * 3) - pluWidth

        ' Font example: 151.2*0.095=14.36, within 12.5 to 16, so "14.36pt".
        dataBand.Add(CreateText("TextMehsul", margin, topMargin, pageWidth - (margin * 2), productHeight, binding.ProductExpression, "Arial, " & FontSize(pageHeight, 12.5, 16, 0.095) & "pt, style=Bold", "Left", "Center"))
        ' The bars are inset 4.2 mm on each side, hence 8.4 mm off the width, and are narrower
        ' than the text rows that use the 1.8 mm margin.
        dataBand.Add(CreateBarcode("Barcode1", MillimetersToReportUnits(4.2), barcodeTop, pageWidth - MillimetersToReportUnits(8.4), barcodeHeight, binding.BarcodeDataColumn))
        dataBand.Add(CreateText("TextBarkod", margin, barcodeTextTop, pageWidth - (margin * 2), barcodeTextHeight, binding.BarcodeExpression, "Arial, " & FontSize(pageHeight, 11, 14, 0.085) & "pt", "Center", "Center"))
        dataBand.Add(CreateText("TextPrice", margin, bottomPanelTop, priceWidth, bottomPanelHeight, binding.PriceExpression, "Arial, " & FontSize(pageHeight, 16, 21, 0.13) & "pt, style=Bold", "Center", "Center", "Black", "White"))
        ' Placed one margin right of the price panel. Its right edge lands at 161.41+58.59=220,
        ' one margin short of the page edge.
        dataBand.Add(CreateText("TextPlu", margin + priceWidth + margin, bottomPanelTop, pluWidth, bottomPanelHeight, binding.PluExpression, "Arial, " & FontSize(pageHeight, 9, 11.5, 0.07) & "pt, style=Bold", "Center", "Center", "Black", "White"))
    End Sub

    ''' <summary>
    ''' Declares the table and its columns so the bracketed expressions in the text objects resolve
    ''' when the template is opened or run. ReferenceName ties the table to the data the program
    ''' registers under that name.
    ''' </summary>
    Private Function CreateDictionary(binding As StandardLabelTemplateBinding) As XElement
        Dim tableDataSource As New XElement("TableDataSource", New XAttribute("Name", binding.TableName), New XAttribute("ReferenceName", binding.ReferenceName), New XAttribute("DataType", "System.Int32"), New XAttribute("Enabled", "true"))
        For Each column In binding.Columns
            tableDataSource.Add(New XElement("Column", New XAttribute("Name", column.Name), New XAttribute("DataType", column.DataType)))
        Next

        Return New XElement("Dictionary", tableDataSource)
    End Function

    ''' <summary>
    ''' Every text object wraps and ends in an ellipsis when it overflows. Fill and text colours are
    ''' added only when given, so plain text objects keep the report defaults.
    ''' </summary>
    Private Function CreateText(name As String, left As Double, top As Double, width As Double, height As Double, text As String, font As String, horzAlign As String, vertAlign As String, Optional fillColor As String = Nothing, Optional textFillColor As String = Nothing) As XElement
        Dim textObject As New XElement("TextObject", New XAttribute("Name", name), New XAttribute("Left", FormatMeasure(left)), New XAttribute("Top", FormatMeasure(top)), New XAttribute("Width", FormatMeasure(width)), New XAttribute("Height", FormatMeasure(height)), New XAttribute("Text", text), New XAttribute("HorzAlign", horzAlign), New XAttribute("VertAlign", vertAlign), New XAttribute("WordWrap", "true"), New XAttribute("Trimming", "EllipsisCharacter"), New XAttribute("Font", font))
        If Not String.IsNullOrWhiteSpace(fillColor) Then
            textObject.Add(New XAttribute("Fill.Color", fillColor))
        End If
        If Not String.IsNullOrWhiteSpace(textFillColor) Then
            textObject.Add(New XAttribute("TextFill.Color", textFillColor))
        End If

        Return textObject
    End Function

    ''' <summary>
    ''' The barcode reads its value from a data column rather than an expression. Its own text is
    ''' turned off because a separate text object prints the digits, and AutoSize off keeps the
    ''' computed box. The symbology is Code128 with automatic encoding.
    ''' </summary>
    Private Function CreateBarcode(name As String, left As Double, top As Double, width As Double, height As Double, dataColumn As String) As XElement
        Return New XElement("BarcodeObject", New XAttribute("Name", name), New XAttribute("Left", FormatMeasure(left)), New XAttribute("Top", FormatMeasure(top)), New XAttribute("Width", FormatMeasure(width)), New XAttribute("Height", FormatMeasure(height)), New XAttribute("AutoSize", "false"), New XAttribute("DataColumn", dataColumn), New XAttribute("AllowExpressions", "true"), New XAttribute("ShowText", "false"), New XAttribute("Barcode", "Code128"), New XAttribute("Barcode.AutoEncode", "true"))
    End Function

    ''' <summary>
    ''' Yields 14 specs: four sizes times three layouts, plus the extra 70x30 Tablo and the single
    ''' Terezi. List order is the order of file creation and of the name lists in the result.
    ''' </summary>
    Private Function GetTemplateSpecs() As List(Of StandardLabelTemplateSpec)
        Dim specs As New List(Of StandardLabelTemplateSpec)()
        Dim sizes As StandardLabelSize() = {
            New StandardLabelSize("4-2", 40, 20),
            New StandardLabelSize("4-2.5", 40, 25),
            New StandardLabelSize("5-3", 50, 30),
            New StandardLabelSize("6-4", 60, 40)
        }

        ' The display name is appended to the layout name, for example "Premium Mobil 5-3".
        For Each size In sizes
            specs.Add(New StandardLabelTemplateSpec("Premium Horizontal " & size.DisplayName, size.WidthMm, size.HeightMm, StandardLabelTemplateLayout.Horizontal))
            specs.Add(New StandardLabelTemplateSpec("Premium Mobil " & size.DisplayName, size.WidthMm, size.HeightMm, StandardLabelTemplateLayout.Mobil))
            specs.Add(New StandardLabelTemplateSpec("Premium Tablo " & size.DisplayName, size.WidthMm, size.HeightMm, StandardLabelTemplateLayout.Tablo))
        Next

        specs.Add(New StandardLabelTemplateSpec("Premium Tablo 7-3", 70, 30, StandardLabelTemplateLayout.Tablo))
        ' Only this spec uses the Terezi layout, whose fixed millimetre positions assume this
        ' 60x40 size.
        specs.Add(New StandardLabelTemplateSpec(TereziTemplateName, 60, 40, StandardLabelTemplateLayout.Terezi))

        Return specs
    End Function

    ''' <summary>
    ''' Returns Nothing for a missing list box or an empty selection, which the caller treats as "no
    ''' preference".
    ''' </summary>
    Private Function GetSelectedTemplateName(listBox As ListBoxControl) As String
        If listBox Is Nothing OrElse listBox.SelectedItem Is Nothing Then
            Return Nothing
        End If

        Return Convert.ToString(listBox.SelectedItem, CultureInfo.CurrentCulture)
    End Function

    ''' <summary>
    ''' Selects the first item equal to the name, ignoring case. If none matches, SelectedIndex is
    ''' not set.
    ''' </summary>
    Private Sub SelectTemplate(listBox As ListBoxControl, templateName As String)
        For i As Integer = 0 To listBox.ItemCount - 1
            If String.Equals(Convert.ToString(listBox.Items(i), CultureInfo.CurrentCulture), templateName, StringComparison.OrdinalIgnoreCase) Then
                listBox.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

    Private Function MillimetersToReportUnits(value As Double) As Double
        Return value * ReportUnitPerMillimeter
    End Function

    ''' <summary>
    ''' Scales with page height but is clamped: at a height of 75.6 with ratio 0.11, 8.32 lies
    ''' within 8 to 13, so "8.32" is used.
    ''' </summary>
    Private Function FontSize(pageHeight As Double, minimum As Double, maximum As Double, ratio As Double) As String
        Dim size As Double = Math.Min(maximum, Math.Max(minimum, pageHeight * ratio))
        Return FormatMeasure(size)
    End Function

    ''' <summary>
    ''' Invariant culture guarantees a dot as the decimal separator in the XML whatever the regional
    ''' settings. Up to two decimals are kept, so 51.408 becomes "51.41" and 48 becomes "48".
    ''' </summary>
    Private Function FormatMeasure(value As Double) As String
        Return value.ToString("0.##", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Name serves both as the .frx file name and as the key for Terezi version checks. Sizes are
    ''' in millimetres.
    ''' </summary>
    Private Class StandardLabelTemplateSpec
        Public Sub New(name As String, widthMm As Double, heightMm As Double, layout As StandardLabelTemplateLayout)
            Me.Name = name
            Me.WidthMm = widthMm
            Me.HeightMm = heightMm
            Me.Layout = layout
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property WidthMm As Double
        Public ReadOnly Property HeightMm As Double
        Public ReadOnly Property Layout As StandardLabelTemplateLayout
    End Class

    ''' <summary>
    ''' DisplayName becomes the suffix of each generated template name for that size.
    ''' </summary>
    Private Class StandardLabelSize
        Public Sub New(displayName As String, widthMm As Double, heightMm As Double)
            Me.DisplayName = displayName
            Me.WidthMm = widthMm
            Me.HeightMm = heightMm
        End Sub

        Public ReadOnly Property DisplayName As String
        Public ReadOnly Property WidthMm As Double
        Public ReadOnly Property HeightMm As Double
    End Class

    ''' <summary>
    ''' Holds the table name, reference name, column list and ready-made expressions for one data
    ''' source, so every layout binds to the same fields.
    ''' </summary>
    Private Class StandardLabelTemplateBinding
        Public Shared Function Create(dataSource As StandardLabelTemplateDataSource) As StandardLabelTemplateBinding
            ' Only Rapormalhereket selects this table; any other value falls through to the
            ' Mehsuletiket binding.
            If dataSource = StandardLabelTemplateDataSource.Rapormalhereket Then
                Return New StandardLabelTemplateBinding("Rapormalhereket", "Set_alisrapor.Rapormalhereket", "Rapormalhereket.etiketsatisqiymeti", New StandardLabelColumn() {
                    New StandardLabelColumn("mehsul", "System.String"),
                    New StandardLabelColumn("kod", "System.String"),
                    New StandardLabelColumn("barkod", "System.String"),
                    New StandardLabelColumn("marka", "System.String"),
                    New StandardLabelColumn("model", "System.String"),
                    New StandardLabelColumn("plu", "System.Int32"),
                    New StandardLabelColumn("idmal", "System.Int32"),
                    New StandardLabelColumn("miqdar", "System.Decimal"),
                    New StandardLabelColumn("qiymet", "System.Decimal"),
                    New StandardLabelColumn("girenqiymet", "System.Decimal"),
                    New StandardLabelColumn("endrimsonraqiymet", "System.Decimal"),
                    New StandardLabelColumn("etiketsatisqiymeti", "System.Decimal"),
                    New StandardLabelColumn("olcu", "System.String"),
                    New StandardLabelColumn("id", "System.Int32")
                })
            End If

            Return New StandardLabelTemplateBinding("Mehsuletiket", "SETETIKET.Mehsuletiket", "Mehsuletiket.sqiymet", New StandardLabelColumn() {
                New StandardLabelColumn("id", "System.Int32"),
                New StandardLabelColumn("mehsul", "System.String"),
                New StandardLabelColumn("kod", "System.String"),
                New StandardLabelColumn("barkod", "System.String"),
                New StandardLabelColumn("plu", "System.Int32"),
                New StandardLabelColumn("ref", "System.String"),
                New StandardLabelColumn("sqiymet", "System.Decimal"),
                New StandardLabelColumn("sqiymet2", "System.Decimal"),
                New StandardLabelColumn("olcu", "System.String"),
                New StandardLabelColumn("kateqoriyad", "System.String"),
                New StandardLabelColumn("qrubad", "System.String"),
                New StandardLabelColumn("cariad", "System.String"),
                New StandardLabelColumn("say", "System.Decimal")
            })
        End Function

        ''' <summary>
        ''' Expressions use bracketed Table.column references that the report engine evaluates.
        ''' BarcodeDataColumn has no brackets because the barcode's DataColumn takes a bare column
        ''' name. The price expression uses the per-source price column and appends the AZN suffix.
        ''' </summary>
        Private Sub New(tableName As String, referenceName As String, priceColumn As String, columns As StandardLabelColumn())
            Me.TableName = tableName
            Me.ReferenceName = referenceName
            Me.Columns = columns
            Me.ProductExpression = "[" & tableName & ".mehsul]"
            Me.BarcodeExpression = "[" & tableName & ".barkod]"
            Me.BarcodeDataColumn = tableName & ".barkod"
            Me.PriceExpression = "[" & priceColumn & "] AZN"
            Me.PluExpression = "PLU: [" & tableName & ".plu]"
        End Sub

        Public ReadOnly Property TableName As String
        Public ReadOnly Property ReferenceName As String
        Public ReadOnly Property Columns As StandardLabelColumn()
        Public ReadOnly Property ProductExpression As String
        Public ReadOnly Property BarcodeExpression As String
        Public ReadOnly Property BarcodeDataColumn As String
        Public ReadOnly Property PriceExpression As String
        Public ReadOnly Property PluExpression As String
    End Class

    ''' <summary>
    ''' DataType is written verbatim into the dictionary, so it must be a full .NET type name.
    ''' </summary>
    Private Class StandardLabelColumn
        Public Sub New(name As String, dataType As String)
            Me.Name = name
            Me.DataType = dataType
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property DataType As String
    End Class

    ''' <summary>
    ''' Each value needs a matching branch in AddLayoutObjects, or templates of that layout come out
    ''' empty.
    ''' </summary>
    Private Enum StandardLabelTemplateLayout
        Horizontal
        Mobil
        Tablo
        Terezi
    End Enum
End Module
