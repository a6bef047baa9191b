Imports System.IO
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Keeps the scale list as one indented JSON file and reloads it whole; a missing file, a JSON null
''' or an absent profile list all come back as usable, empty settings.
''' </summary>
Friend NotInheritable Class RongtoScaleProfileStore
    Private ReadOnly _filePath As String

    ''' <summary>
    ''' The default file sits in a DorbeNia folder under the user's local application data. Save
    ''' creates that folder when it is missing.
    ''' </summary>
    Public Sub New()
        Me.New(Path.Combine(
               Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
               "DorbeNia",
               "RongtoScales.json"))
    End Sub

    Friend Sub New(filePath As String)
        If String.IsNullOrWhiteSpace(filePath) Then
            Throw New ArgumentException("Profil faylının yolu boş ola bilməz.", NameOf(filePath))
        End If

        ' Relative paths are resolved against the current directory once, here, so later changes
        ' to that directory do not move the file.
        _filePath = Path.GetFullPath(filePath)
    End Sub

    ''' <summary>
    ''' Read, access and format failures are rethrown as RongtoScaleTransferException with the
    ''' original as inner exception. Other exceptions pass through unwrapped.
    ''' </summary>
    Public Function Load() As RongtoScaleProfileSettings
        If Not File.Exists(_filePath) Then
            Return New RongtoScaleProfileSettings()
        End If

        Try
            Dim json = File.ReadAllText(_filePath, Encoding.UTF8)
            Dim settings = JsonConvert.DeserializeObject(Of RongtoScaleProfileSettings)(json)

            If settings Is Nothing Then
                Return New RongtoScaleProfileSettings()
            End If

            ' A file that holds settings without a Profiles entry would otherwise leave callers
            ' iterating a null list.
            If settings.Profiles Is Nothing Then
                settings.Profiles = New List(Of RongtoScaleProfile)()
            End If

            Return settings
        Catch ex As IOException
            Throw New RongtoScaleTransferException("Tərəzi IP siyahısı oxunmadı.", ex)
        Catch ex As UnauthorizedAccessException
            Throw New RongtoScaleTransferException("Tərəzi IP siyahısını oxumaq üçün icazə yoxdur.", ex)
        Catch ex As JsonException
            Throw New RongtoScaleTransferException("Yadda saxlanmış tərəzi IP siyahısının formatı pozulub.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Serialization runs before the Try, so JSON errors from it reach the caller unwrapped.
    ''' </summary>
    Public Sub Save(settings As RongtoScaleProfileSettings)
        If settings Is Nothing Then
            Throw New ArgumentNullException(NameOf(settings))
        End If

        Dim directoryPath = Path.GetDirectoryName(_filePath)

        If Not String.IsNullOrWhiteSpace(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        Dim temporaryPath = _filePath & ".tmp"
        Dim json = JsonConvert.SerializeObject(settings, Formatting.Indented)

        Try
            ' The full text goes to a side file first, so a failed write leaves the previous
            ' settings file untouched.
            File.WriteAllText(temporaryPath, json, New UTF8Encoding(False))

            If File.Exists(_filePath) Then
                ' File.Replace swaps in the new content over an existing file. No backup copy is
                ' kept, because the backup argument is Nothing.
                File.Replace(temporaryPath, _filePath, Nothing)
            Else
                File.Move(temporaryPath, _filePath)
            End If
        Catch ex As IOException
            Throw New RongtoScaleTransferException("Tərəzi IP siyahısı yadda saxlanmadı.", ex)
        Catch ex As UnauthorizedAccessException
            Throw New RongtoScaleTransferException("Tərəzi IP siyahısını saxlamaq üçün icazə yoxdur.", ex)
        Finally
            ' This removes a temp file left by a failed write or replace. A failure to delete it
            ' is ignored so it cannot hide the original error.
            If File.Exists(temporaryPath) Then
                Try
                    File.Delete(temporaryPath)
                Catch
                End Try
            End If
        End Try
    End Sub
End Class

''' <summary>
''' Static, append-only text log beside the executable. All file access goes through WriteLock, so
''' lines from different threads are never written at the same moment.
''' </summary>
Friend NotInheritable Class RongtoScaleTransferLog
    Private Const LogFileName As String = "RongtoGondermeLog.txt"
    Private Shared ReadOnly WriteLock As New Object()

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property FilePath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, LogFileName)
        End Get
    End Property

    Public Shared Sub BeginTransfer(scaleName As String, ipAddress As String, productCount As Integer)
        ' A blank line and a row of 72 equals signs separate each transfer's block from the
        ' previous one. The five writes each take the lock separately.
        WriteRaw(Environment.NewLine & New String("="c, 72))
        Write("YENİ GÖNDƏRMƏ")
        Write("Tərəzi: " & scaleName)
        Write("IP ünvanı: " & ipAddress)
        Write("Göndəriləcək məhsul sayı: " & productCount.ToString())
    End Sub

    Public Shared Sub Write(message As String)
        ' Each entry is prefixed with local time as day.month.year and 24-hour time in brackets.
        WriteRaw(String.Format("[{0:dd.MM.yyyy HH:mm:ss}] {1}", DateTime.Now, message))
    End Sub

    ''' <summary>
    ''' Only the friendly line is timestamped. The technical lines follow it raw, and only one level
    ''' of inner exception is recorded.
    ''' </summary>
    Public Shared Sub WriteError(friendlyMessage As String, exception As Exception)
        Write("XƏTA: " & friendlyMessage)

        If exception Is Nothing Then
            Return
        End If

        WriteRaw("Texniki xəta növü: " & exception.GetType().FullName)
        WriteRaw("Texniki məlumat: " & exception.Message)

        If exception.InnerException IsNot Nothing Then
            WriteRaw("Daxili xəta: " & exception.InnerException.Message)
        End If

        If Not String.IsNullOrWhiteSpace(exception.StackTrace) Then
            WriteRaw("Kod izi: " & exception.StackTrace)
        End If
    End Sub

    Public Shared Sub OpenLog()
        ' The file is created first, so the shell always has something to open in the default
        ' viewer for .txt files.
        EnsureFileExists()
        Process.Start(New ProcessStartInfo() With {.FileName = FilePath, .UseShellExecute = True})
    End Sub

    Private Shared Sub EnsureFileExists()
        SyncLock WriteLock
            If File.Exists(FilePath) Then
                Return
            End If

            ' The header is written only when the file does not exist yet, and never again.
            File.WriteAllText(FilePath,
                              "Rongto tərəziyə göndərmə jurnalı" & Environment.NewLine &
                              "Bu faylda birbaşa IP ilə göndərmə nəticələri saxlanılır." & Environment.NewLine,
                              New UTF8Encoding(False))
        End SyncLock
    End Sub

    Private Shared Sub WriteRaw(message As String)
        SyncLock WriteLock
            ' Calling EnsureFileExists here takes WriteLock a second time on the same thread.
            ' SyncLock allows this.
            EnsureFileExists()
            File.AppendAllText(FilePath, message & Environment.NewLine, New UTF8Encoding(False))
        End SyncLock
    End Sub
End Class
