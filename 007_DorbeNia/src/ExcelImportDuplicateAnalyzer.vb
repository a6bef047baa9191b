Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Linq
Imports System.Threading

Public NotInheritable Class ExcelImportDuplicateAnalyzer
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Sorts every row of data into one of five groups: empty, invalid, already in the database,
    ''' repeated in the file, or to import. Only rows in the last group go into RowsToImport, as
    ''' zero-based indexes. A negative column index means that column is absent. With no name
    ''' column, every non-empty row is therefore invalid.
    ''' </summary>
    Public Shared Function Analyze(connectionString As String,
                                   tableName As String,
                                   data As DataTable,
                                   barcodeColumnIndex As Integer,
                                   nameColumnIndex As Integer,
                                   cancellationToken As CancellationToken,
                                   progress As IProgress(Of ExcelImportProgressInfo)) As ExcelImportDuplicatePlan
        Dim plan As New ExcelImportDuplicatePlan()
        ' Barcode checks apply only when tableName is "mehsul". Other tables are checked just for
        ' blank rows and names.
        Dim isProduct As Boolean = tableName.Equals("mehsul", StringComparison.OrdinalIgnoreCase)
        Dim existing As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        If isProduct Then LoadExistingBarcodes(connectionString, existing)
        ' Holds the barcodes accepted so far in this file. The first row carrying a barcode is
        ' kept and later rows with it are skipped.
        Dim effective As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        For i As Integer = 0 To data.Rows.Count - 1
            cancellationToken.ThrowIfCancellationRequested()
            Dim row = data.Rows(i)

            If IsEmptyRow(row) Then
                plan.EmptyRowCount += 1
                Continue For
            End If

            ' Convert.ToString turns DBNull into an empty string, so null cells fall into the
            ' blank-name case.
            Dim name As String = If(nameColumnIndex >= 0, Convert.ToString(row(nameColumnIndex)).Trim(), "")
            If String.IsNullOrWhiteSpace(name) Then
                plan.InvalidCount += 1
                ' Notes number rows from 1, while RowsToImport keeps the zero-based index.
                AddNote(plan, $"Sətir {i + 1}: məcburi ad sahəsi boşdur.")
                Continue For
            End If

            If isProduct Then
                Dim barcode As String = If(barcodeColumnIndex >= 0, NormalizeBarcode(row(barcodeColumnIndex)), "")
                If barcode = "" Then
                    plan.InvalidCount += 1
                    AddNote(plan, $"Sətir {i + 1}: barkod boşdur.")
                    Continue For
                End If

                ' The database check comes before the file check. A barcode that is both in the
                ' database and repeated in the sheet is counted as an existing duplicate on every
                ' row and never enters effective.
                If existing.Contains(barcode) Then
                    plan.ExistingDuplicateCount += 1
                    AddNote(plan, $"Sətir {i + 1}: '{barcode}' barkodu bazada mövcuddur — əvvəlcədən ötürüldü.")
                    Continue For
                End If

                If Not effective.Add(barcode) Then
                    plan.FileDuplicateCount += 1
                    AddNote(plan, $"Sətir {i + 1}: '{barcode}' barkodu Excel daxilində təkrarlanır — əvvəlcədən ötürüldü.")
                    Continue For
                End If
            End If

            plan.RowsToImport.Add(i)
            ' Progress is reported only from rows that pass every check, at each index divisible
            ' by 250 and at the last index.
            If progress IsNot Nothing AndAlso (i Mod 250 = 0 OrElse i = data.Rows.Count - 1) Then
                progress.Report(New ExcelImportProgressInfo() With {
                    .Phase = "Ön yoxlama",
                    .Completed = i + 1,
                    .Total = data.Rows.Count,
                    .Message = $"Sətirlər yoxlanır: {i + 1}/{data.Rows.Count}"
                })
            End If
        Next

        Return plan
    End Function

    ''' <summary>
    ''' Reduces a cell or database value to a comparable barcode text. It trims the value and
    ''' removes non-breaking and normal spaces plus a leading apostrophe. It then undoes spreadsheet
    ''' number formatting. For example, "5.90123412345E+12" becomes "5901234123450" and "4006381.0"
    ''' becomes "4006381". A value that is not a whole number, or that is too large for Decimal, is
    ''' returned as cleaned text. So are plain digit strings, which keep any leading zeros.
    ''' </summary>
    Public Shared Function NormalizeBarcode(value As Object) As String
        Dim result As String = If(value Is Nothing OrElse value Is DBNull.Value, "", Convert.ToString(value, CultureInfo.InvariantCulture)).Trim()
        If result = "" Then Return ""
        result = result.Replace(ChrW(160).ToString(), " ").Replace(" ", "").TrimStart("'"c)
        Dim numeric As Decimal
        If (result.IndexOf("E"c) >= 0 OrElse result.IndexOf("e"c) >= 0 OrElse result.EndsWith(".0", StringComparison.Ordinal)) AndAlso
           Decimal.TryParse(result, NumberStyles.Float, CultureInfo.InvariantCulture, numeric) AndAlso
           numeric = Decimal.Truncate(numeric) Then
            Return numeric.ToString("0", CultureInfo.InvariantCulture)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Database barcodes pass through NormalizeBarcode too, so the file values and the stored
    ''' values match on the same form.
    ''' </summary>
    Private Shared Sub LoadExistingBarcodes(connectionString As String, target As HashSet(Of String))
        Using con As New SqlConnection(connectionString)
            con.Open()
            Using command As New SqlCommand("SELECT [barkod] FROM [dbo].[mehsul] WITH (NOLOCK) WHERE [barkod] IS NOT NULL AND LTRIM(RTRIM([barkod])) <> ''", con)
                command.CommandTimeout = 120
                Using reader = command.ExecuteReader(CommandBehavior.SequentialAccess)
                    While reader.Read()
                        Dim value = NormalizeBarcode(reader.GetValue(0))
                        If value <> "" Then target.Add(value)
                    End While
                End Using
            End Using
        End Using
    End Sub

    Private Shared Function IsEmptyRow(row As DataRow) As Boolean
        ' A row counts as empty only when every cell is null, DBNull or whitespace.
        Return row.ItemArray.All(Function(value) String.IsNullOrWhiteSpace(Convert.ToString(value)))
    End Function

    Private Shared Sub AddNote(plan As ExcelImportDuplicatePlan, message As String)
        ' Notes stop at 100 entries, while the counters keep counting every row.
        If plan.Notes.Count < 100 Then plan.Notes.Add(message)
    End Sub
End Class
