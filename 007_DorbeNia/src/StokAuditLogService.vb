Imports System.Data.SqlClient

''' <summary>
''' Static-only helper; the private constructor stops instances from being created.
''' </summary>
Public NotInheritable Class StokAuditLogService
    Private Const ProcedureName As String = "dbo.p_MehsulAuditLog"

    Private Sub New()
    End Sub

    Public Shared Function LoadProductLog(productId As Integer) As DataTable
        ' Only the product filter is sent; both date bounds go to the procedure as NULL.
        Return LoadLog(productId, Nothing, Nothing)
    End Function

    Public Shared Function LoadLog(
            Optional productId As System.Nullable(Of Integer) = Nothing,
            Optional startDate As System.Nullable(Of Date) = Nothing,
            Optional endDate As System.Nullable(Of Date) = Nothing) As DataTable
        Dim table As New DataTable("MehsulAuditLog")

        ' The adapter opens and closes the connection itself during Fill; the Using blocks
        ' dispose the connection, command and adapter even if Fill throws.
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(ProcedureName, connection)
                command.CommandType = CommandType.StoredProcedure
                command.CommandTimeout = 120
                ' A missing value is sent as DBNull, so the procedure receives SQL NULL
                ' instead of a default number.
                command.Parameters.Add("@IdMehsul", SqlDbType.Int).Value = If(productId.HasValue, CType(productId.Value, Object), DBNull.Value)
                ' .Date drops the time of day, so both bounds reach the procedure at midnight.
                command.Parameters.Add("@BasTarix", SqlDbType.DateTime).Value = If(startDate.HasValue, CType(startDate.Value.Date, Object), DBNull.Value)
                command.Parameters.Add("@SonTarix", SqlDbType.DateTime).Value = If(endDate.HasValue, CType(endDate.Value.Date, Object), DBNull.Value)

                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        ' Runs after the connection is closed, rewriting the database's raw codes in memory;
        ' the changed rows are never written back.
        NormalizeForDisplay(table)
        Return table
    End Function

    Private Shared Sub NormalizeForDisplay(table As DataTable)
        If table Is Nothing Then Return

        For Each row As DataRow In table.Rows
            If table.Columns.Contains("Emeliyyat") Then
                row("Emeliyyat") = TranslateOperation(Convert.ToString(row("Emeliyyat")))
            End If
            ' The label comes from the raw Sahe key, and the database's own SaheAdi is kept as
            ' the fallback when the key is unknown.
            If table.Columns.Contains("SaheAdi") AndAlso table.Columns.Contains("Sahe") Then
                row("SaheAdi") = TranslateFieldName(Convert.ToString(row("Sahe")), Convert.ToString(row("SaheAdi")))
            End If
        Next
    End Sub

    Private Shared Function TranslateOperation(value As String) As String
        ' Matching ignores case and surrounding spaces, so " update " gives "Dəyişiklik
        ' edildi"; any other value is returned unchanged, and a DBNull cell arrives here as an
        ' empty string.
        Select Case (If(value, "")).Trim().ToUpperInvariant()
            Case "INSERT"
                Return "Yeni stok yaradıldı"
            Case "UPDATE"
                Return "Dəyişiklik edildi"
            Case "DELETE"
                Return "Stok silindi"
            Case Else
                Return value
        End Select
    End Function

    Private Shared Function TranslateFieldName(fieldName As String, fallback As String) As String
        Select Case (If(fieldName, "")).Trim().ToLowerInvariant()
            ' Creation and deletion rows name the whole card instead of a single field.
            Case "__created", "__deleted"
                Return "Stok kartı"
            Case "mehsul"
                Return "Məhsul adı"
            Case "kod"
                Return "Kod"
            Case "barkod"
                Return "Barkod"
            Case "ref"
                Return "Ref"
            Case "aqiymet"
                Return "Alış qiyməti"
            Case "sqiymet"
                Return "Satış qiyməti"
            Case "sqiymet2"
                Return "Satış qiyməti 2"
            Case "perakendeqiymet"
                Return "Pərakəndə qiymət"
            Case "faiz"
                Return "Faiz"
            Case "edv"
                Return "ƏDV"
            Case "edvderece"
                Return "ƏDV dərəcəsi"
            Case "idqrub"
                Return "Qrup"
            Case "idkateqoriya"
                Return "Kateqoriya"
            Case "idolcu"
                Return "Ölçü"
            Case "idtedaukcu"
                Return "Tədarükçü"
            Case "marka"
                Return "Marka"
            Case "model"
                Return "Model"
            Case "plu"
                Return "PLU"
            Case "icsay"
                Return "İç say"
            Case "aktiv"
                Return "Aktiv"
            Case "qeyd"
                Return "Qeyd"
            Case "qeydtarix"
                Return "Qeyd tarixi"
            Case Else
                ' An unknown key keeps the SaheAdi text that came from the database.
                Return fallback
        End Select
    End Function
End Class
