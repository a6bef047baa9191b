Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Newtonsoft.Json

''' <summary>
''' Configuration yardımçısı — DPAPI (LocalMachine) istifadə edərək credential-lər faylda saxlanılır.
''' Fayl path: %CommonAppData%\Mitero\config.bin
''' Təmin edir ki, qovluq üçün Users qrupuna Modify icazəsi təyin olunsun.
''' </summary>
Friend Module ConfigHelper

    ''' <summary>
    ''' The shape is serialized to JSON before encryption, so the property names become the stored
    ''' keys.
    ''' </summary>
    Private Class Creds
        Public Property UserName As String
        Public Property Password As String
    End Class

    ''' <summary>
    ''' The folder sits under the machine-wide common application data folder, so every local
    ''' account resolves the same path.
    ''' </summary>
    Private ReadOnly BaseDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Mitero")
    ''' <summary>
    ''' Whether this file exists decides whether migration runs and whether reading can proceed.
    ''' </summary>
    Private ReadOnly ConfigPath As String = Path.Combine(BaseDir, "config.bin")

    ''' <summary>
    ''' Lazım olduqda qovluğu yaradır və BuiltinUsers üçün minimal modify icazələrini təyin edir.
    ''' Uğursuzluqda aydın exception atır.
    ''' </summary>
    Private Sub EnsureDirAndAcl()
        ' Any failure in this block is rethrown as UnauthorizedAccessException with a readable
        ' message, and both public methods let that type through to callers.
        Try
            If Not Directory.Exists(BaseDir) Then
                Directory.CreateDirectory(BaseDir)
            End If

            ' Set ACLs to allow Users to modify files in this folder
            Try
                Dim di = New DirectoryInfo(BaseDir)
                Dim ds = di.GetAccessControl()

                Dim builtinUsers = New SecurityIdentifier(WellKnownSidType.BuiltinUsersSid, Nothing)
                ' The inheritance flags make files created later in the folder, including
                ' config.bin, inherit Modify for the Users group.
                Dim modifyRule = New FileSystemAccessRule(builtinUsers, FileSystemRights.Modify Or FileSystemRights.Synchronize, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow)
                Dim modified As Boolean
                ' The Add mode merges this rule into the existing rules instead of replacing them.
                ds.ModifyAccessRule(AccessControlModification.Add, modifyRule, modified)
                di.SetAccessControl(ds)
            Catch
                ' ignore; may fail if not elevated
            End Try

            ' quick test write
            Dim tmp = Path.Combine(BaseDir, "~perm_test.tmp")
            ' Writing and deleting a test file checks real write access even when the ACL step
            ' failed silently, and failure here produces the permission exception.
            File.WriteAllText(tmp, "ok")
            File.Delete(tmp)
        Catch ex As Exception
            ' Unified user-friendly message and exception type
            Dim msg As String = "İcazə xətası: proqram qeydiyyat məlumatını yazmaq üçün " & BaseDir & " qovluğuna daxil ola bilmir." & vbCrLf & vbCrLf &
                                "Lütfən bu qovluğa icazələr təyin edin (məs.: 'Users' qrupuna 'Modify' səlahiyyəti verin) və proqramı Administrator kimi işə salmağı yoxlayın." & vbCrLf & vbCrLf &
                                "Texniki məlumat: " & ex.Message
            ' Throw a specific exception that callers can catch if needed
            Throw New UnauthorizedAccessException(msg, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Köhnə My.Settings-də saxlanmış qeydiyyat məlumatını avtomatik köçürür (əgər config faylı yoxdursa).
    ''' Niyə: istifadəçi xəbərdarlığı olmadan avtomatik migrasiya lazımdır.
    ''' </summary>
    Private Sub MigrateFromMySettingsIfNeeded()
        Try
            ' An existing store is never overwritten with values from the old settings.
            If File.Exists(ConfigPath) Then Return
            ' check user settings
            If Not String.IsNullOrEmpty(My.Settings.registerusernames) OrElse Not String.IsNullOrEmpty(My.Settings.registerpasswords) Then
                ' SaveCredentials throws on write errors, and any exception is absorbed by this
                ' method's untyped Catch; the file check below confirms the save succeeded.
                SaveCredentials(My.Settings.registerusernames, My.Settings.registerpasswords)
                ' only clear old settings if save succeeded
                If File.Exists(ConfigPath) Then
                    My.Settings.registerusernames = ""
                    My.Settings.registerpasswords = ""
                    My.Settings.Save()
                End If
            End If
        Catch
            ' migration best-effort — don't fail app
        End Try
    End Sub

    ''' <summary>
    ''' Məlumatları LocalMachine kontekstində DPAPI ilə şifrələyib fayla yazır.
    ''' Eyni çağırışda qovluq yaradılır və icazələr təyin edilir.
    ''' </summary>
    Public Sub SaveCredentials(user As String, pass As String)
        Try
            ' This must run before writing; a permission failure stops the save here.
            EnsureDirAndAcl()

            Dim obj As New Creds With {.UserName = user, .Password = pass}
            Dim json = JsonConvert.SerializeObject(obj)
            Dim bytes = Encoding.UTF8.GetBytes(json)

            ' LocalMachine scope lets any account on this machine decrypt the data. No extra
            ' entropy is used, so Unprotect must also pass Nothing.
            Dim protectedBytes = ProtectedData.Protect(bytes, Nothing, DataProtectionScope.LocalMachine)
            ' The whole file is replaced on every save.
            File.WriteAllBytes(ConfigPath, protectedBytes)
        Catch ex As UnauthorizedAccessException
            ' already mapped in EnsureDirAndAcl; rethrow so callers can show prompt
            Throw
        Catch
            ' other write errors propagate so callers know the save did not happen
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Əgər config faylı varsa — onu decrypt edib istifadəçi adı və parolunu çıxarır.
    ''' Əgər fayl yoxdursa və köhnə My.Settings dəyərləri varsa, avtomatik migrasiya edir.
    ''' </summary>
    Public Function TryGetCredentials(ByRef user As String, ByRef pass As String) As Boolean
        Try
            If Not File.Exists(ConfigPath) Then
                ' try automatic migration once
                MigrateFromMySettingsIfNeeded()
            End If

            ' If migration produced nothing, EnsureDirAndAcl still runs so a permission problem is
            ' raised even when no credentials are stored, and the method then returns False.
            If Not File.Exists(ConfigPath) Then
                EnsureDirAndAcl()
                If Not File.Exists(ConfigPath) Then Return False
            End If

            Dim encrypted = File.ReadAllBytes(ConfigPath)
            ' The scope and entropy must match Protect; corrupt data or data from another machine
            ' throws and ends in False below.
            Dim unprotected = ProtectedData.Unprotect(encrypted, Nothing, DataProtectionScope.LocalMachine)
            Dim json = Encoding.UTF8.GetString(unprotected)

            ' The null-conditional access covers a payload that deserializes to Nothing.
            Dim obj = JsonConvert.DeserializeObject(Of Creds)(json)
            user = If(obj?.UserName, Nothing)
            pass = If(obj?.Password, Nothing)
            ' Both values are assigned even when the result is False; for example, a stored user
            ' "a" with an empty password sets user to "a" and returns False.
            Return Not String.IsNullOrEmpty(user) AndAlso Not String.IsNullOrEmpty(pass)
        Catch ex As UnauthorizedAccessException
            ' rethrow so UI can prompt/force admin
            Throw
        Catch
            ' Read, decrypt or JSON failures all give False, and if they happen before assignment,
            ' user and pass keep the values the caller passed in.
            Return False
        End Try
    End Function

End Module
