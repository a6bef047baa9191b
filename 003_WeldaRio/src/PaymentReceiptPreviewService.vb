Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO

''' <summary>
''' Builds a one-row receipt data set from the payment row in a bound list plus caller-supplied
''' texts, then shows it in the qebzreport form. Every member is shared; amounts and dates are
''' turned into display strings here, so the receipt table holds only text.
''' </summary>
Public NotInheritable Class PaymentReceiptPreviewService
    ''' <summary>
    ''' The data set, its single table and the form settings all use these two names, so renaming
    ''' one without the other breaks the link between the data and the form.
    ''' </summary>
    Private Const ReceiptDataSetName As String = "OdemeQebz"
    Private Const ReceiptTableName As String = "Basliq"
    Private Const ReceiptFolderName As String = "Qebzler"

    ''' <summary>
    ''' Every column is a String, and Rows.Add in BuildDataSet fills them by position, so this order
    ''' must match that argument list exactly.
    ''' </summary>
    Private Shared ReadOnly ReceiptColumns As String() = {
        "Emeliyyat", "Nomre", "QebzNo", "TarixText", "SaatText", "CariHesab", "Kassa", "OdemeTipi",
        "MeblegText", "EvvelkiBorcText", "QebzUzreOdemeText", "YekunBorcText", "Qeydler", "Istifadeci"
    }

    ''' <summary>
    ''' The private constructor blocks instances; callers use the shared methods only.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' `current` must be a DataRowView, normally the current item of a binding source, or an
    ''' InvalidOperationException is thrown. A missing template file raises FileNotFoundException
    ''' before any database work is done.
    ''' </summary>
    Public Shared Sub ShowFromCurrentRow(current As Object, templateFileName As String, emeliyyat As String, cariHesab As String, kassa As String, odemeTipi As String, mebleg As Object, balanceMode As PaymentReceiptBalanceMode, qeydler As String, istifadeci As String)
        Dim rowView = TryCast(current, DataRowView)
        Dim templatePath As String
        If rowView Is Nothing Then
            Throw New InvalidOperationException("Qəbz üçün ödəniş sətri tapılmadı.")
        End If

        ' The template is looked up in the receipt folder under the application start-up
        ' directory.
        templatePath = Path.Combine(Application.StartupPath, ReceiptFolderName, templateFileName)
        If Not File.Exists(templatePath) Then
            Throw New FileNotFoundException("Ödəniş qəbz şablonu tapılmadı.", templatePath)
        End If

        ' The form is shown modally, and the Using block disposes it once the dialog closes.
        Using frm As New qebzreport()
            frm.CustomReportPath = templatePath
            frm.CustomReportData = BuildDataSet(rowView.Row, emeliyyat, cariHesab, kassa, odemeTipi, mebleg, balanceMode, qeydler, istifadeci)
            frm.CustomReportDataSetName = ReceiptDataSetName
            frm.CustomReportDataSourceName = ReceiptTableName
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Values that come from the row are read through FieldValue, so a missing column gives an
    ''' empty text instead of an exception.
    ''' </summary>
    Private Shared Function BuildDataSet(row As DataRow, emeliyyat As String, cariHesab As String, kassa As String, odemeTipi As String, mebleg As Object, balanceMode As PaymentReceiptBalanceMode, qeydler As String, istifadeci As String) As DataSet
        Dim set1 As New DataSet(ReceiptDataSetName)
        Dim table As New DataTable(ReceiptTableName)

        For Each columnName In ReceiptColumns
            table.Columns.Add(columnName, GetType(String))
        Next

        Dim nomre = TextValue(FieldValue(row, "nomre"))
        Dim qaimeno = TextValue(FieldValue(row, "qaimeno"))
        ' If the row has no qaimeno, the receipt number falls back to nomre.
        If String.IsNullOrWhiteSpace(qaimeno) Then qaimeno = nomre
        Dim istifadeci1 = TextValue(istifadeci)
        ' An explicit user name wins; otherwise the row's idistifadeci value is printed.
        If String.IsNullOrWhiteSpace(istifadeci1) Then istifadeci1 = TextValue(FieldValue(row, "idistifadeci"))
        Dim paymentAmount = DecimalValue(mebleg)
        Dim balanceInfo = GetBalanceInfo(row, paymentAmount, balanceMode)

        table.Rows.Add(
            TextValue(emeliyyat),
            nomre,
            qaimeno,
            DateText(FieldValue(row, "tarix1")),
            TimeText(FieldValue(row, "saat")),
            TextValue(cariHesab),
            TextValue(kassa),
            TextValue(odemeTipi),
            MoneyText(mebleg),
            MoneyText(balanceInfo.PreviousBalance),
            MoneyText(paymentAmount),
            MoneyText(balanceInfo.FinalBalance),
            TextValue(qeydler),
            istifadeci1
        )

        set1.Tables.Add(table)
        Return set1
    End Function

    Private Shared Function FieldValue(row As DataRow, columnName As String) As Object
        If row Is Nothing OrElse row.Table Is Nothing OrElse Not row.Table.Columns.Contains(columnName) Then
            Return Nothing
        End If

        Return row(columnName)
    End Function

    ''' <summary>
    ''' Works out the debt before and after this payment from the customer's movement totals.
    ''' </summary>
    Private Shared Function GetBalanceInfo(row As DataRow, paymentAmount As Decimal, balanceMode As PaymentReceiptBalanceMode) As PaymentReceiptBalanceInfo
        Dim customerId = IntegerValue(FieldValue(row, "idcari"))
        Dim movementId = IntegerValue(FieldValue(row, "id"))

        ' When idcari is 1 or less, or cannot be read, both balances are zero and no query runs.
        If customerId <= 1 Then
            Return New PaymentReceiptBalanceInfo() With {.PreviousBalance = 0D, .FinalBalance = 0D}
        End If

        ' A row whose id is 0 or less is treated as already counted in the stored total, so the
        ' previous debt is rebuilt from it. Example: total 100, payment 30 with OdemeAlindi gives
        ' previous 130 and final 100.
        If movementId <= 0 Then
            Dim currentBalance = GetCariBalance(customerId, 0)
            Dim previousForNewPayment = currentBalance
            If balanceMode = PaymentReceiptBalanceMode.OdemeAlindi Then
                previousForNewPayment += paymentAmount
            Else
                previousForNewPayment -= paymentAmount
            End If
            Return New PaymentReceiptBalanceInfo() With {.PreviousBalance = previousForNewPayment, .FinalBalance = currentBalance}
        End If

        ' A saved movement is left out of the total, which gives the previous debt, and the
        ' payment is then applied to it. Example: 130 without it, OdemeAlindi 30, final 100.
        Dim previousBalance = GetCariBalance(customerId, movementId)
        Dim finalBalance = previousBalance
        If balanceMode = PaymentReceiptBalanceMode.OdemeAlindi Then
            finalBalance -= paymentAmount
        Else
            finalBalance += paymentAmount
        End If

        Return New PaymentReceiptBalanceInfo() With {.PreviousBalance = previousBalance, .FinalBalance = finalBalance}
    End Function

    Private Class PaymentReceiptBalanceInfo
        Public Property PreviousBalance As Decimal
        Public Property FinalBalance As Decimal
    End Class

    ''' <summary>
    ''' Returns the sum of mexaric minus the sum of medaxil for the customer. A non-positive
    ''' excludedMovementId makes the id filter a no-op, so every movement is counted.
    ''' </summary>
    Private Shared Function GetCariBalance(idcari As Integer, excludedMovementId As Integer) As Decimal
        Using cn As New SqlConnection(My.Settings.datamagazaConnectionString)
            Using cm As New SqlCommand("SELECT COALESCE(SUM(mexaric), 0) - COALESCE(SUM(medaxil), 0) FROM hereketler WHERE idcari = @idcari AND (@excludedId <= 0 OR id <> @excludedId)", cn)
                cm.Parameters.Add("@idcari", SqlDbType.Int).Value = idcari
                cm.Parameters.Add("@excludedId", SqlDbType.Int).Value = excludedMovementId
                cn.Open()
                Return DecimalValue(cm.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Shared Function IntegerValue(value As Object) As Integer
        Dim result As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0
        ' Text that does not parse as an integer, such as "12.5", yields 0.
        If Integer.TryParse(TextValue(value), result) Then Return result
        Return 0
    End Function

    Private Shared Function DecimalValue(value As Object) As Decimal
        Dim invariantValue As Decimal

        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D

        ' Conversion uses the current culture first; invariant parsing is tried only when that
        ' throws, and 0 is returned if both fail.
        Try
            Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
        Catch ex As Exception
            If Decimal.TryParse(TextValue(value), NumberStyles.Any, CultureInfo.InvariantCulture, invariantValue) Then
                Return invariantValue
            End If

            Return 0D
        End Try
    End Function

    Private Shared Function TextValue(value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then Return String.Empty
        Return Convert.ToString(value, CultureInfo.CurrentCulture)
    End Function

    Private Shared Function DateText(value As Object) As String
        Dim parsedDate As Date
        If value Is Nothing OrElse value Is DBNull.Value Then Return String.Empty
        ' Parsing uses the current culture; text that does not parse is printed unchanged rather
        ' than blanked.
        If Date.TryParse(TextValue(value), parsedDate) Then Return parsedDate.ToString("dd.MM.yyyy", CultureInfo.CurrentCulture)
        Return TextValue(value)
    End Function

    Private Shared Function TimeText(value As Object) As String
        Dim parsedDate As Date
        If value Is Nothing OrElse value Is DBNull.Value Then Return String.Empty
        If Date.TryParse(TextValue(value), parsedDate) Then Return parsedDate.ToString("HH:mm:ss", CultureInfo.CurrentCulture)
        Return TextValue(value)
    End Function

    Private Shared Function MoneyText(value As Object) As String
        ' A missing amount prints as the literal "0.00" instead of the culture's N2 format.
        If value Is Nothing OrElse value Is DBNull.Value Then Return "0.00"
        Return DecimalValue(value).ToString("N2", CultureInfo.CurrentCulture)
    End Function
End Class
