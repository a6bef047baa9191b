Imports System.Data.SqlClient

''' <summary>
''' Carries the failing field alongside the message, so a caller can tell whether the user name or
''' the PIN input caused the failure.
''' </summary>
Friend NotINheritable Class UserIdentityValidationException
    Inherits Exception

    Public Sub New(field As UserIdentityField, message As String)
        MyBase.New(message)
        Me.Field = field
    End Sub

    Public ReadOnly Property Field As UserIdentityField
End Class

''' <summary>
''' Holds the trimmed user name and PIN that ValidateForSave returns once every check has passed.
''' </summary>
Friend NotINheritable Class NormalizedUserIdentity
    Public Sub New(userName As String, pinCode As String)
        Me.UserName = userName
        Me.PinCode = pinCode
    End Sub

    Public ReadOnly Property UserName As String
    Public ReadOnly Property PinCode As String
End Class

Friend NotINheritable Class UserIdentityValidator
    Private Const MaximumUserNameLength As Integer = 100
    Private Const MaximumPinLength As Integer = 10

    ''' <summary>
    ''' The private constructor means the class is only used through its shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Checks run cheapest first and stop at the first failure: trim both values, reject an empty
    ''' name, enforce both length limits, then query the database. Pass Nothing as currentUserId for
    ''' a new user; otherwise that row is excluded, so a user can keep its own name and PIN.
    ''' </summary>
    Public Shared Function ValidateForSave(userName As String, pinCode As String, currentUserId As Integer?) As NormalizedUserIdentity
        Dim normalizedUserName = Normalize(userName)
        Dim normalizedPin = Normalize(pinCode)

        If normalizedUserName.Length = 0 Then
            Throw New UserIdentityValidationException(UserIdentityField.UserName, "İstifadəçi adı mütləq qeyd olunmalıdır.")
        End If

        If normalizedUserName.Length > MaximumUserNameLength Then
            Throw New UserIdentityValidationException(
                UserIdentityField.UserName,
                $"İstifadəçi adı {MaximumUserNameLength} simvoldan uzun ola bilməz.")
        End If

        ' An empty PIN is allowed, so the PIN has only an upper limit.
        If normalizedPin.Length > MaximumPinLength Then
            Throw New UserIdentityValidationException(
                UserIdentityField.PinCode,
                $"PIN kod ən çox {MaximumPinLength} simvoldan ibarət ola bilər.")
        End If

        ' The database check runs only after the local checks pass, so invalid input never opens a
        ' connection. The length checks also keep the values within the parameter sizes set in
        ' EnsureIdentityIsUnique.
        EnsureIdentityIsUnique(normalizedUserName, normalizedPin, currentUserId)
        Return New NormalizedUserIdentity(normalizedUserName, normalizedPin)
    End Function

    ''' <summary>
    ''' Returns Nothing when no SqlException is found or no error number is recognised, so the
    ''' caller knows to keep the original exception.
    ''' </summary>
    Public Shared Function TryTranslateDatabaseException(exception As Exception) As UserIdentityValidationException
        Dim sqlException = FindSqlException(exception)
        If sqlException Is Nothing Then
            Return Nothing
        End If

        ' The first recognised error in the collection decides the result.
        For Each sqlError As SqlError In sqlException.Errors
            Select Case sqlError.Number
                Case 51181
                    Return New UserIdentityValidationException(UserIdentityField.UserName, "İstifadəçi adı mütləq qeyd olunmalıdır.")
                Case 51182
                    Return DuplicateUserNameException()
                Case 51183
                    Return DuplicatePinException()
                ' These are SQL Server's duplicate-key error numbers. The index name is matched in
                ' the message text, ignoring case, and the PIN index is checked first. If neither
                ' name appears, the loop moves on to the next error.
                Case 2601, 2627
                    Dim message = If(sqlError.Message, String.Empty)
                    If message.IndexOf("UX_istifadeciler_pinkod", StringComparison.OrdinalIgnoreCase) >= 0 Then
                        Return DuplicatePinException()
                    End If

                    If message.IndexOf("UX_istifadeciler_istifadeci", StringComparison.OrdinalIgnoreCase) >= 0 Then
                        Return DuplicateUserNameException()
                    End If
            End Select
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Stored values are trimmed and lowercased, so the comparison ignores case and padding. TOP
    ''' (1) with the ORDER BY makes a name clash (1) win over a PIN clash (2). Stored " Anna " with
    ''' PIN "1234" and input "anna"/"1234" gives 1, so the name error is raised.
    ''' </summary>
    Private Shared Sub EnsureIdentityIsUnique(userName As String, pinCode As String, currentUserId As Integer?)
        Using connection As New SqlConnection(My.Settings.datamagazaConnectionString),
              command As New SqlCommand("SELECT TOP (1) CASE WHEN LOWER(LTRIM(RTRIM(ISNULL(istifadeci, N'')))) = LOWER(@UserName) THEN 1 ELSE 2 END AS ConflictType FROM dbo.istifadeciler WHERE (@CurrentUserId IS NULL OR id <> @CurrentUserId) AND (LOWER(LTRIM(RTRIM(ISNULL(istifadeci, N'')))) = LOWER(@UserName) OR (@PinCode IS NOT NULL AND LOWER(LTRIM(RTRIM(ISNULL(pinkod, N'')))) = LOWER(@PinCode))) ORDER BY CASE WHEN LOWER(LTRIM(RTRIM(ISNULL(istifadeci, N'')))) = LOWER(@UserName) THEN 1 ELSE 2 END;", connection)

            command.Parameters.Add("@UserName", SqlDbType.NVarChar, MaximumUserNameLength).Value = userName
            ' An empty PIN is sent as DBNull, so "@PinCode IS NOT NULL" skips the PIN comparison
            ' and users with blank PINs never clash with each other.
            command.Parameters.Add("@PinCode", SqlDbType.NVarChar, MaximumPinLength).Value =
                If(pinCode.Length = 0, CObj(DBNull.Value), pinCode)
            ' A null id makes "@CurrentUserId IS NULL" true, so no row is excluded.
            command.Parameters.Add("@CurrentUserId", SqlDbType.Int).Value =
                If(currentUserId.HasValue, CObj(currentUserId.Value), DBNull.Value)

            connection.Open()
            Dim conflictType = command.ExecuteScalar()
            ' No row returned means no conflict.
            If conflictType Is Nothing OrElse conflictType Is DBNull.Value Then
                Return
            End If

            If Convert.ToInt32(conflictType) = 1 Then
                Throw DuplicateUserNameException()
            End If

            Throw DuplicatePinException()
        End Using
    End Sub

    Private Shared Function DuplicateUserNameException() As UserIdentityValidationException
        Return New UserIdentityValidationException(
            UserIdentityField.UserName,
            "Bu istifadəçi adı artıq mövcuddur. Başqa istifadəçi adı yazın.")
    End Function

    Private Shared Function DuplicatePinException() As UserIdentityValidationException
        Return New UserIdentityValidationException(
            UserIdentityField.PinCode,
            "Bu PIN kod artıq başqa istifadəçiyə təyin olunub. Başqa PIN kod yazın və ya sahəni boş saxlayın.")
    End Function

    ''' <summary>
    ''' Null becomes an empty string, so the later Length checks never meet Nothing.
    ''' </summary>
    Private Shared Function Normalize(value As String) As String
        Return (If(value, String.Empty)).Trim()
    End Function

    ''' <summary>
    ''' Starts with the passed exception itself, then follows InnerException and returns the first
    ''' SqlException it finds.
    ''' </summary>
    Private Shared Function FindSqlException(exception As Exception) As SqlException
        Dim current = exception
        While current IsNot Nothing
            Dim sqlException = TryCast(current, SqlException)
            If sqlException IsNot Nothing Then
                Return sqlException
            End If

            current = current.InnerException
        End While

        Return Nothing
    End Function
End Class
