Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Shared-only helper for the product audit switch in dbo.Ayar; both methods open their own
''' connection and check the column exists first.
''' </summary>
Public NotInheritable Class MehsulAuditLogSettingsService
    Private Const ColumnName As String = "mehsulauditlogaktiv"

    Private Sub New()
    End Sub

    Public Shared Function TryLoadEnabled(ByRef enabled As Boolean, ByRef unavailableReason As String) As Boolean
        ' Defaults to enabled: if the table is empty or the value is NULL, the method returns True
        ' with enabled still True.
        enabled = True
        unavailableReason = ""

        Try
            Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
                connection.Open()

                ' A missing column gives a False return with a reason instead of an exception, so
                ' the caller can warn rather than fail.
                If Not ColumnExists(connection) Then
                    unavailableReason = "Məhsul audit log ayarı hələ migrasiya olunmayıb."
                    Return False
                End If

                ' Only the lowest-id row is read, so the result stays the same when several rows
                ' exist.
                Using command As New SqlCommand(
                    "SELECT TOP (1) mehsulauditlogaktiv FROM dbo.Ayar ORDER BY id;",
                    connection)
                    Dim raw As Object = command.ExecuteScalar()
                    If raw IsNot Nothing AndAlso raw IsNot DBNull.Value Then
                        enabled = Convert.ToBoolean(raw)
                    End If
                End Using
            End Using

            Return True
        Catch ex As Exception
            unavailableReason = ex.Message
            Return False
        End Try
    End Function

    Public Shared Sub SaveEnabled(enabled As Boolean)
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            ' Unlike the read, a missing column throws here, and database errors also reach the
            ' caller.
            If Not ColumnExists(connection) Then
                Throw New InvalidOperationException("Məhsul audit log ayarı hələ migrasiya olunmayıb.")
            End If

            ' The UPDATE has no WHERE, so every row gets the value; on an empty table a single row
            ' is inserted.
            Using command As New SqlCommand(
                vbLf &
                "IF EXISTS (SELECT 1 FROM dbo.Ayar)" & vbLf &
                "BEGIN" & vbLf &
                "    UPDATE dbo.Ayar" & vbLf &
                "    SET mehsulauditlogaktiv = @Enabled;" & vbLf &
                "END" & vbLf &
                "ELSE" & vbLf &
                "BEGIN" & vbLf &
                "    INSERT INTO dbo.Ayar (mehsulauditlogaktiv)" & vbLf &
                "    VALUES (@Enabled);" & vbLf &
                "END" & vbLf,
                connection)
                command.Parameters.Add("@Enabled", SqlDbType.Bit).Value = enabled
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' COL_LENGTH gives NULL when the table or column is absent, so any non-null result means the
    ''' column exists.
    ''' </summary>
    Private Shared Function ColumnExists(connection As SqlConnection) As Boolean
        Using command As New SqlCommand(
            "SELECT COL_LENGTH(N'dbo.Ayar', @ColumnName);",
            connection)
            command.Parameters.Add("@ColumnName", SqlDbType.NVarChar, 128).Value = ColumnName
            Dim result As Object = command.ExecuteScalar()
            Return result IsNot Nothing AndAlso result IsNot DBNull.Value
        End Using
    End Function
End Class
