Option Strict On
Option Explicit On
Imports System.IO
Imports System.Text

Partial Public NotInheritable Class DatabaseConnectionConfiguration
    ''' <summary>
    ''' Writes the factory's text to a temp file beside the target and swaps it in, so the target
    ''' holds either the old or the complete new text. With overwrite False an existing target is
    ''' left alone, the factory is never invoked and False comes back; True means the file was
    ''' written.
    ''' </summary>
    Private Shared Function SaveAtomically(ByVal path As String,
                                           ByVal createContent As Func(Of String),
                                           ByVal overwrite As Boolean) As Boolean
        If createContent Is Nothing Then Throw New ArgumentNullException(NameOf(createContent))
        If Not overwrite AndAlso TargetExists(path) Then Return False

        Dim fullPath = IO.Path.GetFullPath(path)
        Dim directoryPath = IO.Path.GetDirectoryName(fullPath)
        If Not String.IsNullOrWhiteSpace(directoryPath) Then Directory.CreateDirectory(directoryPath)

        Dim tempPath = fullPath & "." & Guid.NewGuid().ToString("N") & ".tmp"
        Try
            File.WriteAllText(tempPath, createContent.Invoke(), Encoding.UTF8)
            If TargetExists(fullPath) Then
                If Not overwrite Then Return False
                File.Replace(tempPath, fullPath, Nothing, True)
            Else
                File.Move(tempPath, fullPath)
            End If
            Return True
        Finally
            Try
                If File.Exists(tempPath) Then File.Delete(tempPath)
            Catch
            End Try
        End Try
    End Function
End Class

Partial Public NotInheritable Class FileDatabaseSession
    ''' <summary>
    ''' Runs the first-start step once per session: the factory gets the session's file and
    ''' returns True when it wrote a new one. Later calls return False without calling it.
    ''' </summary>
    Public Function InitializeForStartup(ByVal createInitialConnection As Func(Of String, Boolean)) As Boolean
        If createInitialConnection Is Nothing Then Throw New ArgumentNullException(NameOf(createInitialConnection))
        SyncLock sessionLock
            If startupAttempted Then Return False
            startupAttempted = True
            Return createInitialConnection.Invoke(connectionFile)
        End SyncLock
    End Function

    ''' <summary>
    ''' Nothing or the session's own file gives the connection this session selected on its first
    ''' read. If the file later names another server or catalog, the session refuses it from then
    ''' on (CreateRestartException) instead of mixing two databases. Any other file is read and
    ''' validated without touching the session.
    ''' </summary>
    Public Function GetConnectionString(ByVal path As String) As String
        Dim targetPath = If(String.IsNullOrWhiteSpace(path), connectionFile, IO.Path.GetFullPath(path))
        If Not String.Equals(targetPath, connectionFile, StringComparison.OrdinalIgnoreCase) Then
            Return ValidateConnectionString(readFile.Invoke(targetPath))
        End If

        SyncLock sessionLock
            If restartRequired Then Throw CreateRestartException()
            Dim current As New SqlClient.SqlConnectionStringBuilder(ValidateConnectionString(readFile.Invoke(connectionFile)))
            If selectedConnection Is Nothing Then
                selectedConnection = current
            ElseIf Not selectedConnection.EquivalentTo(current) Then
                restartRequired = True
                Throw CreateRestartException()
            End If
            Return selectedConnection.ConnectionString
        End SyncLock
    End Function
End Class
