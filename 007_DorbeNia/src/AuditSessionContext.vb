Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Resolves the current application user's name and writes it into the SQL Server session's
''' CONTEXT_INFO, so database-side code running on the same connection can read who made a change.
''' CurrentAppUserName tries two UI sources in turn and falls back to the Windows account name.
''' SetFor opens a closed connection and leaves it open after writing the name. SetForOpenConnection
''' requires the caller to have opened the connection already.
''' </summary>
Public NotInheritable Class AuditSessionContext
    Private Sub New()
    End Sub

    Public Shared Function CurrentAppUserName() As String
        ' Each UI lookup has its own Try, so an exception while reading one source just moves on
        ' to the next source.
        Try
            Dim value = Convert.ToString(Esasform.BarStaticItem3.Caption).Trim()
            If Not String.IsNullOrWhiteSpace(value) Then Return value
        Catch
        End Try

        Try
            Dim value = Convert.ToString(giris.LookUpEdit1.Text).Trim()
            If Not String.IsNullOrWhiteSpace(value) Then Return value
        Catch
        End Try

        Return Environment.UserName
    End Function

    Public Shared Sub SetFor(connection As SqlConnection)
        If connection Is Nothing Then Throw New ArgumentNullException(NameOf(connection))

        ' A connection opened here stays open so later work on it keeps the context; it is closed
        ' again only if writing the context fails. A connection passed in open always stays open.
        Dim shouldClose = connection.State <> ConnectionState.Open
        If shouldClose Then connection.Open()
        Try
            SetForOpenConnection(connection)
        Catch
            If shouldClose Then connection.Close()
            Throw
        End Try
    End Sub

    Public Shared Sub SetForOpenConnection(connection As SqlConnection)
        If connection Is Nothing Then Throw New ArgumentNullException(NameOf(connection))
        If connection.State <> ConnectionState.Open Then
            Throw New InvalidOperationException("Audit session context ucun SQL connection aciq olmalidir.")
        End If

        Using command As New SqlCommand("DECLARE @AuditContext varbinary(128) = CONVERT(varbinary(128), @AppUserName); SET CONTEXT_INFO @AuditContext;", connection)
            command.Parameters.Add("@AppUserName", SqlDbType.NVarChar, 128).Value = CurrentAppUserName()
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class
