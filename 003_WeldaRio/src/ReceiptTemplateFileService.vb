Imports System.IO

''' <summary>
''' Only has shared members. Template lookups always use the fixed folder under the application base
''' directory, and a rename result is what RollbackRename needs to undo that rename.
''' </summary>
Public NotInheritable Class ReceiptTemplateFileService
    Private Const TemplateFolderName As String = "Qebzler"
    Private Const TemplateExtension As String = ".frx"

    Private Sub New()
    End Sub

    Public Shared Function GetTemplateDirectory() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, TemplateFolderName)
    End Function

    ''' <summary>
    ''' Only the file name of the normalized stored path is kept. A stored "Qebzler\a.frx" and a
    ''' full path from any other folder both resolve to GetTemplateDirectory()\a.frx. A missing file
    ''' throws and never falls back to another template.
    ''' </summary>
    Public Shared Function ResolveTemplatePath(storedPath As String) As String
        Dim normalizedStoredPath As String = ReceiptOutputSettingsRepository.NormalizeTemplatePath(storedPath)
        If String.IsNullOrWhiteSpace(normalizedStoredPath) Then
            Throw New InvalidOperationException("Qəbz şablonu seçilməyib. Ayarlar → Qəbz görünüşündə şablonu seçib tətbiq edin.")
        End If

        Dim resolvedPath As String = Path.Combine(GetTemplateDirectory(), Path.GetFileName(normalizedStoredPath))
        If File.Exists(resolvedPath) = False Then
            Throw New FileNotFoundException("Saxlanmış qəbz şablonu tapılmadı: " & resolvedPath & ". Başqa şablona avtomatik keçilmədi.", resolvedPath)
        End If

        Return resolvedPath
    End Function

    Public Shared Sub OpenTemplateDirectory()
        Dim directoryPath As String = GetTemplateDirectory()
        ' CreateDirectory does nothing when the folder already exists, so the shell is always
        ' handed an existing path.
        Directory.CreateDirectory(directoryPath)
        ' With UseShellExecute the folder path is opened by the shell instead of being started as
        ' an executable.
        Process.Start(New ProcessStartInfo(directoryPath) With {.UseShellExecute = True})
    End Sub

    ''' <summary>
    ''' After the checks, one of three outcomes applies: an identical path returns Changed False, a
    ''' case-only difference goes through RenameCaseOnly, and any other name is a plain move that
    ''' refuses to overwrite.
    ''' </summary>
    Public Shared Function RenameTemplate(sourcePath As String, requestedName As String) As ReceiptTemplateRenameResult
        If String.IsNullOrWhiteSpace(sourcePath) OrElse File.Exists(sourcePath) = False Then
            Throw New FileNotFoundException("Adı dəyişdiriləcək qəbz şablonu tapılmadı.", sourcePath)
        End If

        ' The path is made absolute so that it and destinationPath are compared in the same form
        ' below.
        Dim fullSourcePath As String = Path.GetFullPath(sourcePath)
        If String.Equals(Path.GetExtension(fullSourcePath), TemplateExtension, StringComparison.OrdinalIgnoreCase) = False Then
            Throw New InvalidOperationException("Yalnız .frx qəbz şablonlarının adı dəyişdirilə bilər.")
        End If

        Dim newFileName As String = NormalizeRequestedName(requestedName)
        Dim directoryPath As String = Path.GetDirectoryName(fullSourcePath)
        ' Example: source C:\app\Qebzler\a.frx with requested " b.FRX " normalizes to "b", which
        ' gives C:\app\Qebzler\b.frx, in the source file's own folder.
        Dim destinationPath As String = Path.GetFullPath(Path.Combine(directoryPath, newFileName & TemplateExtension))
        ' GetFullPath has already collapsed any ".." segments, so this checks the real target as a
        ' second guard behind the character checks.
        EnsurePathRemainsInDirectory(directoryPath, destinationPath)

        ' An exact match means nothing moves, and Changed False makes RollbackRename skip this
        ' result.
        If String.Equals(fullSourcePath, destinationPath, StringComparison.Ordinal) Then
            Return New ReceiptTemplateRenameResult(fullSourcePath, destinationPath, False)
        End If

        ' This must come before the File.Exists check, because on a case-insensitive file system
        ' the destination "exists" as the source itself and would be reported as a duplicate.
        If String.Equals(fullSourcePath, destinationPath, StringComparison.OrdinalIgnoreCase) Then
            RenameCaseOnly(fullSourcePath, destinationPath)
            Return New ReceiptTemplateRenameResult(fullSourcePath, destinationPath, True)
        End If

        If File.Exists(destinationPath) Then
            Throw New IOException("Bu adda başqa şablon artıq mövcuddur: " & Path.GetFileName(destinationPath))
        End If

        File.Move(fullSourcePath, destinationPath)
        Return New ReceiptTemplateRenameResult(fullSourcePath, destinationPath, True)
    End Function

    Public Shared Sub RollbackRename(result As ReceiptTemplateRenameResult)
        ' A missing or unchanged result is a no-op. If the renamed file is already gone, there is
        ' nothing to move back.
        If result Is Nothing OrElse result.Changed = False Then Return
        If File.Exists(result.NewFullPath) = False Then Return
        If String.Equals(result.OldFullPath, result.NewFullPath, StringComparison.OrdinalIgnoreCase) Then
            RenameCaseOnly(result.NewFullPath, result.OldFullPath)
            Return
        End If
        ' A file that has since taken the old name is never overwritten.
        If File.Exists(result.OldFullPath) Then
            Throw New IOException("Əvvəlki şablon adı artıq mövcuddur və geri qaytarıla bilmədi.")
        End If
        File.Move(result.NewFullPath, result.OldFullPath)
    End Sub

    ''' <summary>
    ''' Example: "Receipt.FRX " becomes "Receipt". A bare ".frx" becomes empty and is rejected
    ''' below.
    ''' </summary>
    Private Shared Function NormalizeRequestedName(requestedName As String) As String
        Dim normalized As String = If(requestedName, String.Empty).Trim()
        If normalized.EndsWith(TemplateExtension, StringComparison.OrdinalIgnoreCase) Then
            normalized = normalized.Substring(0, normalized.Length - TemplateExtension.Length).Trim()
        End If

        If String.IsNullOrWhiteSpace(normalized) Then
            Throw New InvalidOperationException("Yeni şablon adını yazın.")
        End If

        ' Windows path handling drops trailing dots and spaces, so such names would not stay as
        ' typed. The invalid file name characters include the directory separators.
        If normalized = "." OrElse normalized = ".." OrElse normalized.EndsWith(".", StringComparison.Ordinal) OrElse normalized.EndsWith(" ", StringComparison.Ordinal) OrElse normalized.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            Throw New InvalidOperationException("Şablon adında qovluq işarələri və qadağan olunmuş simvollar ola bilməz.")
        End If

        Return normalized
    End Function

    Private Shared Sub EnsurePathRemainsInDirectory(directoryPath As String, candidatePath As String)
        ' The appended separator keeps a sibling such as C:\app\Qebzler2\x.frx from passing as
        ' being inside C:\app\Qebzler.
        Dim fullDirectoryPath As String = Path.GetFullPath(directoryPath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        If candidatePath.StartsWith(fullDirectoryPath, StringComparison.OrdinalIgnoreCase) = False Then
            Throw New InvalidOperationException("Yeni şablon adı Qebzler qovluğundan kənara çıxa bilməz.")
        End If
    End Sub

    Private Shared Sub RenameCaseOnly(sourcePath As String, destinationPath As String)
        ' The GUID gives a temporary name in the same folder that cannot clash, so the case change
        ' is done as two moves between different names.
        Dim temporaryPath As String = Path.Combine(Path.GetDirectoryName(sourcePath), ".selviro-rename-" & Guid.NewGuid().ToString("N") & TemplateExtension)
        File.Move(sourcePath, temporaryPath)
        Try
            File.Move(temporaryPath, destinationPath)
        Catch
            If File.Exists(temporaryPath) AndAlso File.Exists(sourcePath) = False Then
                File.Move(temporaryPath, sourcePath)
            End If
            Throw
        End Try
    End Sub
End Class

Public NotInheritable Class ReceiptTemplateRenameResult
    Public Sub New(oldFullPath As String, newFullPath As String, changed As Boolean)
        Me.OldFullPath = oldFullPath
        Me.NewFullPath = newFullPath
        Me.Changed = changed
    End Sub

    Public ReadOnly Property OldFullPath As String
    Public ReadOnly Property NewFullPath As String
    Public ReadOnly Property Changed As Boolean
    ''' <summary>
    ''' Both stored forms are the folder name plus the file name. ResolveTemplatePath reads back
    ''' only the file name part.
    ''' </summary>
    Public ReadOnly Property OldStoredPath As String
        Get
            Return Path.Combine("Qebzler", Path.GetFileName(OldFullPath))
        End Get
    End Property

    Public ReadOnly Property NewStoredPath As String
        Get
            Return Path.Combine("Qebzler", Path.GetFileName(NewFullPath))
        End Get
    End Property
End Class
