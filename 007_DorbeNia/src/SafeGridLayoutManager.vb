Imports System
Imports System.Collections.Generic
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms

''' <summary>
''' These helpers load and save GridView layouts as XML files. A ".version" file next to each layout
''' records a schema string, and any layout that is unreadable or outdated is renamed aside instead
''' of being deleted.
''' </summary>
Public NotInheritable Class SafeGridLayoutManager

    Private Sub New()

    End Sub

    ''' <summary>
    ''' Restoring follows a fixed order. The view's current, designer-built layout is captured in
    ''' memory first. If no file exists, that layout is written. If the version is wrong, the file
    ''' is archived and the default is re-applied and saved. Otherwise the file is restored and the
    ''' required columns are checked. Any exception archives the file and falls back to the default.
    ''' A blank path throws before the Try block, so that error reaches the caller.
    ''' </summary>
    Public Shared Sub RestoreOrDefault(view As GridView, layoutPath As String, schemaVersion As String, ParamArray requiredFields As String())
        If view Is Nothing Then
            Throw New ArgumentNullException(NameOf(view))
        End If

        Dim fullPath As String = ResolvePath(layoutPath)
        Dim versionPath As String = fullPath & ".version"

        ' The default must be captured before any restore, because once the file has been applied
        ' the designer layout cannot be recovered.
        Using defaultLayout As New MemoryStream()
            ConfigurePersistence(view)
            view.SaveLayoutToStream(defaultLayout)

            Try
                If Not File.Exists(fullPath) Then
                    TrySave(view, layoutPath, schemaVersion)
                    Return
                End If

                ' The version must match exactly (ordinal comparison after trimming); a missing
                ' version file counts as a mismatch.
                If Not File.Exists(versionPath) OrElse Not String.Equals(File.ReadAllText(versionPath).Trim(), schemaVersion, StringComparison.Ordinal) Then
                    ArchiveInvalidLayout(fullPath)
                    RestoreDefault(view, defaultLayout)
                    TrySave(view, layoutPath, schemaVersion)
                    Return
                End If

                view.RestoreLayoutFromXml(fullPath)
                ' A missing required column throws InvalidDataException, which sends the layout
                ' through the Catch block below and archives it like a corrupt file.
                ValidateRequiredColumns(view, requiredFields)
                ' This is reapplied because restoring a layout can bring back the stored option
                ' value.
                ConfigurePersistence(view)
            Catch
                ArchiveInvalidLayout(fullPath)

                ' Even if the default cannot be re-applied, saving still runs, so the archived
                ' file is replaced.
                Try
                    RestoreDefault(view, defaultLayout)
                Catch
                End Try

                TrySave(view, layoutPath, schemaVersion)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A Nothing view is ignored. The version file is written after the layout, so it only records
    ''' a version once the new layout is in place.
    ''' </summary>
    Public Shared Sub Save(view As GridView, layoutPath As String, schemaVersion As String)
        If view Is Nothing Then
            Return
        End If

        Dim fullPath As String = ResolvePath(layoutPath)
        Dim directoryPath As String = IO.Path.GetDirectoryName(fullPath)

        If Not Directory.Exists(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        ConfigurePersistence(view)
        WriteAtomically(fullPath, Sub(tempPath As String) view.SaveLayoutToXml(tempPath))
        WriteTextAtomically(fullPath & ".version", schemaVersion)
    End Sub

    ''' <summary>
    ''' Every error is swallowed, so an unwritable folder never stops the grid from opening.
    ''' </summary>
    Private Shared Sub TrySave(view As GridView, layoutPath As String, schemaVersion As String)
        Try
            Save(view, layoutPath, schemaVersion)
        Catch
        End Try
    End Sub

    Private Shared Sub ConfigurePersistence(view As GridView)
        ' This keeps data settings, such as sorting, grouping and filtering, out of what is saved
        ' and restored; only the visual layout persists.
        view.OptionsLayout.StoreDataSettings = False
    End Sub

    ''' <summary>
    ''' A Nothing list, and blank field names within it, are skipped rather than treated as missing
    ''' columns.
    ''' </summary>
    Private Shared Sub ValidateRequiredColumns(view As GridView, requiredFields As IEnumerable(Of String))
        If requiredFields Is Nothing Then
            Return
        End If

        For Each fieldName As String In requiredFields
            If String.IsNullOrWhiteSpace(fieldName) Then
                Continue For
            End If

            If view.Columns.ColumnByFieldName(fieldName) Is Nothing Then
                Throw New InvalidDataException("Grid sütunu tapılmadı: " & fieldName)
            End If
        Next
    End Sub

    Private Shared Sub RestoreDefault(view As GridView, defaultLayout As MemoryStream)
        ' The stream must be rewound because saving the default left its position at the end.
        defaultLayout.Position = 0
        view.RestoreLayoutFromStream(defaultLayout)
        ConfigurePersistence(view)
    End Sub

    ''' <summary>
    ''' Relative paths are resolved against the application's startup folder, so the location does
    ''' not depend on the current directory.
    ''' </summary>
    Private Shared Function ResolvePath(layoutPath As String) As String
        If String.IsNullOrWhiteSpace(layoutPath) Then
            Throw New ArgumentException("Layout yolu boş ola bilməz.", NameOf(layoutPath))
        End If

        If IO.Path.IsPathRooted(layoutPath) Then
            Return IO.Path.GetFullPath(layoutPath)
        End If

        Return IO.Path.GetFullPath(IO.Path.Combine(Application.StartupPath, layoutPath))
    End Function

    Private Shared Sub ArchiveInvalidLayout(fullPath As String)
        Try
            If File.Exists(fullPath) Then
                ' The archive name carries a local timestamp to the second; a GUID is appended if
                ' two archives collide within the same second.
                Dim archivePath As String = fullPath & ".invalid-" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                If File.Exists(archivePath) Then
                    archivePath &= "-" & Guid.NewGuid().ToString("N")
                End If

                File.Move(fullPath, archivePath)
            End If

            Dim versionPath As String = fullPath & ".version"
            If File.Exists(versionPath) Then
                File.Move(versionPath, versionPath & ".invalid-" & DateTime.Now.ToString("yyyyMMdd-HHmmss"))
            End If
        Catch
        End Try
    End Sub

    Private Shared Sub WriteTextAtomically(targetPath As String, value As String)
        WriteAtomically(targetPath, Sub(tempPath As String) File.WriteAllText(tempPath, value))
    End Sub

    ''' <summary>
    ''' The writer fills a uniquely named temp file first. An existing target is then swapped in
    ''' with File.Replace, keeping the previous copy as ".lastgood"; a missing target simply gets
    ''' the temp file moved into place. A failed write therefore never leaves a half-written target.
    ''' </summary>
    Private Shared Sub WriteAtomically(targetPath As String, writer As Action(Of String))
        Dim directoryPath As String = IO.Path.GetDirectoryName(targetPath)
        If Not Directory.Exists(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        Dim tempPath As String = targetPath & "." & Guid.NewGuid().ToString("N") & ".tmp"
        Dim backupPath As String = targetPath & ".lastgood"

        Try
            writer(tempPath)

            If File.Exists(targetPath) Then
                Try
                    ' The old ".lastgood" file is deleted first so the Replace call can create the
                    ' backup under that name.
                    If File.Exists(backupPath) Then
                        File.Delete(backupPath)
                    End If

                    File.Replace(tempPath, targetPath, backupPath, True)
                Catch
                    ' If Replace throws, copying achieves the same result without its atomicity:
                    ' the backup is taken first, then the target is overwritten.
                    File.Copy(targetPath, backupPath, True)
                    File.Copy(tempPath, targetPath, True)
                    File.Delete(tempPath)
                End Try
            Else
                File.Move(tempPath, targetPath)
            End If
        Finally
            ' After a successful write the temp file no longer exists; this cleanup only acts when
            ' the writer or the swap failed part-way.
            If File.Exists(tempPath) Then
                Try
                    File.Delete(tempPath)
                Catch
                End Try
            End If
        End Try
    End Sub

End Class
