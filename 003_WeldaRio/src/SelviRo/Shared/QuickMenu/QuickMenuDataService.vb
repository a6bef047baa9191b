Option Strict On
Option Explicit On

Imports WeldaRio
Imports System.Data.SqlClient

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Reads and writes the quick menu's settings row in dbo.Ayar and its slot rows in dbo.celdmenu,
''' and searches dbo.Mehsul for products to place in slots. Each public method opens, uses and
''' disposes its own connection, so the service holds no state besides the connection string.
''' </summary>
Public NotInheritable Class QuickMenuDataService
    Private ReadOnly _connectionString As String

    Public Sub New(connectionString As String)
        ' A blank or whitespace-only string is rejected here, so every later method can open a
        ' connection without checking it again.
        If String.IsNullOrWhiteSpace(connectionString) Then
            Throw New ArgumentException("Verilənlər bazası bağlantısı boşdur.", NameOf(connectionString))
        End If
        _connectionString = connectionString
    End Sub

    ''' <summary>
    ''' One query checks that both tables exist and that all ten settings columns exist on dbo.Ayar.
    ''' It returns True only when every check passes, and then sets reason to empty. It does not
    ''' check dbo.Mehsul. Any exception, such as a failed connection, is caught and reported through
    ''' reason with False, so callers get a message instead of an exception.
    ''' </summary>
    Public Function IsSchemaReady(ByRef reason As String) As Boolean
        Try
            Using connection As New SqlConnection(_connectionString)
                connection.Open()
                Using command As New SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL AND OBJECT_ID(N'dbo.celdmenu', N'U') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenupanelaktiv') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenumovqe') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenuqiymetgoster') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenusetir') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenusutun') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonhundurluk') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenupanelen') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenumovzu') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonreng') IS NOT NULL AND COL_LENGTH(N'dbo.Ayar', N'celdmenufontreng') IS NOT NULL THEN 1 ELSE 0 END;", connection)
                    ' The CASE expression yields exactly 1 or 0, so comparing with 1 turns it into
                    ' the Boolean result.
                    Dim ready = Convert.ToInt32(command.ExecuteScalar()) = 1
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
    ''' Builds settings from defaults and overwrites each field that the database supplies. If the
    ''' schema check fails, the defaults are returned as they are, without Normalize, and the reason
    ''' is discarded. If dbo.Ayar has no rows, the defaults are kept but still normalized.
    ''' </summary>
    Public Function LoadSettings() As QuickMenuSettings
        Dim settings = QuickMenuSettings.LegacyCompatibleDefaults()
        Dim reason As String = Nothing
        If Not IsSchemaReady(reason) Then
            Return settings
        End If

        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            ' Reading the lowest-id row matches SaveSettings, which updates the row with MIN(id),
            ' so both methods work on the same row.
            Using command As New SqlCommand("SELECT TOP (1) celdmenupanelaktiv, celdmenumovqe, celdmenuqiymetgoster, celdmenusetir, celdmenusutun, celdmenubuttonhundurluk, celdmenupanelen, celdmenumovzu, celdmenubuttonreng, celdmenufontreng FROM dbo.Ayar ORDER BY id;", connection)
                Using reader = command.ExecuteReader()
                    If reader.Read() Then
                        ' Each Read helper returns its fallback for NULL. ReadString also returns
                        ' its fallback for blank text, so an empty position column becomes "Sag".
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
        ' Values read from the database, and any fallbacks, pass through Normalize before the
        ' object is returned.
        settings.Normalize()
        Return settings
    End Function

    ''' <summary>
    ''' Saves to the single settings row used by LoadSettings. Normalize is applied to the result of
    ''' Clone rather than to the caller's argument. Fails with InvalidOperationException carrying
    ''' the schema reason if the columns are missing.
    ''' </summary>
    Public Sub SaveSettings(settings As QuickMenuSettings)
        If settings Is Nothing Then Throw New ArgumentNullException(NameOf(settings))
        Dim normalized = settings.Clone()
        normalized.Normalize()
        Dim reason As String = Nothing
        If Not IsSchemaReady(reason) Then
            Throw New InvalidOperationException(reason)
        End If

        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            ' The row-count check sits inside the transaction, so an UPDATE that matched no row,
            ' such as on an empty dbo.Ayar, throws and is rolled back instead of being committed
            ' silently.
            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try
                    Using command As New SqlCommand("UPDATE dbo.Ayar SET celdmenupanelaktiv=@enabled, celdmenumovqe=@position, celdmenuqiymetgoster=@showPrice, celdmenusetir=@rows, celdmenusutun=@columns, celdmenubuttonhundurluk=@buttonHeight, celdmenupanelen=@panelWidth, celdmenumovzu=@theme, celdmenubuttonreng=@buttonColor, celdmenufontreng=@fontColor WHERE id=(SELECT MIN(id) FROM dbo.Ayar);", connection, transaction)
                        command.Parameters.Add("@enabled", SqlDbType.Bit).Value = normalized.Enabled
                        command.Parameters.Add("@position", SqlDbType.NVarChar, 10).Value = normalized.Position
                        command.Parameters.Add("@showPrice", SqlDbType.Bit).Value = normalized.ShowPrice
                        command.Parameters.Add("@rows", SqlDbType.Int).Value = normalized.RowCount
                        command.Parameters.Add("@columns", SqlDbType.Int).Value = normalized.ColumnCount
                        command.Parameters.Add("@buttonHeight", SqlDbType.Int).Value = normalized.ButtonHeight
                        command.Parameters.Add("@panelWidth", SqlDbType.Int).Value = normalized.PanelWidth
                        command.Parameters.Add("@theme", SqlDbType.NVarChar, 20).Value = normalized.ThemeKey
                        ' A size of 7 fits the normalized colour form, which
                        ' QuickMenuColorUtility.TryParse reads as a leading character followed by
                        ' six hex digits.
                        command.Parameters.Add("@buttonColor", SqlDbType.NVarChar, 7).Value = normalized.ButtonColorHex
                        command.Parameters.Add("@fontColor", SqlDbType.NVarChar, 7).Value = normalized.FontColorHex
                        If command.ExecuteNonQuery() <> 1 Then
                            Throw New InvalidOperationException("Ayar cədvəlində əsas parametr sətri tapılmadı.")
                        End If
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
    ''' Always returns exactly 80 items for slots 1 to 80 in order. Slots with no row become items
    ''' that carry only their SlotId. When a slot's stored product id matches a Mehsul id, the live
    ''' name, barcode and sale price are used. Otherwise the values saved in celdmenu are used. For
    ''' example, if slot 5 stores id "12" and price 3.00, and product 12 now sells at 3.50, the item
    ''' shows 3.50.
    ''' </summary>
    Public Function LoadSlots() As List(Of QuickMenuItem)
        Dim slotsById As New Dictionary(Of Integer, QuickMenuItem)()
        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            ' m.id is converted to text because celdmenu keeps the product id as trimmed text. A
            ' non-numeric or "0" id matches no product unless a Mehsul row with that id text
            ' exists, and then the stored snapshot values are used.
            Using command As New SqlCommand("SELECT c.id, LTRIM(RTRIM(ISNULL(c.idmehsul, N''))) AS idmehsul, CASE WHEN m.id IS NULL THEN LTRIM(RTRIM(ISNULL(c.mehsul, N''))) ELSE m.mehsul END AS mehsul, CASE WHEN m.id IS NULL THEN LTRIM(RTRIM(ISNULL(c.barkod, N''))) ELSE LTRIM(RTRIM(ISNULL(m.barkod, N''))) END AS barkod, CASE WHEN m.id IS NULL THEN ISNULL(c.qiymet, 0) ELSE ISNULL(m.sqiymet, ISNULL(c.qiymet, 0)) END AS qiymet FROM dbo.celdmenu c LEFT JOIN dbo.Mehsul m ON CONVERT(nvarchar(50), m.id)=LTRIM(RTRIM(c.idmehsul)) WHERE c.id BETWEEN 1 AND @maximumSlot ORDER BY c.id;", connection)
                ' 80 matches the ValidateSlot range and the fill loop below, so rows with higher
                ' ids are never returned.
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
                        ' Assigning through the indexer instead of using Add makes a repeated id
                        ' overwrite the earlier entry instead of throwing.
                        slotsById(item.SlotId) = item
                    End While
                End Using
            End Using
        End Using

        Dim result As New List(Of QuickMenuItem)()
        ' Slots absent from the table are filled in, so the caller can index the list by SlotId -
        ' 1.
        For index = 1 To 80
            If slotsById.ContainsKey(index) Then
                result.Add(slotsById(index))
            Else
                result.Add(New QuickMenuItem() With {.SlotId = index})
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' A limit of 0 turns into Int32.MaxValue and an empty search matches every row, so this
    ''' returns the whole product table ordered by name.
    ''' </summary>
    Public Function LoadProducts() As List(Of QuickMenuProduct)
        Return QueryProducts(String.Empty, 0)
    End Function

    ''' <summary>
    ''' The default of 500 is also the cap. Passing 1000 gives 500 rows at most, and passing 0 or a
    ''' negative number removes the limit.
    ''' </summary>
    Public Function SearchProducts(searchText As String, Optional maximumResults As Integer = 500) As List(Of QuickMenuProduct)
        Return QueryProducts(searchText, maximumResults)
    End Function

    Private Function QueryProducts(searchText As String, maximumResults As Integer) As List(Of QuickMenuProduct)
        Dim result As New List(Of QuickMenuProduct)()
        ' Example: 1000 → Min(500, 1000) = 500; 20 → 20; -1 → Int32.MaxValue. The Math.Max(1, …)
        ' branch only runs for positive values, so it never raises the result.
        Dim safeMaximum = If(maximumResults <= 0, Int32.MaxValue, Math.Max(1, Math.Min(500, maximumResults)))
        ' Null and whitespace-only input both become an empty string, which makes the @search =
        ' N'' test true and returns all rows up to the limit.
        Dim normalizedSearch = If(searchText, String.Empty).Trim()
        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            ' The search text is a substring match on name, barcode, code or id text. Because it
            ' is not escaped, characters such as % and _ that the user types act as LIKE
            ' wildcards.
            Using command As New SqlCommand("SELECT TOP (@maximumResults) CONVERT(nvarchar(50), id) AS id, LTRIM(RTRIM(ISNULL(kod, N''))) AS kod, LTRIM(RTRIM(ISNULL(mehsul, N''))) AS mehsul, LTRIM(RTRIM(ISNULL(barkod, N''))) AS barkod, ISNULL(sqiymet, 0) AS sqiymet FROM dbo.Mehsul WHERE @search=N'' OR mehsul LIKE N'%' + @search + N'%' OR barkod LIKE N'%' + @search + N'%' OR kod LIKE N'%' + @search + N'%' OR CONVERT(nvarchar(50), id) LIKE N'%' + @search + N'%' ORDER BY mehsul, id;", connection)
                command.Parameters.Add("@maximumResults", SqlDbType.Int).Value = safeMaximum
                command.Parameters.Add("@search", SqlDbType.NVarChar, 200).Value = normalizedSearch
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(New QuickMenuProduct() With {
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
        Return result
    End Function

    ''' <summary>
    ''' Puts a product into a slot. The slot must be 1 to 80, and the product must have a non-blank
    ''' id and barcode. The slot row is updated if it exists; otherwise it is inserted with the slot
    ''' number as its explicit id. That keeps celdmenu.id equal to the slot number, which LoadSlots
    ''' depends on.
    ''' </summary>
    Public Sub AssignProduct(slotId As Integer, product As QuickMenuProduct)
        ValidateSlot(slotId)
        If product Is Nothing Then Throw New ArgumentNullException(NameOf(product))
        If String.IsNullOrWhiteSpace(product.ProductId) OrElse String.IsNullOrWhiteSpace(product.Barcode) Then
            Throw New InvalidOperationException("Seçilmiş məhsulun id və ya barkodu boşdur.")
        End If

        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                ' UPDLOCK with HOLDLOCK keeps the existence check locked until the write, so two
                ' concurrent assignments to a missing slot cannot both reach the INSERT.
                ' IDENTITY_INSERT is switched on only around the insert so the slot number can be
                ' written into the identity column.
                Using command As New SqlCommand("IF EXISTS (SELECT 1 FROM dbo.celdmenu WITH (UPDLOCK, HOLDLOCK) WHERE id=@slotId) BEGIN UPDATE dbo.celdmenu SET idmehsul=@productId, mehsul=@name, barkod=@barcode, qiymet=@price WHERE id=@slotId; END ELSE BEGIN SET IDENTITY_INSERT dbo.celdmenu ON; INSERT dbo.celdmenu (id, idmehsul, mehsul, barkod, qiymet) VALUES (@slotId, @productId, @name, @barcode, @price); SET IDENTITY_INSERT dbo.celdmenu OFF; END;", connection, transaction)
                    command.Parameters.Add("@productId", SqlDbType.NVarChar, 50).Value = product.ProductId.Trim()
                    ' The name is trimmed and cut to 50 characters. For example, a 60-character
                    ' name keeps its first 50.
                    command.Parameters.Add("@name", SqlDbType.NVarChar, 50).Value = Truncate(product.ProductName, 50)
                    ' LoadSlots trims barcodes on read, so trailing padding from this fixed-length
                    ' type is not returned.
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
    ''' Clears a slot by overwriting its row with "0" values and a zero price rather than deleting
    ''' it. If the row does not exist, the UPDATE affects nothing and no error is raised. LoadSlots
    ''' then returns a cleared slot with ProductId, name and barcode all "0" and price 0, unless a
    ''' Mehsul row with id 0 exists.
    ''' </summary>
    Public Sub ClearSlot(slotId As Integer)
        ValidateSlot(slotId)
        Using connection As New SqlConnection(_connectionString)
            connection.Open()
            Using command As New SqlCommand("UPDATE dbo.celdmenu SET idmehsul=N'0', mehsul=N'0', barkod=N'0', qiymet=CONVERT(decimal(16,2), 0) WHERE id=@slotId;", connection)
                command.Parameters.Add("@slotId", SqlDbType.Int).Value = slotId
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Shared by AssignProduct and ClearSlot; the 1–80 range matches the slot count that LoadSlots
    ''' produces.
    ''' </summary>
    Private Shared Sub ValidateSlot(slotId As Integer)
        If slotId < 1 OrElse slotId > 80 Then
            Throw New ArgumentOutOfRangeException(NameOf(slotId), "Xana 1-80 aralığında olmalıdır.")
        End If
    End Sub

    ''' <summary>
    ''' Treats null as empty and trims before measuring, so the length limit applies to the trimmed
    ''' text.
    ''' </summary>
    Private Shared Function Truncate(value As String, maximumLength As Integer) As String
        Dim normalized = If(value, String.Empty).Trim()
        Return If(normalized.Length <= maximumLength, normalized, normalized.Substring(0, maximumLength))
    End Function

    ''' <summary>
    ''' A bit column arrives as a Boolean. NULL returns the caller's fallback, such as False for the
    ''' enabled flag.
    ''' </summary>
    Private Shared Function ReadBoolean(reader As SqlDataReader, ordinal As Integer, fallback As Boolean) As Boolean
        Return If(reader.IsDBNull(ordinal), fallback, Convert.ToBoolean(reader.GetValue(ordinal)))
    End Function

    Private Shared Function ReadInteger(reader As SqlDataReader, ordinal As Integer, fallback As Integer) As Integer
        Return If(reader.IsDBNull(ordinal), fallback, Convert.ToInt32(reader.GetValue(ordinal)))
    End Function

    ''' <summary>
    ''' Blank text after trimming is treated like NULL, so colour columns holding spaces fall back
    ''' to String.Empty.
    ''' </summary>
    Private Shared Function ReadString(reader As SqlDataReader, ordinal As Integer, fallback As String) As String
        If reader.IsDBNull(ordinal) Then Return fallback
        Dim result = Convert.ToString(reader.GetValue(ordinal)).Trim()
        Return If(result.Length = 0, fallback, result)
    End Function
End Class
End Namespace
