Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization

''' <summary>
''' Reads cashboxes and balances, and writes each transfer as two hereketler rows that share one
''' nomre value. The outgoing-type row holds the amount in mexaric on the source cashbox, and the
''' incoming-type row holds it in medaxil on the target cashbox. No stored link joins the two rows,
''' so the pair is always found again through nomre plus the two resolved type ids. Every write and
''' load runs inside one transaction per public call.
''' </summary>
Friend Class KassaTransferService
    ''' <summary>
    ''' Type names are looked up in herekettipler first; the fallback ids below are tried only when
    ''' no row has exactly this name.
    ''' </summary>
    Private Const OutgoingTransferTypeName As String = "Kassa Pul Köcürmə"
    Private Const IncomingTransferTypeName As String = "Kassa Pul Qəbul"
    Private Const OutgoingTransferTypeFallbackId As Integer = 9
    Private Const IncomingTransferTypeFallbackId As Integer = 10
    Private Const CashPaymentTypeFallbackId As Integer = 1
    ''' <summary>
    ''' Shared limit used by BuildMovementNote truncation and by the size of the qeydler parameter
    ''' in both insert and update.
    ''' </summary>
    Private Const MaxNoteLength As Integer = 200
    ''' <summary>
    ''' Random is not thread-safe, so one shared instance, guarded by this lock, serves every
    ''' service instance.
    ''' </summary>
    Private Shared ReadOnly TransferNumberLock As New Object()
    Private Shared ReadOnly TransferNumberRandom As New Random()

    ''' <summary>
    ''' Uses its own connection with no transaction. Rows are sorted by name, then id, so duplicate
    ''' names keep a stable order. An empty table gives an empty list.
    ''' </summary>
    Public Function LoadCashboxes() As List(Of KassaTransferCashbox)
        Dim result As New List(Of KassaTransferCashbox)()

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using command = conn.CreateCommand()
                command.CommandText = "SELECT id, kassaad FROM kassalar ORDER BY kassaad, id"
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(New KassaTransferCashbox With {
                            .Id = Convert.ToInt32(reader("id")),
                            .Name = Convert.ToString(reader("kassaad"))
                        })
                    End While
                End Using
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' The balance is the sum of medaxil minus mexaric over every movement of the cashbox, of any
    ''' movement type, with nulls counted as zero. Example: rows (medaxil 100, mexaric 0) and (0,
    ''' 30.5) give 69.5.
    ''' </summary>
    Public Function GetCashboxBalance(cashboxId As Integer) As Decimal
        ' Ids of zero or less are rejected before any connection is opened.
        If cashboxId <= 0 Then
            Throw New InvalidOperationException("Kassa seçilməyib.")
        End If

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using command = conn.CreateCommand()
                command.CommandText = "SELECT COALESCE(SUM(COALESCE(medaxil, 0) - COALESCE(mexaric, 0)), 0) FROM hereketler WHERE idkassa = @id"
                command.Parameters.Add("@id", SqlDbType.Int).Value = cashboxId

                Dim value = command.ExecuteScalar()
                ' COALESCE already turns an empty result into 0, so this branch is only a guard.
                If value Is Nothing OrElse value Is DBNull.Value Then
                    Return 0D
                End If

                ' Rounded to three decimals, the same scale AddDecimalParameter uses when writing.
                Return Decimal.Round(Convert.ToDecimal(value), 3)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Validates the request, then resolves the type ids and cashbox names, creates a unique
    ''' number, and inserts the outgoing row before the incoming row, all in one transaction.
    ''' Returns the number and both new row ids.
    ''' </summary>
    Public Function Transfer(request As KassaTransferRequest) As KassaTransferResult
        If request Is Nothing Then
            Throw New ArgumentNullException(NameOf(request))
        End If

        ' Validation happens before a connection is opened, so invalid input never reaches the
        ' database.
        ValidateRequest(request)

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using transaction = conn.BeginTransaction()
                Try
                    ' Type ids are resolved again on every call, inside the transaction, rather
                    ' than cached.
                    Dim outgoingMovementTypeId = ResolveMovementTypeId(conn, transaction, OutgoingTransferTypeName, OutgoingTransferTypeFallbackId)
                    Dim incomingMovementTypeId = ResolveMovementTypeId(conn, transaction, IncomingTransferTypeName, IncomingTransferTypeFallbackId)
                    Dim cashPaymentTypeId = ResolveCashPaymentTypeId(conn, transaction)

                    ' These lookups also prove both cashboxes exist; a missing one throws and
                    ' rolls back before anything is inserted.
                    Dim fromCashboxName = GetCashboxName(conn, transaction, request.FromCashboxId)
                    Dim toCashboxName = GetCashboxName(conn, transaction, request.ToCashboxId)

                    ' The number is the only key linking the two rows, so both inserts must
                    ' receive this same value.
                    Dim transferNumber = CreateTransferNumber(conn, transaction)
                    ' Rounded once here so both rows hold the identical amount; for example,
                    ' 12.34567 becomes 12.346.
                    Dim amount = Decimal.Round(request.Amount, 3)
                    Dim transferDate = request.TransferDate
                    Dim userNote = NormalizeNote(request.Note)

                    ' Each row's note names the other cashbox. The user note follows " - ", which
                    ' ExtractUserNote relies on when loading.
                    Dim outgoingNote = BuildMovementNote(toCashboxName, "kassasına transfer olundu", userNote)
                    Dim incomingNote = BuildMovementNote(fromCashboxName, "kassasından qəbul olundu", userNote)

                    ' Outgoing half: medaxil 0 and mexaric equal to the amount, on the source
                    ' cashbox.
                    Dim outgoingMovementId = InsertMovement(
                        conn, transaction,
                        outgoingMovementTypeId,
                        request.FromCashboxId,
                        cashPaymentTypeId,
                        transferDate,
                        0D,
                        amount,
                        transferNumber,
                        outgoingNote,
                        request.UserId)

                    ' Incoming half mirrors the outgoing one: medaxil equal to the amount and
                    ' mexaric 0, on the target cashbox.
                    Dim incomingMovementId = InsertMovement(
                        conn, transaction,
                        incomingMovementTypeId,
                        request.ToCashboxId,
                        cashPaymentTypeId,
                        transferDate,
                        amount,
                        0D,
                        transferNumber,
                        incomingNote,
                        request.UserId)

                    ' Commit happens only after both inserts succeed, so a failure in either
                    ' leaves neither row behind.
                    transaction.Commit()

                    Return New KassaTransferResult With {
                        .TransferNumber = transferNumber,
                        .OutgoingMovementId = outgoingMovementId,
                        .IncomingMovementId = incomingMovementId
                    }
                Catch
                    ' A failing rollback is swallowed so that the bare Throw below rethrows the
                    ' original exception rather than the rollback error.
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Accepts the id of either half. Resolves the type ids and delegates to the private overload
    ''' inside a transaction that is committed even though it only reads.
    ''' </summary>
    Public Function LoadTransferByMovementId(movementId As Integer) As KassaTransferDetails
        If movementId <= 0 Then
            Throw New InvalidOperationException("Transfer hərəkəti seçilməyib.")
        End If

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using transaction = conn.BeginTransaction()
                Try
                    Dim outgoingMovementTypeId = ResolveMovementTypeId(conn, transaction, OutgoingTransferTypeName, OutgoingTransferTypeFallbackId)
                    Dim incomingMovementTypeId = ResolveMovementTypeId(conn, transaction, IncomingTransferTypeName, IncomingTransferTypeFallbackId)
                    ' The overload throws when the row is missing, is not a transfer type, or
                    ' lacks its other half.
                    Dim details = LoadTransferByMovementId(conn, transaction, movementId, outgoingMovementTypeId, incomingMovementTypeId)
                    transaction.Commit()
                    Return details
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The movementId may be either half. The pair is found through its number, and both rows are
    ''' rewritten in place, keeping their ids and number. The cashboxes, amount, date, note and user
    ''' may all change.
    ''' </summary>
    Public Function UpdateTransfer(movementId As Integer, request As KassaTransferRequest) As KassaTransferResult
        If request Is Nothing Then
            Throw New ArgumentNullException(NameOf(request))
        End If

        If movementId <= 0 Then
            Throw New InvalidOperationException("Yenilənəcək transfer hərəkəti seçilməyib.")
        End If

        ValidateRequest(request)

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using transaction = conn.BeginTransaction()
                Try
                    Dim outgoingMovementTypeId = ResolveMovementTypeId(conn, transaction, OutgoingTransferTypeName, OutgoingTransferTypeFallbackId)
                    Dim incomingMovementTypeId = ResolveMovementTypeId(conn, transaction, IncomingTransferTypeName, IncomingTransferTypeFallbackId)
                    Dim cashPaymentTypeId = ResolveCashPaymentTypeId(conn, transaction)

                    ' Loaded before any write, so a non-transfer row or a broken pair aborts the
                    ' update with nothing changed.
                    Dim existingTransfer = LoadTransferByMovementId(conn, transaction, movementId, outgoingMovementTypeId, incomingMovementTypeId)

                    Dim fromCashboxName = GetCashboxName(conn, transaction, request.FromCashboxId)
                    Dim toCashboxName = GetCashboxName(conn, transaction, request.ToCashboxId)

                    Dim amount = Decimal.Round(request.Amount, 3)
                    Dim transferDate = request.TransferDate
                    Dim userNote = NormalizeNote(request.Note)

                    Dim outgoingNote = BuildMovementNote(toCashboxName, "kassasına transfer olundu", userNote)
                    Dim incomingNote = BuildMovementNote(fromCashboxName, "kassasından qəbul olundu", userNote)

                    ' UpdateMovement throws unless exactly one row changes, so a row that vanished
                    ' meanwhile rolls back both updates.
                    UpdateMovement(conn, transaction,
                        existingTransfer.OutgoingMovementId,
                        outgoingMovementTypeId,
                        request.FromCashboxId,
                        cashPaymentTypeId,
                        transferDate,
                        0D,
                        amount,
                        outgoingNote,
                        request.UserId)

                    UpdateMovement(conn, transaction,
                        existingTransfer.IncomingMovementId,
                        incomingMovementTypeId,
                        request.ToCashboxId,
                        cashPaymentTypeId,
                        transferDate,
                        amount,
                        0D,
                        incomingNote,
                        request.UserId)

                    transaction.Commit()

                    ' The result reuses the existing number and ids, because updating never
                    ' creates new rows.
                    Return New KassaTransferResult With {
                        .TransferNumber = existingTransfer.TransferNumber,
                        .OutgoingMovementId = existingTransfer.OutgoingMovementId,
                        .IncomingMovementId = existingTransfer.IncomingMovementId
                    }
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Accepts either half. One statement deletes every row carrying its number and either transfer
    ''' type, so both halves go together.
    ''' </summary>
    Public Sub DeleteTransferByMovementId(movementId As Integer)
        If movementId <= 0 Then
            Throw New InvalidOperationException("Silinəcək transfer hərəkəti seçilməyib.")
        End If

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            conn.Open()

            Using transaction = conn.BeginTransaction()
                Try
                    Dim outgoingMovementTypeId = ResolveMovementTypeId(conn, transaction, OutgoingTransferTypeName, OutgoingTransferTypeFallbackId)
                    Dim incomingMovementTypeId = ResolveMovementTypeId(conn, transaction, IncomingTransferTypeName, IncomingTransferTypeFallbackId)

                    ' Same lookup as the private load overload, but it does not require both
                    ' halves, so a lone half can still be deleted.
                    Using command = CreateCommand(conn, transaction, "SELECT TOP 1 nomre, idherekettip FROM hereketler WHERE id = @id")
                        command.Parameters.Add("@id", SqlDbType.Int).Value = movementId
                        Using reader = command.ExecuteReader()
                            If Not reader.Read() Then
                                Throw New InvalidOperationException("Seçilən transfer hərəkəti bazada tapılmadı.")
                            End If

                            ' A null type is read as 0 before the transfer-type check.
                            Dim movementTypeId = If(reader("idherekettip") Is DBNull.Value, 0, Convert.ToInt32(reader("idherekettip")))
                            If movementTypeId <> outgoingMovementTypeId AndAlso movementTypeId <> incomingMovementTypeId Then
                                Throw New InvalidOperationException("Seçilən hərəkət kassalar arası transfer deyil.")
                            End If

                            Dim transferNumber = Convert.ToString(reader("nomre"))
                            If String.IsNullOrWhiteSpace(transferNumber) Then
                                Throw New InvalidOperationException("Transfer nömrəsi tapılmadı.")
                            End If
                            ' The reader must be closed before the delete runs, because by default
                            ' a SqlConnection allows only one open data reader at a time.
                            reader.Close()

                            ' Filtering on the two type ids keeps other movements that happen to
                            ' share this nomre from being deleted.
                            Using deleteCommand = CreateCommand(conn, transaction, "DELETE FROM hereketler WHERE nomre = @nomre AND idherekettip IN (@outgoingTypeId, @incomingTypeId)")
                                deleteCommand.Parameters.Add("@nomre", SqlDbType.NVarChar, 50).Value = transferNumber
                                deleteCommand.Parameters.Add("@outgoingTypeId", SqlDbType.Int).Value = outgoingMovementTypeId
                                deleteCommand.Parameters.Add("@incomingTypeId", SqlDbType.Int).Value = incomingMovementTypeId
                                deleteCommand.ExecuteNonQuery()
                            End Using
                        End Using
                    End Using

                    transaction.Commit()
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failing rule throws. Examples: from 3 to 3 is rejected,
    ''' an amount of 0 is rejected, and a default (unset) date is rejected.
    ''' </summary>
    Private Sub ValidateRequest(request As KassaTransferRequest)
        If request.FromCashboxId <= 0 Then
            Throw New InvalidOperationException("Göndərən kassa seçilməyib.")
        End If

        If request.ToCashboxId <= 0 Then
            Throw New InvalidOperationException("Qəbul edən kassa seçilməyib.")
        End If

        If request.FromCashboxId = request.ToCashboxId Then
            Throw New InvalidOperationException("Göndərən və qəbul edən kassa eyni ola bilməz.")
        End If

        ' This check runs on the amount rounded as it will be stored, so 0.0001 is rejected here.
        If Decimal.Round(request.Amount, 3) <= 0D Then
            Throw New InvalidOperationException("Transfer məbləği sıfırdan böyük olmalıdır.")
        End If

        If request.TransferDate = Date.MinValue Then
            Throw New InvalidOperationException("Transfer tarixi qeyd olunmayıb.")
        End If
    End Sub

    ''' <summary>
    ''' Two steps: first the lowest id whose herekettip equals the name, then the fallback id if a
    ''' row with it exists; otherwise it throws. Example: with no row of that name but a row whose
    ''' id equals fallbackId, that id is returned.
    ''' </summary>
    Private Function ResolveMovementTypeId(connection As SqlConnection, transaction As SqlTransaction, movementTypeName As String, fallbackId As Integer) As Integer
        Dim resolvedId = ExecuteScalarInteger(connection, transaction,
            "SELECT TOP 1 id FROM herekettipler WHERE herekettip = @name ORDER BY id",
            Sub(command)
                command.Parameters.Add("@name", SqlDbType.NVarChar, 100).Value = movementTypeName
            End Sub)

        If resolvedId.HasValue Then
            Return resolvedId.Value
        End If

        resolvedId = ExecuteScalarInteger(connection, transaction,
            "SELECT TOP 1 id FROM herekettipler WHERE id = @id",
            Sub(command)
                command.Parameters.Add("@id", SqlDbType.Int).Value = fallbackId
            End Sub)

        If resolvedId.HasValue Then
            Return resolvedId.Value
        End If

        Throw New InvalidOperationException(movementTypeName & " hərəkət tipi bazada tapılmadı.")
    End Function

    ''' <summary>
    ''' Matches the payment type name against three spellings with LIKE and takes the lowest
    ''' matching id; otherwise falls back to CashPaymentTypeFallbackId. No parameters are needed for
    ''' the first query, so configure is Nothing.
    ''' </summary>
    Private Function ResolveCashPaymentTypeId(connection As SqlConnection, transaction As SqlTransaction) As Integer
        Dim resolvedId = ExecuteScalarInteger(connection, transaction,
            "SELECT TOP 1 id FROM odemetipler WHERE odemetip LIKE N'%Nagd%' OR odemetip LIKE N'%Nağd%' OR odemetip LIKE N'%Nəğd%' ORDER BY id",
            Nothing)

        If resolvedId.HasValue Then
            Return resolvedId.Value
        End If

        resolvedId = ExecuteScalarInteger(connection, transaction,
            "SELECT TOP 1 id FROM odemetipler WHERE id = @id",
            Sub(command)
                command.Parameters.Add("@id", SqlDbType.Int).Value = CashPaymentTypeFallbackId
            End Sub)

        If resolvedId.HasValue Then
            Return resolvedId.Value
        End If

        Throw New InvalidOperationException("Nağd ödəniş tipi bazada tapılmadı.")
    End Function

    ''' <summary>
    ''' Throws both for a missing cashbox and for one whose kassaad is null.
    ''' </summary>
    Private Function GetCashboxName(connection As SqlConnection, transaction As SqlTransaction, cashboxId As Integer) As String
        Using command = CreateCommand(connection, transaction, "SELECT TOP 1 kassaad FROM kassalar WHERE id = @id")
            command.Parameters.Add("@id", SqlDbType.Int).Value = cashboxId

            Dim value = command.ExecuteScalar()
            If value Is Nothing OrElse value Is DBNull.Value Then
                Throw New InvalidOperationException("Seçilən kassa bazada tapılmadı.")
            End If

            Return Convert.ToString(value)
        End Using
    End Function

    ''' <summary>
    ''' Uses two queries. The first reads the given row to get its number and confirm its type. The
    ''' second reads all rows with that number and either transfer type, and keeps the first row of
    ''' each type.
    ''' </summary>
    Private Function LoadTransferByMovementId(connection As SqlConnection, transaction As SqlTransaction,
                                              movementId As Integer, outgoingTypeId As Integer, incomingTypeId As Integer) As KassaTransferDetails
        Dim transferNumber As String = Nothing

        Using command = CreateCommand(connection, transaction, "SELECT TOP 1 nomre, idherekettip FROM hereketler WHERE id = @id")
            command.Parameters.Add("@id", SqlDbType.Int).Value = movementId
            Using reader = command.ExecuteReader()
                If Not reader.Read() Then
                    Throw New InvalidOperationException("Seçilən transfer hərəkəti bazada tapılmadı.")
                End If

                ' ReadInteger maps null to 0, which fails the type check.
                Dim movementTypeId = ReadInteger(reader("idherekettip"))
                If movementTypeId <> outgoingTypeId AndAlso movementTypeId <> incomingTypeId Then
                    Throw New InvalidOperationException("Seçilən hərəkət kassalar arası transfer deyil.")
                End If

                transferNumber = Convert.ToString(reader("nomre"))
            End Using
        End Using

        ' Checked after the reader is disposed; an empty or whitespace number cannot identify the
        ' pair.
        If String.IsNullOrWhiteSpace(transferNumber) Then
            Throw New InvalidOperationException("Transfer nömrəsi tapılmadı.")
        End If

        Dim details As New KassaTransferDetails With {
            .TransferNumber = transferNumber
        }

        Dim hasOutgoing As Boolean = False
        Dim hasIncoming As Boolean = False

        ' ORDER BY id means that when several rows of one type share the number, the lowest id is
        ' used and the rest are ignored.
        Using command = CreateCommand(connection, transaction,
            "SELECT id, idherekettip, idkassa, medaxil, mexaric, saat, tarix1, qeydler, idistifadeci FROM hereketler WHERE nomre = @nomre AND idherekettip IN (@outgoingTypeId, @incomingTypeId) ORDER BY id")
            command.Parameters.Add("@nomre", SqlDbType.NVarChar, 50).Value = transferNumber
            command.Parameters.Add("@outgoingTypeId", SqlDbType.Int).Value = outgoingTypeId
            command.Parameters.Add("@incomingTypeId", SqlDbType.Int).Value = incomingTypeId

            Using reader = command.ExecuteReader()
                While reader.Read()
                    Dim movementTypeId = ReadInteger(reader("idherekettip"))
                    ' Amount, date, note and user come from the outgoing half. The incoming half
                    ' supplies the amount and date only when the outgoing row left them at 0 or
                    ' MinValue.
                    If movementTypeId = outgoingTypeId AndAlso Not hasOutgoing Then
                        details.OutgoingMovementId = ReadInteger(reader("id"))
                        details.FromCashboxId = ReadInteger(reader("idkassa"))
                        details.Amount = ReadDecimal(reader("mexaric"))
                        details.TransferDate = ReadDateTime(reader("saat"), reader("tarix1"))
                        ' Only the text after the action text and its " - " is kept. For example, "A kassasına
                        ' transfer olundu - rent" yields "rent".
                        details.Note = ExtractUserNote(Convert.ToString(reader("qeydler")))
                        details.UserId = ReadNullableInteger(reader("idistifadeci"))
                        hasOutgoing = True
                    ElseIf movementTypeId = incomingTypeId AndAlso Not hasIncoming Then
                        details.IncomingMovementId = ReadInteger(reader("id"))
                        details.ToCashboxId = ReadInteger(reader("idkassa"))
                        ' For example, a null mexaric reads as 0, so the medaxil of the incoming
                        ' row is used instead.
                        If details.Amount <= 0D Then
                            details.Amount = ReadDecimal(reader("medaxil"))
                        End If
                        If details.TransferDate = Date.MinValue Then
                            details.TransferDate = ReadDateTime(reader("saat"), reader("tarix1"))
                        End If
                        hasIncoming = True
                    End If
                End While
            End Using
        End Using

        ' Both halves are required; a lone half is reported as not found.
        If Not hasOutgoing OrElse Not hasIncoming Then
            Throw New InvalidOperationException("Transferin hər iki kassa hərəkəti bazada tapılmadı.")
        End If

        ' When saat and tarix1 are null on both rows, the current time replaces MinValue. Without
        ' this, passing the details back into UpdateTransfer would fail ValidateRequest.
        If details.TransferDate = Date.MinValue Then
            details.TransferDate = Date.Now
        End If

        Return details
    End Function

    ''' <summary>
    ''' Fields unrelated to transfers are fixed at 0 or N'0'. The new identity comes back through
    ''' SCOPE_IDENTITY in the same batch, so it belongs to this insert.
    ''' </summary>
    Private Function InsertMovement(connection As SqlConnection, transaction As SqlTransaction,
                                    movementTypeId As Integer,
                                    cashboxId As Integer,
                                    paymentTypeId As Integer,
                                    transferDate As Date,
                                    medaxil As Decimal,
                                    mexaric As Decimal,
                                    transferNumber As String,
                                    note As String,
                                    userId As Integer?) As Integer
        Using command = CreateCommand(connection, transaction,
            "INSERT INTO hereketler (idherekettip, idteyinat, idkassa, idambar, idcari, idodeme, tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg, nomre, qaimeno, qeydler, idistifadeci, idqaime, idkart, idservis, idmenecer) " &
            "VALUES (@idherekettip, 0, @idkassa, 0, 0, @idodeme, @tarix1, @tarix2, @saat, @medaxil, @mexaric, @gorunenmebleg, @nomre, N'0', @qeydler, @idistifadeci, 0, 0, 0, N'0'); " &
            "SELECT CONVERT(int, SCOPE_IDENTITY());")

            command.Parameters.Add("@idherekettip", SqlDbType.Int).Value = movementTypeId
            command.Parameters.Add("@idkassa", SqlDbType.Int).Value = cashboxId
            command.Parameters.Add("@idodeme", SqlDbType.Int).Value = paymentTypeId
            ' tarix1 and tarix2 keep only the date, while saat keeps the time of day. ReadDateTime
            ' prefers saat, so a loaded transfer keeps its time.
            command.Parameters.Add("@tarix1", SqlDbType.DateTime).Value = transferDate.Date
            command.Parameters.Add("@tarix2", SqlDbType.Date).Value = transferDate.Date
            command.Parameters.Add("@saat", SqlDbType.DateTime).Value = transferDate
            AddDecimalParameter(command, "@medaxil", medaxil)
            AddDecimalParameter(command, "@mexaric", mexaric)
            ' One side is always 0 for transfer rows, so this equals the amount; for example, 0 +
            ' 50.125 gives 50.125.
            AddDecimalParameter(command, "@gorunenmebleg", Decimal.Round(medaxil + mexaric, 3))
            command.Parameters.Add("@nomre", SqlDbType.NVarChar, 50).Value = transferNumber
            ' BuildMovementNote has already cut the note to MaxNoteLength, so it fits this
            ' parameter size.
            command.Parameters.Add("@qeydler", SqlDbType.NVarChar, MaxNoteLength).Value = note

            Dim userParameter = command.Parameters.Add("@idistifadeci", SqlDbType.Int)
            ' A missing user is stored as DBNull.
            userParameter.Value = If(userId.HasValue, CType(userId.Value, Object), DBNull.Value)

            ' ExecuteScalar returns the single value produced by the trailing SELECT.
            Return Convert.ToInt32(command.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Rewrites the same columns the insert sets, except nomre, so the row keeps its transfer
    ''' number.
    ''' </summary>
    Private Sub UpdateMovement(connection As SqlConnection, transaction As SqlTransaction,
                               movementId As Integer,
                               movementTypeId As Integer,
                               cashboxId As Integer,
                               paymentTypeId As Integer,
                               transferDate As Date,
                               medaxil As Decimal,
                               mexaric As Decimal,
                               note As String,
                               userId As Integer?)
        Using command = CreateCommand(connection, transaction,
            "UPDATE hereketler SET idherekettip = @idherekettip, idteyinat = 0, idkassa = @idkassa, idambar = 0, idcari = 0, idodeme = @idodeme, tarix1 = @tarix1, tarix2 = @tarix2, saat = @saat, medaxil = @medaxil, mexaric = @mexaric, gorunenmebleg = @gorunenmebleg, qaimeno = N'0', qeydler = @qeydler, idistifadeci = @idistifadeci, idqaime = 0, idkart = 0, idservis = 0, idmenecer = N'0' WHERE id = @id")

            command.Parameters.Add("@idherekettip", SqlDbType.Int).Value = movementTypeId
            command.Parameters.Add("@idkassa", SqlDbType.Int).Value = cashboxId
            command.Parameters.Add("@idodeme", SqlDbType.Int).Value = paymentTypeId
            command.Parameters.Add("@tarix1", SqlDbType.DateTime).Value = transferDate.Date
            command.Parameters.Add("@tarix2", SqlDbType.Date).Value = transferDate.Date
            command.Parameters.Add("@saat", SqlDbType.DateTime).Value = transferDate
            AddDecimalParameter(command, "@medaxil", medaxil)
            AddDecimalParameter(command, "@mexaric", mexaric)
            AddDecimalParameter(command, "@gorunenmebleg", Decimal.Round(medaxil + mexaric, 3))
            command.Parameters.Add("@qeydler", SqlDbType.NVarChar, MaxNoteLength).Value = note

            Dim userParameter = command.Parameters.Add("@idistifadeci", SqlDbType.Int)
            userParameter.Value = If(userId.HasValue, CType(userId.Value, Object), DBNull.Value)
            command.Parameters.Add("@id", SqlDbType.Int).Value = movementId

            Dim affected = command.ExecuteNonQuery()
            ' Any count other than exactly one throws, which makes the caller roll back the whole
            ' transaction.
            If affected <> 1 Then
                Throw New InvalidOperationException("Transfer hərəkəti yenilənmədi.")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Values are sent as decimal(18,3) and rounded first, using banker's rounding, the
    ''' Decimal.Round default; for example, 1.2345 becomes 1.234.
    ''' </summary>
    Private Sub AddDecimalParameter(command As SqlCommand, name As String, value As Decimal)
        Dim parameter = command.Parameters.Add(name, SqlDbType.Decimal)
        parameter.Precision = CByte(18)
        parameter.Scale = CByte(3)
        parameter.Value = Decimal.Round(value, 3)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no row comes back or the value is null, which lets the resolvers move
    ''' on to their fallback. The optional configure adds parameters.
    ''' </summary>
    Private Function ExecuteScalarInteger(connection As SqlConnection, transaction As SqlTransaction,
                                          commandText As String,
                                          Optional configure As Action(Of SqlCommand) = Nothing) As Integer?
        Using command = CreateCommand(connection, transaction, commandText)
            configure?.Invoke(command)

            Dim value = command.ExecuteScalar()
            If value Is Nothing OrElse value Is DBNull.Value Then
                Return Nothing
            End If

            Return Convert.ToInt32(value)
        End Using
    End Function

    ''' <summary>
    ''' Every command is given the transaction, because SqlClient rejects commands on a connection
    ''' with a pending transaction unless Transaction is set.
    ''' </summary>
    Private Function CreateCommand(connection As SqlConnection, transaction As SqlTransaction, commandText As String) As SqlCommand
        Dim command = connection.CreateCommand()
        command.Transaction = transaction
        command.CommandText = commandText
        command.CommandType = CommandType.Text
        Return command
    End Function

    ''' <summary>
    ''' Tries up to 100 random candidates of the form "TRF-" followed by five digits, such as
    ''' TRF-48213. Returns the first one not already used as nomre on any movement; otherwise it
    ''' throws.
    ''' </summary>
    Private Function CreateTransferNumber(connection As SqlConnection, transaction As SqlTransaction) As String
        For attempt = 1 To 100
            ' Next returns values from 10000 to 99999, so the "00000" format always gives exactly
            ' five digits.
            Dim candidate = "TRF-" & CreateFiveDigitNumber().ToString("00000", CultureInfo.InvariantCulture)
            If Not TransferNumberExists(connection, transaction, candidate) Then
                Return candidate
            End If
        Next

        Throw New InvalidOperationException("Yeni transfer nömrəsi yaradıla bilmədi.")
    End Function

    Private Function CreateFiveDigitNumber() As Integer
        SyncLock TransferNumberLock
            Return TransferNumberRandom.Next(10000, 100000)
        End SyncLock
    End Function

    Private Function TransferNumberExists(connection As SqlConnection, transaction As SqlTransaction, transferNumber As String) As Boolean
        ' Checks nomre across all movement types, so a new number never matches any existing row's
        ' number within this transaction.
        Using command = CreateCommand(connection, transaction, "SELECT TOP 1 1 FROM hereketler WHERE nomre = @nomre")
            command.Parameters.Add("@nomre", SqlDbType.NVarChar, 50).Value = transferNumber
            Dim value = command.ExecuteScalar()
            Return value IsNot Nothing AndAlso value IsNot DBNull.Value
        End Using
    End Function

    ''' <summary>
    ''' Null or whitespace-only notes become empty; otherwise surrounding spaces are trimmed.
    ''' </summary>
    Private Function NormalizeNote(note As String) As String
        If String.IsNullOrWhiteSpace(note) Then
            Return ""
        End If

        Return note.Trim()
    End Function

    ''' <summary>
    ''' Reverses BuildMovementNote by returning the trimmed text after the outgoing action text and its " - ". Returns
    ''' empty when the separator is absent, for example when the note was truncated before the
    ''' separator.
    ''' </summary>
    Private Function ExtractUserNote(note As String) As String
        If String.IsNullOrWhiteSpace(note) Then
            Return ""
        End If

        Dim separator As String = "kassasına transfer olundu - "
        Dim separatorIndex = note.IndexOf(separator, StringComparison.Ordinal)
        If separatorIndex < 0 Then
            Return ""
        End If

        Return note.Substring(separatorIndex + separator.Length).Trim()
    End Function

    ''' <summary>
    ''' Null or DBNull reads as 0, so callers compare against 0 for missing ids or types.
    ''' </summary>
    Private Function ReadInteger(value As Object) As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0
        End If

        Return Convert.ToInt32(value)
    End Function

    ''' <summary>
    ''' Keeps null distinct from 0 for the user column.
    ''' </summary>
    Private Function ReadNullableInteger(value As Object) As Integer?
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return Nothing
        End If

        Return Convert.ToInt32(value)
    End Function

    ''' <summary>
    ''' Null reads as 0D; other values are rounded to three decimals to match what is written.
    ''' </summary>
    Private Function ReadDecimal(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0D
        End If

        Return Decimal.Round(Convert.ToDecimal(value), 3)
    End Function

    ''' <summary>
    ''' Prefers saat, then tarix1, and returns MinValue when both are null; the caller treats
    ''' MinValue as unset.
    ''' </summary>
    Private Function ReadDateTime(primaryValue As Object, fallbackValue As Object) As Date
        If primaryValue IsNot Nothing AndAlso primaryValue IsNot DBNull.Value Then
            Return Convert.ToDateTime(primaryValue)
        End If

        If fallbackValue IsNot Nothing AndAlso fallbackValue IsNot DBNull.Value Then
            Return Convert.ToDateTime(fallbackValue)
        End If

        Return Date.MinValue
    End Function

    ''' <summary>
    ''' Builds "name actionText", adding " - note" when a note exists, then cuts the result to
    ''' MaxNoteLength. Truncation can drop the end of the user note or the separator itself.
    ''' </summary>
    Private Function BuildMovementNote(cashboxName As String, actionText As String, userNote As String) As String
        Dim builder = cashboxName & " " & actionText
        If Not String.IsNullOrWhiteSpace(userNote) Then
            builder &= " - " & userNote
        End If

        If builder.Length <= MaxNoteLength Then
            Return builder
        End If

        Return builder.Substring(0, MaxNoteLength)
    End Function
End Class
