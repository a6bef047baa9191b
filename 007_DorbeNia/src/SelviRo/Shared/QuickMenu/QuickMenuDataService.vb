Imports DorbeNia
Imports System.Data
Imports System.Data.SqlClient

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Each method opens and closes its own connection; the connection string is the only state the
''' methods share.
''' </summary>
Public NotInheritable Class QuickMenuDataService
    Private ReadOnly _connectionString As String

    Public Sub New(connectionString As String)
        ' A blank connection string is rejected here, so the other methods never check it.
        If String.IsNullOrWhiteSpace(connectionString) Then Throw New ArgumentException("Verilənlər bazası bağlantısı boşdur.", NameOf(connectionString))
        _connectionString = connectionString
    End Sub

    ''' <summary>
    ''' One query checks that both tables and all ten settings columns exist, and the method returns
    ''' True only if every check passes. Any exception, connection failure included, is caught and
    ''' turned into False with the message placed in reason; on success reason is empty.
    ''' </summary>
    Public Function IsSchemaReady(ByRef reason As String) As Boolean
        Try
            Using connection = New SqlConnection(_connectionString)
                connection.Open()
                Using command = New SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL AND OBJECT_ID(N'dbo.celdmenu', N'U') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenupanelaktiv') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenumovqe') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenuqiymetgoster') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenusetir') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenusutun') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonhundurluk') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenupanelen') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenumovzu') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonreng') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenufontreng') IS NOT NULL THEN 1 ELSE 0 END;", connection)
                    Dim ready As Boolean = Convert.ToInt32(command.ExecuteScalar()) = 1
                    reason = If(ready, String.Empty, "Sürətli menyu üçün DB migration 192 tətbiq edilməyib.")
                    Return ready
                End Using
            End Using
        Catch ex As Exception
            reason = "Sürətli menyu ayarları yoxlanmadı: " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts from LegacyCompatibleDefaults. If the schema check fails, those defaults are returned
    ''' as they are and Normalize is never called. Otherwise the row with the lowest id is read and
    ''' each NULL column falls back to the value given here; if there is no row at all, the defaults
    ''' stay. Errors after the schema check are not caught.
    ''' </summary>
    Public Function LoadSettings() As QuickMenuSettings
        Dim settings As QuickMenuSettings = QuickMenuSettings.LegacyCompatibleDefaults()
        Dim reason As String = Nothing
        If Not IsSchemaReady(reason) Then Return settings
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            Using command = New SqlCommand("SELECT TOP (1) celdmenupanelaktiv, celdmenumovqe, celdmenuqiymetgoster, celdmenusetir, celdmenusutun, celdmenubuttonhundurluk, celdmenupanelen, celdmenumovzu, celdmenubuttonreng, celdmenufontreng FROM dbo.Ayar ORDER BY id;", connection)
                Using reader = command.ExecuteReader()
                    If reader.Read() Then
                        ' The ordinals 0–9 follow the column order of the SELECT above, so the two
                        ' must be changed together.
                        settings.Enabled = ReadBoolean(reader, 0, False)
                        settings.Position = ReadString(reader, 1, "Sag")
                        settings.ShowPrice = ReadBoolean(reader, 2, True)
                        settings.RowCount = ReadInteger(reader, 3, 6)
                        settings.ColumnCount = ReadInteger(reader, 4, 4)
                        settings.ButtonHeight = ReadInteger(reader, 5, 72)
                        settings.PanelWidth = ReadInteger(reader, 6, 360)
                        settings.ThemeKey = ReadString(reader, 7, "Mavi")
                        settings.ButtonColorHex = ReadString(reader, 8, String.Empty)
                        settings.FontColorHex = ReadString(reader, 9, String.Empty)
                    End If
                End Using
            End Using
        End Using
        ' Everything read from the database goes through Normalize before it reaches the caller.
        settings.Normalize()
        Return settings
    End Function

    Public Sub SaveSettings(settings As QuickMenuSettings)
        If settings Is Nothing Then Throw New ArgumentNullException(NameOf(settings))
        ' Normalize runs on the result of Clone rather than on the settings argument, and the
        ' values written below come only from that normalized object.
        Dim safeSettings = settings.Clone()
        safeSettings.Normalize()
        Dim reason As String = Nothing
        If Not IsSchemaReady(reason) Then Throw New InvalidOperationException(reason)
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try
                    ' Updates only the row with the lowest id, the same row LoadSettings reads. If
                    ' no row is affected, the exception below triggers a rollback.
                    Using command = New SqlCommand("UPDATE dbo.Ayar SET celdmenupanelaktiv=@enabled, celdmenumovqe=@position, celdmenuqiymetgoster=@showPrice, celdmenusetir=@rows, celdmenusutun=@columns, celdmenubuttonhundurluk=@buttonHeight, celdmenupanelen=@panelWidth, celdmenumovzu=@theme, celdmenubuttonreng=@buttonColor, celdmenufontreng=@fontColor WHERE id=(SELECT MIN(id) FROM dbo.Ayar);", connection, transaction)
                        command.Parameters.Add("@enabled", SqlDbType.Bit).Value = safeSettings.Enabled
                        command.Parameters.Add("@position", SqlDbType.NVarChar, 10).Value = safeSettings.Position
                        command.Parameters.Add("@showPrice", SqlDbType.Bit).Value = safeSettings.ShowPrice
                        command.Parameters.Add("@rows", SqlDbType.Int).Value = safeSettings.RowCount
                        command.Parameters.Add("@columns", SqlDbType.Int).Value = safeSettings.ColumnCount
                        command.Parameters.Add("@buttonHeight", SqlDbType.Int).Value = safeSettings.ButtonHeight
                        command.Parameters.Add("@panelWidth", SqlDbType.Int).Value = safeSettings.PanelWidth
                        command.Parameters.Add("@theme", SqlDbType.NVarChar, 20).Value = safeSettings.ThemeKey
                        command.Parameters.Add("@buttonColor", SqlDbType.NVarChar, 7).Value = safeSettings.ButtonColorHex
                        command.Parameters.Add("@fontColor", SqlDbType.NVarChar, 7).Value = safeSettings.FontColorHex
                        If command.ExecuteNonQuery() <> 1 Then Throw New InvalidOperationException("Ayar cədvəlində əsas parametr sətri tapılmadı.")
                    End Using
                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Always returns exactly 80 items, ordered by slot 1..80; a slot without a row becomes an item
    ''' with only SlotId set. When idmehsul matches a Mehsul id as text, the name, barcode and price
    ''' come from Mehsul, and the price falls back to the stored qiymet and then 0; otherwise the
    ''' values stored in the slot row are used.
    ''' </summary>
    Public Function LoadSlots() As List(Of QuickMenuItem)
        Dim itemsBySlot As New Dictionary(Of Integer, QuickMenuItem)()
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            Using command = New SqlCommand("SELECT c.id, LTRIM(RTRIM(ISNULL(c.idmehsul, N''))) AS idmehsul, CASE WHEN m.id IS NULL THEN LTRIM(RTRIM(ISNULL(c.mehsul, N''))) ELSE m.mehsul END AS mehsul, CASE WHEN m.id IS NULL THEN LTRIM(RTRIM(ISNULL(c.barkod, N''))) ELSE LTRIM(RTRIM(ISNULL(m.barkod, N''))) END AS barkod, CASE WHEN m.id IS NULL THEN ISNULL(c.qiymet, 0) ELSE ISNULL(m.sqiymet, ISNULL(c.qiymet, 0)) END AS qiymet FROM dbo.celdmenu c LEFT JOIN dbo.Mehsul m ON CONVERT(nvarchar(50), m.id)=LTRIM(RTRIM(c.idmehsul)) WHERE c.id BETWEEN 1 AND @maximumSlot ORDER BY c.id;", connection)
                ' 80 is the same upper limit used by the fill loop below and by ValidateSlot.
                command.Parameters.Add("@maximumSlot", SqlDbType.Int).Value = 80
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        Dim item As New QuickMenuItem() With {
                            .SlotId = Convert.ToInt32(reader("id")),
                            .ProductId = Convert.ToString(reader("idmehsul")).Trim(),
                            .ProductName = Convert.ToString(reader("mehsul")).Trim(),
                            .Barcode = Convert.ToString(reader("barkod")).Trim(),
                            .Price = If(Convert.IsDBNull(reader("qiymet")), 0D, Convert.ToDecimal(reader("qiymet")))
                        }
                        ' If a slot id appeared twice, the later row would replace the earlier
                        ' one.
                        itemsBySlot(item.SlotId) = item
                    End While
                End Using
            End Using
        End Using

        Dim result As New List(Of QuickMenuItem)()
        For slotId As Integer = 1 To 80
            If itemsBySlot.ContainsKey(slotId) Then
                result.Add(itemsBySlot(slotId))
            Else
                result.Add(New QuickMenuItem() With {.SlotId = slotId})
            End If
        Next
        Return result
    End Function

    Public Function LoadProducts() As List(Of QuickMenuProduct)
        ' A limit of 0 means no cap, so every product is returned.
        Return QueryProducts(String.Empty, 0)
    End Function

    Public Function SearchProducts(searchText As String, Optional maximumResults As Integer = 500) As List(Of QuickMenuProduct)
        Return QueryProducts(searchText, maximumResults)
    End Function

    Private Function QueryProducts(searchText As String, maximumResults As Integer) As List(Of QuickMenuProduct)
        Dim products As New List(Of QuickMenuProduct)()
        ' A limit of zero or below means unlimited (Integer.MaxValue); any other value is clamped
        ' to 1..500, so 1000 becomes 500 and 20 stays 20.
        Dim resultLimit As Integer = If(maximumResults <= 0, Integer.MaxValue, Math.Max(1, Math.Min(500, maximumResults)))
        Dim normalizedSearch As String = If(searchText, String.Empty).Trim()
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            ' An empty search matches every row through @search=N''. Otherwise the text is matched
            ' as a substring of the name, barcode, code or id; it goes into the LIKE pattern as it
            ' is, so %, _ and [ in it act as pattern characters.
            Using command = New SqlCommand("SELECT TOP (@maximumResults) CONVERT(nvarchar(50), id) AS id, LTRIM(RTRIM(ISNULL(kod, N''))) AS kod, LTRIM(RTRIM(ISNULL(mehsul, N''))) AS mehsul, LTRIM(RTRIM(ISNULL(barkod, N''))) AS barkod, ISNULL(sqiymet, 0) AS sqiymet FROM dbo.Mehsul WHERE @search=N'' OR mehsul LIKE N'%' + @search + N'%' OR barkod LIKE N'%' + @search + N'%' OR kod LIKE N'%' + @search + N'%' OR CONVERT(nvarchar(50), id) LIKE N'%' + @search + N'%' ORDER BY mehsul, id;", connection)
                command.Parameters.Add("@maximumResults", SqlDbType.Int).Value = resultLimit
                command.Parameters.Add("@search", SqlDbType.NVarChar, 200).Value = normalizedSearch
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        products.Add(New QuickMenuProduct() With {
                            .ProductId = Convert.ToString(reader("id")).Trim(),
                            .ProductCode = Convert.ToString(reader("kod")).Trim(),
                            .ProductName = Convert.ToString(reader("mehsul")).Trim(),
                            .Barcode = Convert.ToString(reader("barkod")).Trim(),
                            .Price = Convert.ToDecimal(reader("sqiymet"))
                        })
                    End While
                End Using
            End Using
        End Using
        Return products
    End Function

    ''' <summary>
    ''' Needs a slot in 1..80 and a product whose id and barcode are not blank. Inside one
    ''' transaction it updates the slot row, or inserts it with an explicit id equal to the slot
    ''' number through IDENTITY_INSERT. UPDLOCK and HOLDLOCK keep concurrent assignments to the same
    ''' missing slot from both trying to insert.
    ''' </summary>
    Public Sub AssignProduct(slotId As Integer, product As QuickMenuProduct)
        ValidateSlot(slotId)
        If product Is Nothing Then Throw New ArgumentNullException(NameOf(product))
        If String.IsNullOrWhiteSpace(product.ProductId) OrElse String.IsNullOrWhiteSpace(product.Barcode) Then
            Throw New InvalidOperationException("Seçilmiş məhsulun id və ya barkodu boşdur.")
        End If
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Using command = New SqlCommand("IF EXISTS (SELECT 1 FROM dbo.celdmenu WITH (UPDLOCK, HOLDLOCK) WHERE id=@slotId) BEGIN UPDATE dbo.celdmenu SET idmehsul=@productId, mehsul=@name, barkod=@barcode, qiymet=@price WHERE id=@slotId; END ELSE BEGIN SET IDENTITY_INSERT dbo.celdmenu ON; INSERT dbo.celdmenu (id, idmehsul, mehsul, barkod, qiymet) VALUES (@slotId, @productId, @name, @barcode, @price); SET IDENTITY_INSERT dbo.celdmenu OFF; END;", connection, transaction)
                    command.Parameters.Add("@productId", SqlDbType.NVarChar, 50).Value = product.ProductId.Trim()
                    ' The name and barcode are trimmed and cut to 50 and 100 characters before
                    ' they are written.
                    command.Parameters.Add("@name", SqlDbType.NVarChar, 50).Value = Truncate(product.ProductName, 50)
                    command.Parameters.Add("@barcode", SqlDbType.NChar, 100).Value = Truncate(product.Barcode, 100)
                    command.Parameters.Add("@price", SqlDbType.Decimal).Value = product.Price
                    ' Precision 16 and scale 2 match the decimal(16,2) that ClearSlot writes.
                    command.Parameters("@price").Precision = 16
                    command.Parameters("@price").Scale = 2
                    command.Parameters.Add("@slotId", SqlDbType.Int).Value = slotId
                    Try
                        command.ExecuteNonQuery()
                        transaction.Commit()
                    Catch
                        transaction.Rollback()
                        Throw
                    End Try
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Writes "0" placeholders and a zero price instead of deleting, so the row stays. It runs
    ''' without a transaction, and if the slot has no row it changes nothing and raises no error.
    ''' </summary>
    Public Sub ClearSlot(slotId As Integer)
        ValidateSlot(slotId)
        Using connection = New SqlConnection(_connectionString)
            connection.Open()
            Using command = New SqlCommand("UPDATE dbo.celdmenu SET idmehsul=N'0', mehsul=N'0', barkod=N'0', qiymet=CONVERT(decimal(16,2), 0) WHERE id=@slotId;", connection)
                command.Parameters.Add("@slotId", SqlDbType.Int).Value = slotId
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub ValidateSlot(slotId As Integer)
        If slotId < 1 OrElse slotId > 80 Then Throw New ArgumentOutOfRangeException(NameOf(slotId), "Xana 1-80 aralığında olmalıdır.")
    End Sub

    ''' <summary>
    ''' Null becomes empty and the value is trimmed before it is cut, so 60 characters with a limit
    ''' of 50 keep the first 50.
    ''' </summary>
    Private Shared Function Truncate(value As String, maximumLength As Integer) As String
        Dim safeValue As String = If(value, String.Empty).Trim()
        Return If(safeValue.Length <= maximumLength, safeValue, safeValue.Substring(0, maximumLength))
    End Function

    ''' <summary>
    ''' A DBNull column returns the fallback; otherwise the value goes through Convert.ToBoolean, so
    ''' a bit column reads as True or False.
    ''' </summary>
    Private Shared Function ReadBoolean(reader As SqlDataReader, ordinal As Integer, fallback As Boolean) As Boolean
        Return If(reader.IsDBNull(ordinal), fallback, Convert.ToBoolean(reader.GetValue(ordinal)))
    End Function

    Private Shared Function ReadInteger(reader As SqlDataReader, ordinal As Integer, fallback As Integer) As Integer
        Return If(reader.IsDBNull(ordinal), fallback, Convert.ToInt32(reader.GetValue(ordinal)))
    End Function

    ''' <summary>
    ''' Blank text also returns the fallback, so a position stored as spaces reads as "Sag".
    ''' </summary>
    Private Shared Function ReadString(reader As SqlDataReader, ordinal As Integer, fallback As String) As String
        If reader.IsDBNull(ordinal) Then Return fallback
        Dim value As String = Convert.ToString(reader.GetValue(ordinal)).Trim()
        Return If(value.Length = 0, fallback, value)
    End Function
End Class
End Namespace
