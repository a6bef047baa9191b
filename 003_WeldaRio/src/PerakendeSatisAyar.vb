Imports System.Data.SqlClient

''' <summary>
''' Holds the two stock-sale flags that are stored both in My.Settings and in the first row of
''' dbo.Ayar.
''' </summary>
Public Class PerakendeSatisAyar
    Public Property BitenMehsul As Boolean
    Public Property MiqdarQaliq As Boolean
End Class

''' <summary>
''' This class has shared members only; the private constructor prevents instances.
''' </summary>
Public NotInheritable Class PerakendeSatisAyarRepository
    Private Const AyarTable As String = "dbo.Ayar"
    Private Const BitenMehsulColumn As String = "bitenmehsul"
    Private Const MiqdarQaliqColumn As String = "miqdarqaliq"

    Private Sub New()
    End Sub

    ''' <summary>
    ''' The result starts from the local My.Settings values, and each non-NULL column of the
    ''' lowest-id dbo.Ayar row overrides one of them. Example: local bitenmehsul True, row
    ''' bitenmehsul NULL and miqdarqaliq False gives True/False, and the NULL column is then seeded
    ''' with True.
    ''' </summary>
    Public Shared Function Load() As PerakendeSatisAyar
        Dim legacyBitenMehsul As Boolean = My.Settings.bitenmehsul
        Dim legacyMiqdarQaliq As Boolean = My.Settings.miqdarqaliq
        Dim result As New PerakendeSatisAyar With {
            .BitenMehsul = legacyBitenMehsul,
            .MiqdarQaliq = legacyMiqdarQaliq
        }

        Try
            Using connection As New SqlConnection(My.Settings.datamagazaConnectionString)
                connection.Open()

                ' If the table or either column is missing, the local values are returned and
                ' nothing is written to the server.
                If Not HasRequiredColumns(connection) Then
                    Return result
                End If

                ' An empty table gets one row built from the local values, so the SELECT below
                ' always finds a row.
                EnsureAyarRow(connection, legacyBitenMehsul, legacyMiqdarQaliq)

                Using command As New SqlCommand("SELECT TOP (1) bitenmehsul, miqdarqaliq FROM dbo.Ayar ORDER BY id;", connection)
                    Using reader As SqlDataReader = command.ExecuteReader()
                        If reader.Read() Then
                            Dim bitenMehsulIsNull As Boolean = reader.IsDBNull(0)
                            Dim miqdarQaliqIsNull As Boolean = reader.IsDBNull(1)

                            If Not bitenMehsulIsNull Then
                                result.BitenMehsul = reader.GetBoolean(0)
                            End If

                            If Not miqdarQaliqIsNull Then
                                result.MiqdarQaliq = reader.GetBoolean(1)
                            End If

                            ' The reader must be closed before SeedMissingValues runs a second
                            ' command, because a SqlConnection without MARS allows only one open
                            ' reader.
                            reader.Close()

                            If bitenMehsulIsNull OrElse miqdarQaliqIsNull Then
                                ' Only NULL columns are filled, using the local values that the
                                ' result already holds for those columns.
                                SeedMissingValues(connection, legacyBitenMehsul, legacyMiqdarQaliq)
                            End If
                        End If
                    End Using
                End Using
            End Using
        Catch
            ' Any failure, such as no server, a bad cast or a SQL error, falls back silently to
            ' the local values, so Load never throws for database problems.
            Return result
        End Try

        Return result
    End Function

    ''' <summary>
    ''' The local copy is written first, so the values survive even when the server is unreachable
    ''' or the schema is old. Unlike Load, database exceptions reach the caller after the local save
    ''' has already happened.
    ''' </summary>
    Public Shared Sub Save(bitenMehsul As Boolean, miqdarQaliq As Boolean)
        SaveLocalFallback(bitenMehsul, miqdarQaliq)

        Using connection As New SqlConnection(My.Settings.datamagazaConnectionString)
            connection.Open()

            ' With the old schema the save ends here, with only the local copy updated.
            If Not HasRequiredColumns(connection) Then
                Return
            End If

            ' If this inserts the row, it already holds the new values and the UPDATE below
            ' rewrites the same values.
            EnsureAyarRow(connection, bitenMehsul, miqdarQaliq)

            ' The UPDATE targets the lowest id, which is the same row that Load reads.
            Using command As New SqlCommand("UPDATE dbo.Ayar SET bitenmehsul = @bitenmehsul, miqdarqaliq = @miqdarqaliq " &
                                        "WHERE id = (SELECT TOP (1) id FROM dbo.Ayar ORDER BY id);", connection)
                command.Parameters.Add("@bitenmehsul", SqlDbType.Bit).Value = bitenMehsul
                command.Parameters.Add("@miqdarqaliq", SqlDbType.Bit).Value = miqdarQaliq
                Dim affectedRows As Integer = command.ExecuteNonQuery()

                ' Any affected count other than exactly one is treated as a failed save.
                If affectedRows <> 1 Then
                    Throw New InvalidOperationException("Stok ayarları üçün yenilənən Ayar sətri: " & affectedRows.ToString())
                End If
            End Using

            ' The values are read back on the same connection to confirm that the server stored
            ' them.
            VerifySavedValues(connection, bitenMehsul, miqdarQaliq)
        End Using
    End Sub

    Private Shared Sub VerifySavedValues(connection As SqlConnection, expectedBitenMehsul As Boolean, expectedMiqdarQaliq As Boolean)
        Using command As New SqlCommand("SELECT TOP (1) bitenmehsul, miqdarqaliq FROM dbo.Ayar ORDER BY id;", connection)
            Using reader As SqlDataReader = command.ExecuteReader()
                If Not reader.Read() Then
                    Throw New InvalidOperationException("Stok ayarları geri oxunmadı.")
                End If

                ' A NULL in either column counts as a mismatch for bitenmehsul.
                Dim bitenMehsulMatches As Boolean = Not reader.IsDBNull(0) AndAlso Not reader.IsDBNull(1) AndAlso
                                                  reader.GetBoolean(0) = expectedBitenMehsul
                Dim miqdarQaliqMatches As Boolean = reader.GetBoolean(1) = expectedMiqdarQaliq

                If Not bitenMehsulMatches OrElse Not miqdarQaliqMatches Then
                    Throw New InvalidOperationException("Stok ayarları bazaya düzgün yazılmadı.")
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The values are written to My.Settings and saved through the settings provider before any
    ''' server work starts.
    ''' </summary>
    Private Shared Sub SaveLocalFallback(bitenMehsul As Boolean, miqdarQaliq As Boolean)
        My.Settings.bitenmehsul = bitenMehsul
        My.Settings.miqdarqaliq = miqdarQaliq
        My.Settings.Save()

        If My.Settings.bitenmehsul <> bitenMehsul OrElse
           My.Settings.miqdarqaliq <> miqdarQaliq Then
            Throw New InvalidOperationException("Stok ayarları lokal ayar faylına yazılmadı.")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when dbo.Ayar exists as a user table and both columns exist; COL_LENGTH
    ''' returns NULL for a missing column.
    ''' </summary>
    Private Shared Function HasRequiredColumns(connection As SqlConnection) As Boolean
        Using command As New SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL AND " &
                                    "COL_LENGTH(N'dbo.Ayar', N'bitenmehsul') IS NOT NULL AND " &
                                    "COL_LENGTH(N'dbo.Ayar', N'miqdarqaliq') IS NOT NULL THEN 1 ELSE 0 END;", connection)
            Return Convert.ToInt32(command.ExecuteScalar()) = 1
        End Using
    End Function

    ''' <summary>
    ''' The IF NOT EXISTS guard inserts only into an empty table, so an existing row is never
    ''' duplicated or changed here.
    ''' </summary>
    Private Shared Sub EnsureAyarRow(connection As SqlConnection, bitenMehsul As Boolean, miqdarQaliq As Boolean)
        Using command As New SqlCommand("IF NOT EXISTS (SELECT 1 FROM dbo.Ayar) " &
                                    "BEGIN " &
                                    "INSERT INTO dbo.Ayar (bitenmehsul, miqdarqaliq) VALUES (@bitenmehsul, @miqdarqaliq); " &
                                    "END;", connection)
            command.Parameters.Add("@bitenmehsul", SqlDbType.Bit).Value = bitenMehsul
            command.Parameters.Add("@miqdarqaliq", SqlDbType.Bit).Value = miqdarQaliq
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The CASE expressions keep every non-NULL value, so only NULL columns of the lowest-id row
    ''' are replaced.
    ''' </summary>
    Private Shared Sub SeedMissingValues(connection As SqlConnection, bitenMehsul As Boolean, miqdarQaliq As Boolean)
        Using command As New SqlCommand("UPDATE dbo.Ayar " &
                                    "SET bitenmehsul = CASE WHEN bitenmehsul IS NULL THEN @bitenmehsul ELSE bitenmehsul END, " &
                                    "miqdarqaliq = CASE WHEN miqdarqaliq IS NULL THEN @miqdarqaliq ELSE miqdarqaliq END " &
                                    "WHERE id = (SELECT TOP (1) id FROM dbo.Ayar ORDER BY id);", connection)
            command.Parameters.Add("@bitenmehsul", SqlDbType.Bit).Value = bitenMehsul
            command.Parameters.Add("@miqdarqaliq", SqlDbType.Bit).Value = miqdarQaliq
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class
