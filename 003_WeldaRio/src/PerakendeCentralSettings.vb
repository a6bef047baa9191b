Imports System.Data.SqlClient

''' <summary>
''' This is an immutable snapshot of one dbo.Ayar row; its values are set only through the
''' constructor's writes to the auto-property backing fields.
''' </summary>
Public NotInheritable Class PerakendeCentralSettings
    Public Sub New(id As Integer, combineProducts As Boolean, differentPaymentEnabled As Boolean)
        _Id = id
        _CombineProducts = combineProducts
        _DifferentPaymentEnabled = differentPaymentEnabled
    End Sub

    Public ReadOnly Property Id As Integer
    Public ReadOnly Property CombineProducts As Boolean
    Public ReadOnly Property DifferentPaymentEnabled As Boolean
End Class

Public NotInheritable Class PerakendeCentralSettingsRepository
    ''' <summary>
    ''' The connection string is supplied per instance, unlike PerakendeSatisAyarRepository, which
    ''' reads My.Settings.
    ''' </summary>
    Private ReadOnly _connectionString As String

    Public Sub New(connectionString As String)
        _connectionString = connectionString
    End Sub

    ''' <summary>
    ''' Returns the lowest-id row. It throws when the table is empty, and NULL flags become False.
    ''' </summary>
    Public Function Load() As PerakendeCentralSettings
        Using connection As New SqlConnection(_connectionString)
            connection.Open()

            Using command As New SqlCommand("SELECT TOP (1) id, perakendetoplama, ferqliodemeaktiv FROM dbo.Ayar ORDER BY id;", connection)
                Return ReadSettings(command)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The original snapshot is the baseline. Only flags the user changed against it are written,
    ''' and the others keep the current database value, so a concurrent change to the other flag
    ''' survives. Example: original False/False, another till sets payment True, this user sets
    ''' combine True; the result is combineValue True, paymentValue True, and only perakendetoplama
    ''' is updated.
    ''' </summary>
    Public Function Save(original As PerakendeCentralSettings, combineProducts As Boolean, differentPaymentEnabled As Boolean) As PerakendeCentralSettings
        ' A missing snapshot or a non-positive id means no settings were loaded, so there is no
        ' row to update.
        If original Is Nothing OrElse original.Id <= 0 Then
            Throw New InvalidOperationException("Mərkəzi satış ayarı yüklənməyib. Ayarları yenidən açın.")
        End If

        Using connection As New SqlConnection(_connectionString)
            connection.Open()

            ' The row is locked by ReadCurrent until commit, so this read-compare-write cannot
            ' interleave with another Save of the same row.
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Dim current As PerakendeCentralSettings = ReadCurrent(connection, transaction, original.Id)
                Dim combineChanged As Boolean = combineProducts <> original.CombineProducts
                Dim paymentChanged As Boolean = differentPaymentEnabled <> original.DifferentPaymentEnabled
                Dim combineValue As Boolean = If(combineChanged, combineProducts, current.CombineProducts)
                Dim paymentValue As Boolean = If(paymentChanged, differentPaymentEnabled, current.DifferentPaymentEnabled)

                Using command = New SqlCommand() With {
                    .Connection = connection,
                    .Transaction = transaction
                }
                    Dim assignments As New List(Of String)()
                    ' A column is skipped when the database already holds the target value. With
                    ' no assignments, no UPDATE runs, but the read-back and commit still happen.
                    If combineChanged AndAlso combineValue <> current.CombineProducts Then
                        assignments.Add("perakendetoplama = @combine")
                        command.Parameters.Add("@combine", SqlDbType.Bit).Value = combineValue
                    End If
                    If paymentChanged AndAlso paymentValue <> current.DifferentPaymentEnabled Then
                        assignments.Add("ferqliodemeaktiv = @payment")
                        command.Parameters.Add("@payment", SqlDbType.Bit).Value = paymentValue
                    End If

                    If assignments.Count > 0 Then
                        ' Column names come only from the fixed strings above; the values travel
                        ' as parameters.
                        command.CommandText = "UPDATE dbo.Ayar SET " & String.Join(", ", assignments.ToArray()) & " WHERE id = @id;"
                        command.Parameters.Add("@id", SqlDbType.Int).Value = original.Id
                        command.ExecuteNonQuery()
                    End If
                End Using

                ' The read-back happens inside the transaction. A mismatch throws before Commit,
                ' and disposing an uncommitted SqlTransaction rolls it back.
                Dim saved As PerakendeCentralSettings = ReadCurrent(connection, transaction, original.Id)
                If saved.CombineProducts <> combineValue OrElse saved.DifferentPaymentEnabled <> paymentValue Then
                    Throw New InvalidOperationException("Mərkəzi satış ayarları bazaya düzgün yazılmadı. Bu hissənin dəyişiklikləri geri qaytarıldı.")
                End If

                transaction.Commit()
                Return saved
            End Using
        End Using
    End Function

    Private Shared Function ReadCurrent(connection As SqlConnection, transaction As SqlTransaction, id As Integer) As PerakendeCentralSettings
        ' UPDLOCK with HOLDLOCK keeps an update lock on the row until the transaction ends,
        ' blocking other Saves that read the same row.
        Using command As New SqlCommand("SELECT id, perakendetoplama, ferqliodemeaktiv FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK) WHERE id = @id;", connection, transaction)
            command.Parameters.Add("@id", SqlDbType.Int).Value = id
            Return ReadSettings(command)
        End Using
    End Function

    ''' <summary>
    ''' Expects the columns in the order id, perakendetoplama, ferqliodemeaktiv. NULL flags map to
    ''' False, and an empty result throws.
    ''' </summary>
    Private Shared Function ReadSettings(command As SqlCommand) As PerakendeCentralSettings
        Using reader As SqlDataReader = command.ExecuteReader()
            If Not reader.Read() Then
                Throw New InvalidOperationException("Mərkəzi satış ayarı tapılmadı. Ayarları yenidən açın; problem qalarsa dəstəyə müraciət edin.")
            End If

            Return New PerakendeCentralSettings(
                reader.GetInt32(0),
                Not reader.IsDBNull(1) AndAlso reader.GetBoolean(1),
                Not reader.IsDBNull(2) AndAlso reader.GetBoolean(2))
        End Using
    End Function
End Class
