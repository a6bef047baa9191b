Imports System.IO

Public Module RestartHelper
    ' wyUpdate.exe yenİləmə proqramının adı
    Private Const UpdaterFileName As String = "wyUpdate.exe"
    Public Restarting As Boolean = False

    ''' <summary>
    ''' Tətbiqi yenidən başladır
    ''' </summary>
    Public Sub RestartApp()
        Try
            Restarting = True
            ApplicationInstanceIdentity.RestartCurrentApplication()
        Catch
            Restarting = False
            Throw
        End Try
    End Sub

    Public Sub StartUpdaterAndExit(Optional preferredUpdaterPath As String = Nothing)
        Try
            Dim updaterPath As String = ResolveUpdaterPath(preferredUpdaterPath)
            If Not File.Exists(updaterPath) Then
                Restarting = False
                MessageBox.Show("Yenileme proqrami tapilmadi: wyUpdate.exe", "Yenileme", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Restarting = True

            Dim startInfo As New ProcessStartInfo(updaterPath)
            startInfo.UseShellExecute = True
            startInfo.WorkingDirectory = Path.GetDirectoryName(updaterPath)
            Process.Start(startInfo)

            Application.Exit()
        Catch ex As Exception
            Restarting = False
            MessageBox.Show("Yenileme acila bilmedi: " & ex.Message, "Yenileme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function ResolveUpdaterPath(Optional preferredUpdaterPath As String = Nothing) As String
        If Not String.IsNullOrWhiteSpace(preferredUpdaterPath) AndAlso File.Exists(preferredUpdaterPath) Then
            Return preferredUpdaterPath
        End If

        Dim rootPath As String = Path.Combine(Application.StartupPath, UpdaterFileName)
        If File.Exists(rootPath) Then
            Return rootPath
        End If

        Dim fallbackPath As String = Path.Combine(Application.StartupPath, "wyUpdate", UpdaterFileName)
        If File.Exists(fallbackPath) Then
            Return fallbackPath
        End If

        Dim currentDirectoryPath As String = Path.Combine(Environment.CurrentDirectory, UpdaterFileName)
        If File.Exists(currentDirectoryPath) Then
            Return currentDirectoryPath
        End If

        Return rootPath
    End Function

End Module
