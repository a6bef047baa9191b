Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Pairs a source path with the path of a local copy; disposing deletes that local copy once.
''' </summary>
Friend NotInheritable Class ExcelImportFileSnapshot
    Implements IDisposable

    ''' <summary>
    ''' 128 KB buffer size passed to every read stream this class opens.
    ''' </summary>
    Private Const CopyBufferSize As Integer = 128 * 1024
    Private Const MaximumAttempts As Integer = 4

    ''' <summary>
    ''' Set on the first Dispose so the delete runs only once.
    ''' </summary>
    Private _disposed As Boolean

    Private Sub New(sourceFilePath As String, localFilePath As String)
        _SourcePath = sourceFilePath
        _LocalPath = localFilePath
    End Sub

    Public ReadOnly Property SourcePath As String
    Public ReadOnly Property LocalPath As String

    ''' <summary>
    ''' Copies the workbook to a temporary file so it can be read while Excel still holds it open.
    ''' A sharing violation is retried up to MaximumAttempts times; what still fails is raised as
    ''' ExcelImportFileAccessException with its cause.
    ''' </summary>
    Public Shared Function Create(sourceFilePath As String) As ExcelImportFileSnapshot
        If Not File.Exists(sourceFilePath) Then
            Throw New ExcelImportFileAccessException("Fayl tapılmadı: " & sourceFilePath, ExcelImportFileAccessFailure.NotFound)
        End If

        Dim localFilePath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & Path.GetExtension(sourceFilePath))
        For attempt = 1 To MaximumAttempts
            Try
                Using source = OpenSourceStream(sourceFilePath),
                      target = New FileStream(localFilePath, FileMode.Create, FileAccess.Write, FileShare.None, CopyBufferSize)
                    source.CopyTo(target, CopyBufferSize)
                End Using
                Return New ExcelImportFileSnapshot(sourceFilePath, localFilePath)
            Catch ex As UnauthorizedAccessException
                SafeDelete(localFilePath)
                Throw New ExcelImportFileAccessException("Fayla giriş icazəsi yoxdur: " & sourceFilePath, ExcelImportFileAccessFailure.AccessDenied, ex)
            Catch ex As IOException When IsSharingViolation(ex) AndAlso attempt < MaximumAttempts
                SafeDelete(localFilePath)
                Threading.Thread.Sleep(250 * attempt)
            Catch ex As IOException When IsSharingViolation(ex)
                SafeDelete(localFilePath)
                Throw New ExcelImportFileAccessException("Fayl başqa proqram tərəfindən istifadə olunur. Faylı bağlayıb yenidən cəhd edin.", ExcelImportFileAccessFailure.Locked, ex)
            End Try
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Tries the path as given, and on an IOException retries once in extended-length form; if that
    ''' form equals the input, the first exception is rethrown, and otherwise a failure of the retry
    ''' propagates.
    ''' </summary>
    Private Shared Function OpenSourceStream(sourceFilePath As String) As FileStream
        Try
            Return CreateReadStream(sourceFilePath)
        Catch ex As IOException
            Dim extendedPath = ToExtendedLengthPath(sourceFilePath)
            If String.Equals(extendedPath, sourceFilePath, StringComparison.Ordinal) Then Throw

            Try
                Return CreateReadStream(extendedPath)
            Catch
                Throw
            End Try
        End Try
    End Function

    Private Shared Function CreateReadStream(path As String) As FileStream
        ' The share flags let other processes keep the file open for reading, writing or deleting
        ' while it is read; SequentialScan hints at forward-only reading.
        Return New FileStream(path, FileMode.Open, FileAccess.Read,
                              FileShare.Read Or FileShare.Write Or FileShare.Delete,
                              CopyBufferSize, FileOptions.SequentialScan)
    End Function

    ''' <summary>
    ''' For example, \\srv\share\a.xlsx becomes \\?\UNC\srv\share\a.xlsx and C:\d\a.xlsx becomes
    ''' \\?\C:\d\a.xlsx, while blank, relative or already prefixed paths come back unchanged; the
    ''' \\?\ test must precede the \\ test because prefixed paths also start with \\.
    ''' </summary>
    Private Shared Function ToExtendedLengthPath(filePath As String) As String
        If String.IsNullOrWhiteSpace(filePath) OrElse filePath.StartsWith("\\?\", StringComparison.Ordinal) Then Return filePath

        If filePath.StartsWith("\\", StringComparison.Ordinal) Then Return "\\?\UNC\" & filePath.Substring(2)
        If Path.IsPathRooted(filePath) Then Return "\\?\" & filePath
        Return filePath
    End Function

    Public Shared Function IsSharingViolation(ex As IOException) As Boolean
        If ex Is Nothing Then Return False
        ' Keeps only the low 16 bits of HResult and compares them with the two accepted codes; a
        ' null exception gives False.
        Dim errorCode = ex.HResult And &HFFFF
        Return errorCode = 32 OrElse errorCode = 33
    End Function

    ''' <summary>
    ''' Blank paths are ignored and delete errors are swallowed, so Dispose never throws from
    ''' cleanup.
    ''' </summary>
    Private Shared Sub SafeDelete(path As String)
        If String.IsNullOrWhiteSpace(path) Then Return

        Try
            If File.Exists(path) Then File.Delete(path)
        Catch
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return
        ' The flag is set before deleting, so a failed delete is not retried on a later call.
        _disposed = True
        SafeDelete(LocalPath)
    End Sub
End Class
