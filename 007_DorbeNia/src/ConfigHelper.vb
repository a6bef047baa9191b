Imports System.IO
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Text
Imports Newtonsoft.Json

Module ConfigHelper
    ''' <summary>
    ''' Under CommonApplicationData, so every Windows account on the machine reads and writes the
    ''' same registration file instead of a per-user copy.
    ''' </summary>
    Private ReadOnly BaseDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Mitero")
    Private ReadOnly ConfigPath As String = Path.Combine(BaseDir, "config.bin")

    ' Ensure directory exists and current user has write access (try adding Users modify ACL)
    Private Sub EnsureDirAndAcl()
        ' Any failure here, including CreateDirectory or the probe write, is rethrown as
        ' UnauthorizedAccessException with a localized message naming the folder, which
        ' SaveCredentials and TryGetCredentials pass on to the UI.
        Try
            If Not Directory.Exists(BaseDir) Then
                Directory.CreateDirectory(BaseDir)
            End If

            ' Try to add an ACL that grants Users modify rights (best-effort)
            Try
                Dim di As New DirectoryInfo(BaseDir)
                Dim dirSec As DirectorySecurity = di.GetAccessControl()
                Dim usersSid As New SecurityIdentifier(WellKnownSidType.BuiltinUsersSid, Nothing)
                ' Grants built-in Users Modify with container and object inheritance, so
                ' config.bin written by one account can later be overwritten by another non-admin
                ' account; failures are ignored because the probe below decides.
                Dim rule As New FileSystemAccessRule(usersSid, FileSystemRights.Modify Or FileSystemRights.Synchronize, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow)
                Dim modified As Boolean
                dirSec.ModifyAccessRule(AccessControlModification.Add, rule, modified)
                di.SetAccessControl(dirSec)
            Catch
                ' ignore ACL failures; we'll probe write ability below
            End Try

            ' Probe write capability
            Dim probe As String = Path.Combine(BaseDir, "~perm_test.tmp")
            ' Only an actual write proves access; an existing folder or a granted ACL does not
            ' guarantee it.
            File.WriteAllText(probe, "ok")
            File.Delete(probe)
        Catch ex As Exception
            Dim msg As String = "İcazə xətası: proqram qeydiyyat məlumatını yazmaq üçün " & BaseDir & " qovluğuna daxil ola bilmir." & vbCrLf & vbCrLf & "Lütfən bu qovluğa icazələr təyin edin (məs.: 'Users' qrupuna 'Modify' səlahiyyəti verin) və proqramı Administrator kimi işə salmağı yoxlayın." & vbCrLf & vbCrLf & "Texniki məlumat: " & ex.Message
            Throw New UnauthorizedAccessException(msg, ex)
        End Try
    End Sub

    ' One-time migration from user.config (My.Settings) to common profile file
    Private Sub MigrateFromMySettingsIfNeeded()
        Try
            ' Runs once: as soon as config.bin exists, the old settings are never read again.
            If File.Exists(ConfigPath) Then Return
            Dim u = My.Settings.registerusernames
            Dim p = My.Settings.registerpasswords
            If Not String.IsNullOrEmpty(u) OrElse Not String.IsNullOrEmpty(p) Then
                SaveCredentials(u, p)
                ' Errors from SaveCredentials end in the Catch below, and the settings are cleared only after the
                ' file is confirmed written; otherwise the old values stay for the next attempt.
                If File.Exists(ConfigPath) Then
                    My.Settings.registerusernames = ""
                    My.Settings.registerpasswords = ""
                    My.Settings.Save()
                End If
            End If
        Catch
            ' ignore migration errors
        End Try
    End Sub

    ''' <summary>
    ''' The property names are the JSON keys inside the encrypted file; renaming them makes existing
    ''' files deserialize with empty values.
    ''' </summary>
    Private Class Creds
        Public Property UserName As String
        Public Property Password As String
    End Class

    Public Sub SaveCredentials(user As String, pass As String)
        Try
            EnsureDirAndAcl()
            Dim data = New Creds With {.UserName = user, .Password = pass}
            Dim json = JsonConvert.SerializeObject(data)
            Dim bytes = Encoding.UTF8.GetBytes(json)
            ' LocalMachine scope ties the blob to this machine rather than to a user, so any
            ' account here can decrypt it, and a copy moved to another machine fails to decrypt.
            Dim prot = ProtectedData.Protect(bytes, Nothing, DataProtectionScope.LocalMachine)
            File.WriteAllBytes(ConfigPath, prot)
        Catch ex As UnauthorizedAccessException
            ' bubble up so UI can show a friendly message
            Throw
        Catch ex As Exception
            ' pass the failure on so the caller knows the credentials were not saved
            Throw
        End Try
    End Sub
    Public Function TryGetCredentials(ByRef user As String, ByRef pass As String) As Boolean
        Try
            If Not File.Exists(ConfigPath) Then
                MigrateFromMySettingsIfNeeded()
            End If
            ' If migration could not write the file, its Catch hides the access error, so
            ' EnsureDirAndAcl is called again to surface a permissions problem to the caller
            ' instead of a silent False.
            If Not File.Exists(ConfigPath) Then
                EnsureDirAndAcl()
                If Not File.Exists(ConfigPath) Then Return False
            End If
            Dim prot = File.ReadAllBytes(ConfigPath)
            ' Corrupt data or data from another machine makes Unprotect or deserialization throw,
            ' which the final Catch turns into False.
            Dim json = ProtectedData.Unprotect(prot, Nothing, DataProtectionScope.LocalMachine)
            Dim text = Encoding.UTF8.GetString(json)
            Dim data = JsonConvert.DeserializeObject(Of Creds)(text)
            user = If(data Is Nothing, Nothing, data.UserName)
            pass = If(data Is Nothing, Nothing, data.Password)
            ' The ByRef parameters are assigned even when this returns False, for example a stored
            ' user name with an empty password.
            Return Not String.IsNullOrEmpty(user) AndAlso Not String.IsNullOrEmpty(pass)
        Catch ex As UnauthorizedAccessException
            Throw
        Catch
            Return False
        End Try
    End Function
End Module
