Imports System.Configuration
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading

Namespace My
Partial Class MyApplication
    ''' <summary>
    ''' Owned by this process only when multi-user mode is off and no other copy held the name
    ''' first. It stays Nothing in multi-user mode, which OnShutdown checks before releasing it.
    ''' </summary>
    Private appMutex As Threading.Mutex
    ''' <summary>
    ''' Message number returned by RegisterWindowMessage in OnStartup. A running copy and a second
    ''' launch register the same string, so both get the same number. It is Shared so MessageWindow
    ''' can compare incoming messages against it, and it is zero until OnStartup runs.
    ''' </summary>
    Private Shared WM_SHOWME As UInteger

    <Runtime.InteropServices.DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function ChangeWindowMessageFilterEx(hWnd As IntPtr, msg As UInteger, action As UInteger, ByRef changeInfo As CHANGEFILTERSTRUCT) As Boolean
    End Function

    ''' <summary>
    ''' Sequential layout matches the native structure. cbSize must hold its byte size, 8 for two
    ''' UIntegers, before ChangeWindowMessageFilterEx is called.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure CHANGEFILTERSTRUCT
        Public cbSize As UInteger
        Public ExtStatus As UInteger
    End Structure

    Private Const MSGFLT_ADD As UInteger = 1
    ''' <summary>
    ''' ShowWindow commands that BringFormToFront picks from, so a form is shown again in the state
    ''' it already had.
    ''' </summary>
    Private Const SW_RESTORE As Integer = 9
    Private Const SW_MAXIMIZE As Integer = 3
    Private Const SW_SHOWNORMAL As Integer = 1
    <DllImport("user32.dll")>
    Private Shared Function EnumWindows(lpEnumFunc As EnumWindowsProc, lParam As IntPtr) As Boolean
    End Function


    <DllImport("user32.dll")>
    Private Shared Function GetWindowThreadProcessId(hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    End Function


    <DllImport("user32.dll")>
    Private Shared Function PostMessage(hWnd As IntPtr, Msg As UInteger, wParam As IntPtr, lParam As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function RegisterWindowMessage(lpString As String) As UInteger
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Private Shared Function GetWindowText(hWnd As IntPtr, lpString As System.Text.StringBuilder, nMaxCount As Integer) As Integer
    End Function

    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(hWnd As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function ShowWindowAsync(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function BringWindowToTop(hWnd As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function GetForegroundWindow() As IntPtr
    End Function

    <DllImport("kernel32.dll")>
    Private Shared Function GetCurrentThreadId() As UInteger
    End Function

    <DllImport("user32.dll")>
    Private Shared Function AttachThreadInput(idAttach As UInteger, idAttachTo As UInteger, fAttach As Boolean) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function AllowSetForegroundWindow(dwProcessId As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Callback for EnumWindows. Returning False stops the enumeration early.
    ''' </summary>
    Private Delegate Function EnumWindowsProc(hWnd As IntPtr, lParam As IntPtr) As Boolean


    ''' <summary>
    ''' The order of steps matters. Culture is set first, and settings are loaded and repaired
    ''' before multiuser is read. WM_SHOWME is registered before it is either posted to another copy
    ''' or listened for by MessageWindow. Returning False ends startup before any main form is
    ''' created.
    ''' </summary>
    Protected Overrides Function OnStartup(eventArgs As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) As Boolean
        ConfigureApplicationCulture()
        ApplicationInstanceIdentity.WaitForPreviousInstance()
        SafeLoadSettings()

        WM_SHOWME = RegisterWindowMessage("WM_SHOWME_" & My.Application.Info.ProductName)

        If Not My.MySettings.Default.multiuser Then
            ' For example, the folder C:\Apps\Store becomes the name suffix c:_apps_store. Copies
            ' installed in different folders therefore get different mutex names and can run side
            ' by side, while differences in letter case map to the same name.
            Dim identityKey As String = "Global\DorbeNia_Mutex_" & My.Application.Info.DirectoryPath.ToLowerInvariant().Replace("\", "_")
            Dim createdNew As Boolean
            ' createdNew is False when another process already created this name. In that case
            ' this process does not own the mutex.
            appMutex = New Threading.Mutex(True, identityKey, createdNew)

            ' A second copy signals the first one and then exits without showing any form.
            If Not createdNew Then
                SendMessageToExistingInstance()
                Return False
            End If
        End If
        ' Only the copy that keeps running creates this window, so FindMessageWindow can only ever
        ' find that copy.
        messageWnd = New MessageWindow()
        Return MyBase.OnStartup(eventArgs)
    End Function

    ''' <summary>
    ''' Tries the specific az-Latn-AZ culture first, then the culture built from "az". If both fail,
    ''' the system culture stays in place. The DefaultThread values make threads started later use
    ''' the same culture, not only the startup thread.
    ''' </summary>
    Private Sub ConfigureApplicationCulture()
        Try

            Dim azLatnAZCulture = CultureInfo.GetCultureInfo("az-Latn-AZ")
            Threading.Thread.CurrentThread.CurrentCulture = azLatnAZCulture
            Threading.Thread.CurrentThread.CurrentUICulture = azLatnAZCulture
            CultureInfo.DefaultThreadCurrentCulture = azLatnAZCulture
            CultureInfo.DefaultThreadCurrentUICulture = azLatnAZCulture
        Catch
            Try
                Dim azCulture = CultureInfo.CreateSpecificCulture("az")
                Threading.Thread.CurrentThread.CurrentCulture = azCulture
                Threading.Thread.CurrentThread.CurrentUICulture = azCulture
                CultureInfo.DefaultThreadCurrentCulture = azCulture
                CultureInfo.DefaultThreadCurrentUICulture = azCulture
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Reading every setting forces the user configuration to be parsed now, so a corrupt file
    ''' fails here rather than later inside a form. The values that are read are discarded.
    ''' </summary>
    Private Sub SafeLoadSettings()
        Try


            Dim barkodprinter = My.MySettings.Default.barkodprinter
            Dim qaimeprinter = My.MySettings.Default.qaimeprinter
            Dim mehsulkateqoriya = My.MySettings.Default.mehsulkateqoriya
            Dim sabitetiket = My.MySettings.Default.sabitetiket
            Dim versiya = My.MySettings.Default.versiya
            Dim aftobaglanma = My.MySettings.Default.aftobaglanma
            Dim users = My.MySettings.Default.users

            Dim pass = My.MySettings.Default.pass
            Dim saveuser = My.MySettings.Default.saveuser
            Dim backupsettings = My.MySettings.Default.backupsettings
            Dim backupcount = My.MySettings.Default.backupcount
            Dim multiuser = My.MySettings.Default.multiuser

        Catch ex As ConfigurationErrorsException
            Dim configPath = TryGetConfigFilePath(ex)
            Try
                ' A failed delete is ignored so that the reset below still runs.
                If Not String.IsNullOrEmpty(configPath) AndAlso File.Exists(configPath) Then
                    File.Delete(configPath)
                End If
            Catch
            End Try


            ' Restores the default values and writes them out, so the next start reads a valid
            ' configuration.
            My.MySettings.Default.Reset()
            My.MySettings.Default.Save()

        Catch
            ' Any other failure while reading also falls back to defaults, but leaves the file
            ' itself untouched.
            My.MySettings.Default.Reset()
            My.MySettings.Default.Save()
        End Try
    End Sub

    ''' <summary>
    ''' Looks for the path in three places in order. First is the exception's own Filename, then
    ''' each nested ConfigurationErrorsException down the InnerException chain, skipping other
    ''' exception types. Last is the per-user local path from OpenExeConfiguration. It returns
    ''' Nothing when none of these gives a path.
    ''' </summary>
    Private Function TryGetConfigFilePath(ex As ConfigurationErrorsException) As String
        If Not String.IsNullOrEmpty(ex.Filename) Then
            Return ex.Filename
        End If
        Dim current As Exception = ex.InnerException
        Do While current IsNot Nothing
            Dim cfgEx = TryCast(current, ConfigurationErrorsException)
            If cfgEx IsNot Nothing AndAlso Not String.IsNullOrEmpty(cfgEx.Filename) Then
                Return cfgEx.Filename
            End If
            current = current.InnerException
        Loop
        Try
            Dim cfg = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            Return cfg.FilePath
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Each cleanup step swallows its own errors, so the base shutdown always runs. Both fields are
    ''' cleared so a repeated call does nothing.
    ''' </summary>
    Protected Overrides Sub OnShutdown()
        If appMutex IsNot Nothing Then
            Try
                appMutex.ReleaseMutex()
            Catch
            End Try
            Try
                appMutex.Close()
            Catch
            End Try
            appMutex = Nothing
        End If

        If messageWnd IsNot Nothing Then
            Try
                messageWnd.DestroyHandle()
            Catch
            End Try
            messageWnd = Nothing
        End If

        MyBase.OnShutdown()
    End Sub

    ''' <summary>
    ''' Takes the first other process with the same name that
    ''' ApplicationInstanceIdentity.IsSameExecutable accepts. It allows that process to take the
    ''' foreground, then posts WM_SHOWME to its message window without waiting for a reply. If that
    ''' copy's window is not found, nothing is posted and no other process is tried.
    ''' </summary>
    Private Sub SendMessageToExistingInstance()
        Dim currentProcess As Process = Process.GetCurrentProcess()
        Dim processes() As Process = Process.GetProcessesByName(currentProcess.ProcessName)

        For Each proc As Process In processes
            If proc.Id <> currentProcess.Id AndAlso ApplicationInstanceIdentity.IsSameExecutable(proc, currentProcess) Then
                Try
                    ' Without this permission, the running copy's later SetForegroundWindow call
                    ' is normally refused because it is not the foreground process.
                    AllowSetForegroundWindow(CUInt(proc.Id))
                Catch
                End Try

                Dim hwnd As IntPtr = FindMessageWindow(proc.Id)
                If hwnd <> IntPtr.Zero Then
                    PostMessage(hwnd, WM_SHOWME, IntPtr.Zero, IntPtr.Zero)
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Matches a top-level window by its owning process id and by the exact caption that
    ''' MessageWindow sets. For example, process 4120 is matched by "MessageWindow_4120". Returns
    ''' IntPtr.Zero when no window matches.
    ''' </summary>
    Private Function FindMessageWindow(processId As Integer) As IntPtr
        Dim foundHwnd As IntPtr = IntPtr.Zero
        EnumWindows(Function(wnd, param)
                        Dim pid As Integer = 0
                        GetWindowThreadProcessId(wnd, pid)
                        If pid = processId Then
                            Dim sb As New System.Text.StringBuilder(256)
                            ' A caption longer than 255 characters is cut short, so it cannot
                            ' match the expected text.
                            GetWindowText(wnd, sb, sb.Capacity)
                            If sb.ToString() = "MessageWindow_" & processId.ToString() Then
                                foundHwnd = wnd
                                Return False
                            End If
                        End If
                        Return True
                    End Function, IntPtr.Zero)

        Return foundHwnd
    End Function

    ''' <summary>
    ''' Window with no visible style that lives in the first copy and receives WM_SHOWME from later
    ''' launches.
    ''' </summary>
    Private Class MessageWindow
        Inherits NativeWindow

        Public Sub New()
            Dim cp As New CreateParams()
            cp.Caption = "MessageWindow_" & Process.GetCurrentProcess().Id.ToString()
            Me.CreateHandle(cp)

            Try
                ' Adds WM_SHOWME to this window's message filter so a post from a lower-integrity
                ' process is not dropped. A failure here is ignored.
                Dim cfs As New CHANGEFILTERSTRUCT()
                cfs.cbSize = CUInt(Marshal.SizeOf(GetType(CHANGEFILTERSTRUCT)))
                ChangeWindowMessageFilterEx(Me.Handle, WM_SHOWME, MSGFLT_ADD, cfs)
            Catch
            End Try
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            ' The message is still passed on to the base handler afterwards.
            If m.Msg = WM_SHOWME Then
                BringApplicationToFront()
            End If
            MyBase.WndProc(m)
        End Sub

        ''' <summary>
        ''' Shows the last entry in OpenForms and does nothing when no form is open. Invoke runs the
        ''' work on the form's thread when the message arrives on a different thread.
        ''' </summary>
        Private Sub BringApplicationToFront()
            If My.Application.OpenForms.Count > 0 Then
                Dim current As Form = My.Application.OpenForms.Cast(Of Form).Last()

                If current.InvokeRequired Then
                    current.Invoke(New Action(Sub() BringFormToFront(current)))
                Else
                    BringFormToFront(current)
                End If
            End If
        End Sub

        Private Sub BringFormToFront(frm As Form)
            Dim hwnd As IntPtr = frm.Handle

            ' Reissues the form's current state, so a minimized form is restored and a maximized
            ' form stays maximized.
            If frm.WindowState = FormWindowState.Minimized Then
                ShowWindowAsync(hwnd, SW_RESTORE)
            ElseIf frm.WindowState = FormWindowState.Maximized Then
                ShowWindowAsync(hwnd, SW_MAXIMIZE)
            Else
                ShowWindowAsync(hwnd, SW_SHOWNORMAL)
            End If

            ' Attaching this thread's input to the foreground thread lets SetForegroundWindow
            ' succeed from the background, and the attachment is undone straight after. The attach
            ' is skipped when either thread id is zero or both are the same thread. Any exception
            ' falls back to the plain calls.
            Try
                Dim foregroundWindow As IntPtr = GetForegroundWindow()
                Dim foregroundProcessId As Integer = 0
                Dim foregroundThreadId As UInteger = CUInt(GetWindowThreadProcessId(foregroundWindow, foregroundProcessId))
                Dim currentThreadId As UInteger = GetCurrentThreadId()

                If foregroundThreadId <> 0 AndAlso currentThreadId <> 0 AndAlso foregroundThreadId <> currentThreadId Then
                    AttachThreadInput(currentThreadId, foregroundThreadId, True)
                    BringWindowToTop(hwnd)
                    SetForegroundWindow(hwnd)
                    AttachThreadInput(currentThreadId, foregroundThreadId, False)
                Else
                    BringWindowToTop(hwnd)
                    SetForegroundWindow(hwnd)
                End If
            Catch
                BringWindowToTop(hwnd)
                SetForegroundWindow(hwnd)
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Holds the listening window for as long as the app runs. OnShutdown destroys its handle and
    ''' clears the field.
    ''' </summary>
    Private Shared messageWnd As MessageWindow

End Class
End Namespace
