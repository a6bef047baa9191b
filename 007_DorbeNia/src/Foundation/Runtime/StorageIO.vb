Option Strict On
Option Explicit On

Imports DorbeNia
Imports System.IO
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Text
Imports System.Threading

Namespace Global.Foundation.Runtime
    ''' <summary>
    ''' Anti-clobber file I/O: named mutex lock, DPAPI machine-scope encryption, atomic write via temp + Replace.
    ''' </summary>
    Friend NotInheritable Class StorageIO

        ''' <summary>
        ''' Name of the cross-process mutex used by ExecuteLocked; the Local\ prefix scopes it to
        ''' the current logon session, so processes in other sessions do not contend on it.
        ''' </summary>
        Private Const GateName As String = "Local\Mitero.Foundation.Runtime.v3"
        ''' <summary>
        ''' Set only after the root directory was created and a probe write succeeded; it is always
        ''' checked together with Directory.Exists, so a directory removed later is recreated and
        ''' probed again.
        ''' </summary>
        Private Shared _directoryReady As Boolean
        Private Shared ReadOnly DirectorySync As New Object

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Creates the root directory, tries to give the built-in Users group modify-style rights,
        ''' and proves it writable with a throwaway file; double-checked locking lets the usual call
        ''' return without taking DirectorySync.
        ''' </summary>
        Friend Shared Sub EnsureDirectory()
            If _directoryReady AndAlso Directory.Exists(RuntimePaths.Root) Then
                Return
            End If

            SyncLock DirectorySync
                If _directoryReady AndAlso Directory.Exists(RuntimePaths.Root) Then
                    Return
                End If

                Try
                    Directory.CreateDirectory(RuntimePaths.Root)
                    TryGrantModify(RuntimePaths.Root)

                    ' The directory can be visible but non-writable for normal users. This probe
                    ' catches that before any protected data is written.
                    Dim probePath = System.IO.Path.Combine(RuntimePaths.Root, ".write-" & Guid.NewGuid().ToString("N") & ".tmp")
                    File.WriteAllText(probePath, "ok", Encoding.ASCII)
                    File.Delete(probePath)
                    _directoryReady = True
                Catch ex As Exception
                    ' A failure in creation, in the permission change's follow-up probe, or in the
                    ' probe delete is rethrown as UnauthorizedAccessException with the user
                    ' guidance text and the original exception kept as inner exception.
                    Dim message = "İcazə xətası: proqram qorunan məlumatı yazmaq üçün " & RuntimePaths.Root &
                                  " qovluğuna daxil ola bilmir." & Environment.NewLine & Environment.NewLine &
                                  "Lütfən qovluğa Users qrupu üçün Modify icazəsi verin və proqramı bir dəfə Administrator olaraq başladın." &
                                  Environment.NewLine & Environment.NewLine & "Texniki məlumat: " & ex.Message
                    Throw New UnauthorizedAccessException(message, ex)
                End Try
            End SyncLock
        End Sub

        ''' <summary>
        ''' Adds an inheritable Allow rule for the Users group so files created beneath the
        ''' directory get the same rights; any failure here is ignored and left for the write probe
        ''' to surface.
        ''' </summary>
        Private Shared Sub TryGrantModify(directoryPath As String)
            Try
                Dim info As New DirectoryInfo(directoryPath)
                Dim security = info.GetAccessControl()
                Dim usersSid As New SecurityIdentifier(WellKnownSidType.BuiltinUsersSid, Nothing)
                Dim rule As New FileSystemAccessRule(
                    usersSid,
                    FileSystemRights.ReadData Or FileSystemRights.WriteData Or FileSystemRights.AppendData Or
                    FileSystemRights.ReadExtendedAttributes Or FileSystemRights.WriteExtendedAttributes Or
                    FileSystemRights.ExecuteFile Or FileSystemRights.ReadAttributes Or FileSystemRights.WriteAttributes Or
                    FileSystemRights.Delete Or FileSystemRights.ReadPermissions Or FileSystemRights.Synchronize,
                    InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit,
                    PropagationFlags.None,
                    AccessControlType.Allow)
                Dim modified As Boolean
                ' ModifyAccessRule merges into the in-memory descriptor only; SetAccessControl
                ' runs only when that merge reports a change, so an existing equivalent rule
                ' causes no write.
                security.ModifyAccessRule(AccessControlModification.Add, rule, modified)
                If modified Then
                    info.SetAccessControl(security)
                End If
            Catch

            End Try
        End Sub

        ''' <summary>
        ''' Runs work while holding the named mutex, waiting up to 15 seconds; the mutex is released
        ''' in Finally even when work throws, and release is reached only after a successful
        ''' acquire.
        ''' </summary>
        Friend Shared Function ExecuteLocked(Of T)(work As Func(Of T)) As T
            Using gate As New Mutex(False, GateName)
                Dim locked As Boolean
                Try
                    locked = gate.WaitOne(TimeSpan.FromSeconds(15))
                Catch ex As AbandonedMutexException
                    ' An abandoned mutex is still acquired by this thread.
                    locked = True
                End Try
                If Not locked Then
                    ' A lock timeout surfaces as IOException so callers can handle it like other
                    ' storage failures.
                    Throw New IOException("Qorunan məlumat başqa proses tərəfindən istifadə olunur.")
                End If

                Try
                    Return work.Invoke()
                Finally
                    gate.ReleaseMutex()
                End Try
            End Using
        End Function

        ''' <summary>
        ''' DPAPI at machine scope: any account on this machine can decrypt, another machine cannot;
        ''' purpose feeds the entropy, so Unprotect must receive the same purpose string used here.
        ''' </summary>
        Friend Shared Function Protect(data As Byte(), purpose As String) As Byte()
            Return ProtectedData.Protect(data, Entropy(purpose), DataProtectionScope.LocalMachine)
        End Function

        Friend Shared Function Unprotect(data As Byte(), purpose As String) As Byte()
            Return ProtectedData.Unprotect(data, Entropy(purpose), DataProtectionScope.LocalMachine)
        End Function

        ''' <summary>
        ''' Entropy is a fixed prefix joined with purpose; changing either makes all previously
        ''' protected data unreadable.
        ''' </summary>
        Private Shared Function Entropy(purpose As String) As Byte()
            Return Encoding.UTF8.GetBytes("Azm|Foundation|v3|" & purpose)
        End Function

        ''' <summary>
        ''' Writes to a uniquely named hidden temp file beside the target, flushes it to disk, then
        ''' swaps it in with File.Replace, or File.Move when no target exists yet, so the target
        ''' holds either the old or the complete new bytes. It does not take the named mutex itself.
        ''' </summary>
        Friend Shared Sub AtomicWrite(targetPath As String, data As Byte(), Optional backupPath As String = Nothing)
            EnsureDirectory()
            ' The temp file sits in the target's directory because File.Replace needs both files
            ' on one volume; the GUID keeps concurrent writers apart, and CreateNew fails rather
            ' than overwrite if a name ever repeated.
            Dim tempPath = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(targetPath), "." & System.IO.Path.GetFileName(targetPath) & "." & Guid.NewGuid().ToString("N") & ".tmp")
            Try
                Using stream As New FileStream(tempPath, FileMode.CreateNew, FileAccess.Write, FileShare.None, 4096, FileOptions.WriteThrough)
                    stream.Write(data, 0, data.Length)
                    ' Flush(True) pushes the bytes through the OS cache before the swap, so a
                    ' crash cannot leave the target pointing at unwritten data.
                    stream.Flush(True)
                End Using
                If File.Exists(targetPath) Then
                    ' backupPath may be Nothing, in which case no backup copy is kept; True
                    ' ignores metadata merge errors during the replace.
                    File.Replace(tempPath, targetPath, backupPath, True)
                Else
                    File.Move(tempPath, targetPath)
                End If
            Finally
                ' Deletes the temp file only when the replace or move did not consume it; cleanup
                ' errors are swallowed so they do not mask the original exception.
                Try
                    If File.Exists(tempPath) Then File.Delete(tempPath)
                Catch

                End Try
            End Try
        End Sub
    End Class
End Namespace
