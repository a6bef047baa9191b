Imports System.Data
Imports DevExpress.XtraEditors

Public NotInheritable Class StockMovementSummaryCalculator
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Walks the rows once, reading "giren" and "cixan" per row and adding one of them to the total
    ''' chosen by "idqaimetipi". For example, a type 15 row with giren 3 and cixan 5 lowers
    ''' CountAdjustment by 2.
    ''' </summary>
    Public Shared Function Calculate(rows As DataRowCollection, fallbackBalance As Decimal) As StockMovementSummary
        Dim summary As New StockMovementSummary With {
            .FinalBalance = fallbackBalance
        }

        ' With no rows the result is all zeros except FinalBalance, which keeps the fallback.
        If rows Is Nothing Then Return summary

        For Each row As DataRow In rows
            Dim incoming As Decimal = ReadDecimal(row, "giren")
            Dim outgoing As Decimal = ReadDecimal(row, "cixan")

            Select Case ReadInteger(row, "idqaimetipi")
                Case 1
                    summary.Purchased += incoming
                Case 2
                    summary.PurchaseReturned += outgoing
                Case 5
                    summary.Sold += outgoing
                Case 6
                    summary.SalesReturned += incoming
                Case 13
                    summary.AdjustmentIn += incoming
                Case 14
                    summary.AdjustmentOut += outgoing
                Case 15
                    summary.CountAdjustment += incoming - outgoing
                ' Types 3 and 4, like any unlisted type, add to no total, but the row still
                ' updates FinalBalance below.
                Case 3
                Case 4
            End Select

            ' The last row's "bakiye" wins, so the result depends on row order, and a last row
            ' lacking that value sets FinalBalance to 0 rather than to the fallback.
            summary.FinalBalance = ReadDecimal(row, "bakiye")
        Next

        Return summary
    End Function

    ''' <summary>
    ''' Groups thousands and keeps at most two decimals, with culture-dependent separators: 1234.567
    ''' gives "1,234.57" and 0 gives "0".
    ''' </summary>
    Public Shared Function FormatQuantity(value As Decimal) As String
        Return value.ToString("#,##0.##")
    End Function

    Public Shared Function ReadDecimal(value As Object) As Decimal
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return 0D
        Dim parsed As Decimal
        If Decimal.TryParse(Convert.ToString(value), parsed) Then Return parsed
        Return 0D
    End Function

    ''' <summary>
    ''' Missing columns, nulls and text that is not a whole number all read as 0, so such a row
    ''' matches no case and adds to no total.
    ''' </summary>
    Private Shared Function ReadInteger(row As DataRow, columnName As String) As Integer
        If Not HasValue(row, columnName) Then Return 0
        Dim parsed As Integer
        If Integer.TryParse(Convert.ToString(row(columnName)), parsed) Then Return parsed
        Return 0
    End Function

    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If Not HasValue(row, columnName) Then Return 0D
        Return ReadDecimal(row(columnName))
    End Function

    Private Shared Function HasValue(row As DataRow, columnName As String) As Boolean
        Return row IsNot Nothing AndAlso row.Table IsNot Nothing AndAlso row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName)
    End Function
End Class
