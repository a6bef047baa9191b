Imports System.Globalization

''' <summary>
''' Shared factory methods build ReportDateRange values from a reference date and turn them into
''' caption texts. The private constructor keeps the class from being instantiated.
''' </summary>
Public NotInheritable Class ReportPeriodHelper
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Drops the time part by rebuilding the date from year, month and day, so any clock time on
    ''' the input becomes midnight of the same day.
    ''' </summary>
    Public Shared Function StartOfDay(value As Date) As Date
        Return New Date(value.Year, value.Month, value.Day, 0, 0, 0)
    End Function

    ''' <summary>
    ''' Gives the last moment used for a day: 23:59:59 plus 997 milliseconds. DisplayText treats any
    ''' end time at or after 23:59 as a whole day, so ranges built with this show dates only.
    ''' </summary>
    Public Shared Function EndOfDay(value As Date) As Date
        Return New Date(value.Year, value.Month, value.Day, 23, 59, 59).AddMilliseconds(997)
    End Function

    ''' <summary>
    ''' Covers the reference day from midnight to EndOfDay, whatever clock time the reference date
    ''' carries.
    ''' </summary>
    Public Shared Function Today(referenceDate As Date) As ReportDateRange
        Return New ReportDateRange(StartOfDay(referenceDate), EndOfDay(referenceDate), "Bu gün")
    End Function

    ''' <summary>
    ''' Runs from the 1st of the reference month to the end of the reference day, not to the end of
    ''' the month. With a reference date on the 15th, the range covers the 1st through the 15th.
    ''' </summary>
    Public Shared Function ThisMonth(referenceDate As Date) As ReportDateRange
        Dim startDate = New Date(referenceDate.Year, referenceDate.Month, 1)
        Return New ReportDateRange(StartOfDay(startDate), EndOfDay(referenceDate), "Bu ay")
    End Function

    ''' <summary>
    ''' The previous month's last day is found by stepping one day back from the 1st of the current
    ''' month, so month lengths and leap years need no special handling. For a January reference,
    ''' AddMonths(-1) also rolls the year back, giving December 1 through December 31 of the prior
    ''' year.
    ''' </summary>
    Public Shared Function PreviousMonth(referenceDate As Date) As ReportDateRange
        Dim firstDayCurrentMonth = New Date(referenceDate.Year, referenceDate.Month, 1)
        Dim firstDayPreviousMonth = firstDayCurrentMonth.AddMonths(-1)
        Dim lastDayPreviousMonth = firstDayCurrentMonth.AddDays(-1)
        Return New ReportDateRange(StartOfDay(firstDayPreviousMonth), EndOfDay(lastDayPreviousMonth), "Keçən ay")
    End Function

    ''' <summary>
    ''' Like ThisMonth, this ends at the reference day rather than at year end.
    ''' </summary>
    Public Shared Function ThisYear(referenceDate As Date) As ReportDateRange
        Dim startDate = New Date(referenceDate.Year, 1, 1)
        Return New ReportDateRange(StartOfDay(startDate), EndOfDay(referenceDate), "Bu il")
    End Function

    ''' <summary>
    ''' Both dates are left empty, so HasDateFilter is False and callers treat the range as
    ''' unfiltered.
    ''' </summary>
    Public Shared Function AllPeriods() As ReportDateRange
        Return New ReportDateRange(Nothing, Nothing, "Bütün dövrlər")
    End Function

    ''' <summary>
    ''' Returns one of three texts: a fixed message for a null range, a fixed message for a range
    ''' without both dates, and otherwise the caption followed by DisplayText.
    ''' </summary>
    Public Shared Function BuildReportRangeText(range As ReportDateRange) As String
        If range Is Nothing Then
            Return "Dövr seçilməyib"
        End If

        If range.HasDateFilter = False Then
            Return "Bütün dövrlərin əməliyyatları"
        End If

        Return $"{range.Caption}: {range.DisplayText}"
    End Function

    ''' <summary>
    ''' Builds the toolbar label with the same three cases as BuildReportRangeText. The operation
    ''' word is put into the sentence and falls back to a default word when blank or whitespace.
    ''' </summary>
    Public Shared Function BuildToolbarPeriodText(range As ReportDateRange, operationText As String) As String
        Dim actualOperationText = If(String.IsNullOrWhiteSpace(operationText), "əməliyyatlar", operationText)

        If range Is Nothing Then
            Return "Dövr: seçilməyib"
        End If

        If range.HasDateFilter = False Then
            Return $"Dövr: bütün dövrlərin {actualOperationText}"
        End If

        Return $"Dövr: {range.Caption} {actualOperationText} ({range.DisplayText})"
    End Function
End Class

''' <summary>
''' Immutable period holder. Either date may be Nothing, and the caption is shown as given.
''' </summary>
Public Class ReportDateRange
    Public Sub New(startDate As Date?, endDate As Date?, caption As String)
        Me.StartDate = startDate
        Me.EndDate = endDate
        Me.Caption = caption
    End Sub

    Public ReadOnly Property StartDate As Date?
    Public ReadOnly Property EndDate As Date?
    Public ReadOnly Property Caption As String

    ''' <summary>
    ''' True only when both ends are set. A range with just a start or just an end counts as
    ''' unfiltered everywhere in this code.
    ''' </summary>
    Public ReadOnly Property HasDateFilter As Boolean
        Get
            Return StartDate.HasValue AndAlso EndDate.HasValue
        End Get
    End Property

    ''' <summary>
    ''' Without a filter the caption itself is returned. Otherwise the format depends on whether the
    ''' range falls on whole-day boundaries.
    ''' </summary>
    Public ReadOnly Property DisplayText As String
        Get
            If HasDateFilter = False Then
                Return Caption
            End If

            ' Times are shown when the start is not exactly midnight or the end is before 23:59. A
            ' range from 08:30 to EndOfDay shows hours and minutes, while StartOfDay to EndOfDay
            ' shows dates only.
            Dim includeTime = StartDate.Value.TimeOfDay <> TimeSpan.Zero _
                OrElse EndDate.Value.TimeOfDay < New TimeSpan(23, 59, 0)
            If includeTime Then
                Return $"{StartDate.Value:dd.MM.yyyy HH:mm} - {EndDate.Value:dd.MM.yyyy HH:mm}"
            End If

            Return $"{StartDate.Value:dd.MM.yyyy} - {EndDate.Value:dd.MM.yyyy}"
        End Get
    End Property
