Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text

Friend NotInheritable Class LicenseDatabaseSyncService
    Private Shared ReadOnly EncryptionEntropy As Byte() = Encoding.UTF8.GetBytes("ENTROPY_PLACEHOLDER")

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Writes the licence holder and the encrypted end date to the database. It stops quietly
    ''' unless the snapshot is complete and active, its node key equals the current one, the title
    ''' is non-blank and an end date is found. Every exception is swallowed, so a failed sync leaves
    ''' the table as it was and the caller learns nothing.
    ''' </summary>
    Public Shared Sub SyncCurrentLicense()
        Try
            Dim snapshot = Foundation.Runtime.NodeVault.LoadSnapshot()
            If snapshot Is Nothing OrElse snapshot.Policy Is Nothing OrElse snapshot.Account Is Nothing Then Exit Sub
            If Not snapshot.Active Then Exit Sub
            If Not Object.Equals(snapshot.NodeKey, Foundation.Runtime.NodeVault.GetNodeKey()) Then Exit Sub

            Dim title As String = Convert.ToString(snapshot.Account.Title).Trim()
            If String.IsNullOrWhiteSpace(title) Then Exit Sub

            Dim endDate As Date = GetLicenseEndDate(snapshot)
            ' A Date compared with Nothing tests for its default value, which GetLicenseEndDate
            ' returns when neither source has a date.
            If endDate = Nothing Then Exit Sub

            SyncToDatabase(title, EncryptEndDate(endDate.Date))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Tries the packet's own ValidUntil first, then the policy's. Each read sits in its own Try,
    ''' so a throw on the first still lets the second be read.
    ''' </summary>
    Private Shared Function GetLicenseEndDate(licanceData As Foundation.Runtime.RuntimePacket) As Date
        Try
            If licanceData.ValidUntil <> Nothing Then Return licanceData.ValidUntil
        Catch
        End Try

        Try
            If licanceData.Policy.ValidUntil <> Nothing Then Return licanceData.Policy.ValidUntil
        Catch
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' The date is formatted as invariant "yyyy-MM-dd" and protected with DPAPI at machine scope
    ''' with the fixed entropy. Only the same machine, given the same entropy, can decrypt it.
    ''' Base64 makes the result storable in the text column.
    ''' </summary>
    Private Shared Function EncryptEndDate(endDate As Date) As String
        Dim plainText As String = endDate.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(plainText)
        Dim cipher As Byte() = ProtectedData.Protect(bytes, EncryptionEntropy, DataProtectionScope.LocalMachine)
        Return Convert.ToBase64String(cipher)
    End Function

    Private Shared Sub SyncToDatabase(title As String, encryptedEndDate As String)
        Dim connectionString As String = DbConnectionStore.ReadConnectionString(Nothing, False)

        Using con As New SqlConnection(connectionString)
            ' The batch does nothing if the table is missing. It inserts when the table is empty.
            ' Otherwise it updates the lowest id and deletes every other row, so one licence row
            ' remains.
            Using command As New SqlCommand("
IF OBJECT_ID('dbo.lisenziya', 'U') IS NULL
    RETURN;

DECLARE @id int;

SELECT TOP (1) @id = id
FROM dbo.lisenziya
ORDER BY id;

IF @id IS NULL
BEGIN
    INSERT INTO dbo.lisenziya (title, sontarix)
    VALUES (@title, @sontarix);
END
ELSE
BEGIN
    UPDATE dbo.lisenziya
    SET title = @title,
        sontarix = @sontarix
    WHERE id = @id;

    DELETE FROM dbo.lisenziya
    WHERE id <> @id;
END", con)
                ' The parameter sizes are 255 for the title and 512 for the Base64 text.
                command.Parameters.Add("@title", SqlDbType.NVarChar, 255).Value = title
                command.Parameters.Add("@sontarix", SqlDbType.NVarChar, 512).Value = encryptedEndDate
                con.Open()
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