End Class

''' <summary>
''' Shared printing and report plumbing. PrepareReport and PrintDirectCore both follow the same
''' order: load the template, register data, and prepare the report. The print methods then apply
''' printer settings before PrintPrepared.
''' </summary>
Public Module AmbarReportPrintHelper
    ''' <summary>
    ''' Returns a detached copy of the table under a new name. Each non-deleted row appears once, or
    ''' as many times as its repeat column says, so a report can print one label per unit.
    ''' </summary>
    Public Function CloneTableForReport(ByVal source As DataTable,
                                        ByVal tableName As String,
                                        Optional ByVal repeatColumn As String = Nothing) As DataTable
        If source Is Nothing Then
            Throw New ArgumentNullException(NameOf(source))
        End If

        ' Clone copies only the schema, including keys and constraints. The rows are added below.
        Dim clone = source.Clone()
        clone.TableName = tableName
        ' Must run before any rows are added. Repeated rows are exact duplicates and would break
        ' unique or primary-key constraints copied from the source.
        RelaxSchemaForReportCopy(clone)

        For Each sourceRow As DataRow In source.Rows
            ' Deleted rows are skipped because their current values cannot be read.
            If sourceRow.RowState = DataRowState.Deleted Then
                Continue For
            End If

            Dim repeatCount = 1
            ' The repeat column is used only when it is named and exists in the source. Otherwise
            ' every row is copied once.
            If Not String.IsNullOrWhiteSpace(repeatColumn) AndAlso source.Columns.Contains(repeatColumn) Then
                repeatCount = GetPositiveWholeNumber(sourceRow(repeatColumn))
            End If

            For index As Integer = 1 To repeatCount
                Dim reportRow = clone.NewRow()
                ' Each copy gets its own cloned value array, so the copies do not share one array
                ' with the source row.
                reportRow.ItemArray = CType(sourceRow.ItemArray.Clone(), Object())
                clone.Rows.Add(reportRow)
            Next
        Next

        Return clone
    End Function

    ''' <summary>
    ''' Replaces whatever data the report had registered. The whole DataSet is registered under
    ''' dataSetName, and then each named table is registered on its own.
    ''' </summary>
    Public Sub RegisterDataSet(ByVal report As FastReport.Report,
                               ByVal dataSet As DataSet,
                               ByVal dataSetName As String,
                               ByVal ParamArray tableNames() As String)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        If dataSet Is Nothing Then
            Throw New ArgumentNullException(NameOf(dataSet))
        End If

        ' Clearing first keeps data registered by an earlier call from staying attached when the
        ' same report object is reused.
        report.Dictionary.ClearRegisteredData()
        report.RegisterData(dataSet, dataSetName)

        For Each tableName In tableNames
            If dataSet.Tables.Contains(tableName) Then
                report.RegisterData(dataSet.Tables(tableName), tableName)
            End If

            ' Runs even for names not found in the DataSet, so a source the template already
            ' defines gets enabled too. Names that resolve to nothing are silently ignored.
            Dim dataSource = report.GetDataSource(tableName)
            If dataSource IsNot Nothing Then
                dataSource.Enabled = True
            End If
        Next
    End Sub

    Public Sub PreparePreview(ByVal report As FastReport.Report,
                              ByVal reportPath As String,
                              ByVal dataSet As DataSet,
                              ByVal dataSetName As String,
                              ByVal preview As FastReport.Preview.PreviewControl,
                              ByVal ParamArray tableNames() As String)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        ' The preview control is assigned before preparing so that ShowPrepared shows the result
        ' in that control.
        report.Preview = preview
        PrepareReport(report, reportPath, dataSet, dataSetName, tableNames)
        report.ShowPrepared()
    End Sub

    Public Sub PrepareReport(ByVal report As FastReport.Report,
                             ByVal reportPath As String,
                             ByVal dataSet As DataSet,
                             ByVal dataSetName As String,
                             ByVal ParamArray tableNames() As String)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        ' Loading replaces the report's template and state, so registration has to come after this
        ' line.
        report.Load(reportPath)
        report.UseFileCache = True
        RegisterDataSet(report, dataSet, dataSetName, tableNames)
        ' A failed Prepare is turned into an exception, so callers never go on with an unprepared
        ' report.
        If report.Prepare() = False Then
            Throw New InvalidOperationException("Cap ucun hesabat hazirlanmadi")
        End If
    End Sub

    ''' <summary>
    ''' Always suppresses the print dialog, whatever the template stores.
    ''' </summary>
    Public Sub PrintDirect(ByVal reportPath As String,
                           ByVal dataSet As DataSet,
                           ByVal dataSetName As String,
                           ByVal printerName As String,
                           ByVal ParamArray tableNames() As String)
        PrintDirectCore(reportPath, dataSet, dataSetName, printerName, False, tableNames)
    End Sub

    ''' <summary>
    ''' Always shows the print dialog, whatever the template stores.
    ''' </summary>
    Public Sub PrintDirectWithDialog(ByVal reportPath As String,
                                     ByVal dataSet As DataSet,
                                     ByVal dataSetName As String,
                                     ByVal printerName As String,
                                     ByVal ParamArray tableNames() As String)
        PrintDirectCore(reportPath, dataSet, dataSetName, printerName, True, tableNames)
    End Sub

    Public Sub PrintDirectRespectingTemplateDialog(ByVal reportPath As String,
                                                   ByVal dataSet As DataSet,
                                                   ByVal dataSetName As String,
                                                   ByVal printerName As String,
                                                   ByVal forceShowDialog As Boolean,
                                                   ByVal ParamArray tableNames() As String)
        ' A False flag maps to Nothing, not False. In that case ApplyPrintSettings leaves the
        ' template's own dialog setting as loaded.
        Dim showDialog As Boolean? = If(forceShowDialog, True, CType(Nothing, Boolean?))
        PrintDirectCore(reportPath, dataSet, dataSetName, printerName, showDialog, tableNames)
    End Sub

    Private Sub PrintDirectCore(ByVal reportPath As String,
                                ByVal dataSet As DataSet,
                                ByVal dataSetName As String,
                                ByVal printerName As String,
                                ByVal showDialog As Boolean?,
                                ByVal tableNames() As String)
        ' The printer is checked before anything is loaded, so a missing printer fails fast.
        If String.IsNullOrWhiteSpace(printerName) Then
            Throw New InvalidOperationException("Printer secimi edin")
        End If

        ' A fresh report is created for each call and disposed after printing, so nothing carries
        ' over between direct prints.
        Using report As New FastReport.Report()
            report.Load(reportPath)
            report.UseFileCache = True
            RegisterDataSet(report, dataSet, dataSetName, tableNames)
            ' Settings are applied after registration and before Prepare, in the same order the
            ' template was loaded.
            ApplyPrintSettings(report, printerName, showDialog)

            If report.Prepare() = False Then
                Throw New InvalidOperationException("Cap ucun hesabat hazirlanmadi")
            End If

            report.PrintPrepared()
        End Using
    End Sub

    ''' <summary>
    ''' Prints a report that was already prepared elsewhere, for example for preview, without
    ''' preparing it again.
    ''' </summary>
    Public Sub PrintPreparedReport(ByVal report As FastReport.Report,
                                   ByVal printerName As String,
                                   Optional ByVal showDialog As Boolean = False)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        If String.IsNullOrWhiteSpace(printerName) Then
            Throw New InvalidOperationException("Printer secimi edin")
        End If

        If report.IsPrepared = False Then
            Throw New InvalidOperationException("Cap ucun hazirlanmis hesabat yoxdur")
        End If

        ' This resets the page range to all pages, so a range left by an earlier batch print does
        ' not carry over.
        ApplyPrintSettings(report, printerName, showDialog)
        report.PrintPrepared()
    End Sub

    ''' <summary>
    ''' Splits a prepared report into print jobs of at most pagesPerBatch pages each. Before every
    ''' job, progress receives the first page, the last page and the total page count.
    ''' </summary>
    Public Sub PrintPreparedReportInBatches(ByVal report As FastReport.Report,
                                            ByVal printerName As String,
                                            Optional ByVal pagesPerBatch As Integer = 25,
                                            Optional ByVal progress As Action(Of Integer, Integer, Integer) = Nothing)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        If String.IsNullOrWhiteSpace(printerName) Then
            Throw New InvalidOperationException("Printer secimi edin")
        End If

        If report.IsPrepared = False Then
            Throw New InvalidOperationException("Cap ucun hazirlanmis hesabat yoxdur")
        End If

        If pagesPerBatch < 1 Then
            Throw New ArgumentOutOfRangeException(NameOf(pagesPerBatch))
        End If

        Dim totalPages = report.PreparedPages.Count
        If totalPages < 1 Then
            Throw New InvalidOperationException("Cap edilecek sehife yoxdur")
        End If

        ' The dialog is forced off so that the batches do not each prompt.
        ApplyPrintSettings(report, printerName, False)
        ' ShowProgress is a global FastReport setting. It is saved here and restored in Finally,
        ' so other reports are unaffected even if a print throws.
        Dim originalShowProgress = FastReport.Utils.Config.ReportSettings.ShowProgress
        Try
            FastReport.Utils.Config.ReportSettings.ShowProgress = False

            ' A report that fits in one batch is printed whole without setting a page range.
            ' Progress then reports 1 to the total.
            If totalPages <= pagesPerBatch Then
                progress?.Invoke(1, totalPages, totalPages)
                report.PrintPrepared()
                Return
            End If

            Dim currentPage = 1
            While currentPage <= totalPages
                ' With 60 pages and a batch size of 25, this gives ranges 1-25, 26-50 and 51-60.
                ' Min cuts the last batch off at the final page.
                Dim batchEnd = Math.Min(currentPage + pagesPerBatch - 1, totalPages)
                report.PrintSettings.PageRange = FastReport.PageRange.PageNumbers
                ' The range is formatted with the invariant culture so the page list stays in
                ' plain digits joined by a hyphen.
                report.PrintSettings.PageNumbers = String.Format(CultureInfo.InvariantCulture, "{0}-{1}", currentPage, batchEnd)
                report.PrintSettings.PrintPages = FastReport.PrintPages.All

                progress?.Invoke(currentPage, batchEnd, totalPages)
                report.PrintPrepared()
                currentPage = batchEnd + 1
            End While
        Finally
            report.PrintSettings.PageRange = FastReport.PageRange.All
            report.PrintSettings.PageNumbers = String.Empty
            report.PrintSettings.PrintPages = FastReport.PrintPages.All
            report.PrintSettings.ShowDialog = False
            FastReport.Utils.Config.ReportSettings.ShowProgress = originalShowProgress
        End Try
    End Sub

    Public Sub PrintPreparedReportRespectingTemplateDialog(ByVal report As FastReport.Report,
                                                           ByVal printerName As String,
                                                           Optional ByVal forceShowDialog As Boolean = False)
        If report Is Nothing Then
            Throw New ArgumentNullException(NameOf(report))
        End If

        If String.IsNullOrWhiteSpace(printerName) Then
            Throw New InvalidOperationException("Printer secimi edin")
        End If

        If report.IsPrepared = False Then
            Throw New InvalidOperationException("Cap ucun hazirlanmis hesabat yoxdur")
        End If

        ' Same mapping as PrintDirectRespectingTemplateDialog: only True overrides the template,
        ' and False keeps the template's value.
        Dim showDialog As Boolean? = If(forceShowDialog, True, CType(Nothing, Boolean?))
        ApplyPrintSettings(report, printerName, showDialog)
        report.PrintPrepared()
    End Sub

    ''' <summary>
    ''' Shared printer setup. The printer name is trimmed, and the dialog flag is changed only when
    ''' one is given. Print mode, page range and page selection are always reset to print
    ''' everything.
    ''' </summary>
    Private Sub ApplyPrintSettings(ByVal report As FastReport.Report,
                                   ByVal printerName As String,
                                   ByVal showDialog As Boolean?)
        report.PrintSettings.Printer = printerName.Trim()
        If showDialog.HasValue Then
            report.PrintSettings.ShowDialog = showDialog.Value
        End If
        report.PrintSettings.PrintMode = FastReport.PrintMode.Default
        report.PrintSettings.PageRange = FastReport.PageRange.All
        report.PrintSettings.PrintPages = FastReport.PrintPages.All
    End Sub

    ''' <summary>
    ''' Loosens the cloned schema so duplicated rows can be added. Constraints are cleared, and each
    ''' column loses read-only, unique and auto-increment.
    ''' </summary>
    Private Sub RelaxSchemaForReportCopy(ByVal table As DataTable)
        table.Constraints.Clear()

        For Each column As DataColumn In table.Columns
            If String.IsNullOrEmpty(column.Expression) Then
                column.ReadOnly = False
            End If
            column.Unique = False
            If column.AutoIncrement Then
                column.AutoIncrement = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a repeat value into a count of at least 1. Null, DBNull, zero, negative or unparsable
    ''' values give 1, and fractions are cut off, so 2.7 becomes 2.
    ''' </summary>
    Private Function GetPositiveWholeNumber(ByVal value As Object) As Integer
        If value Is Nothing OrElse Convert.IsDBNull(value) Then
            Return 1
        End If

        ' The direct conversion comes first for non-text values; text goes straight to the parsing
        ' below. Failures are swallowed here so the string-parsing fallbacks below still get a
        ' chance, and values below 1 also fall through.
        Try
            Dim numericValue = If(TypeOf value Is String, 0D, Convert.ToDecimal(value, CultureInfo.CurrentCulture))
            If numericValue >= 1D Then
                Return Convert.ToInt32(Decimal.Truncate(numericValue))
            End If
        Catch
        End Try

        Dim rawValue = Convert.ToString(value, CultureInfo.CurrentCulture)
        Dim parsedValue As Decimal

        ' Parsing with the current culture first, then the invariant culture, accepts text like
        ' "2,5" under a comma-decimal culture and "2.5" in the invariant form. Both give 2.
        If Decimal.TryParse(rawValue, NumberStyles.Float, CultureInfo.CurrentCulture, parsedValue) _
           AndAlso parsedValue >= 1D Then
            Return Convert.ToInt32(Decimal.Truncate(parsedValue))
        End If

        If Decimal.TryParse(rawValue, NumberStyles.Float, CultureInfo.InvariantCulture, parsedValue) _
           AndAlso parsedValue >= 1D Then
            Return Convert.ToInt32(Decimal.Truncate(parsedValue))
        End If

        Return 1
    End Function

End Module
