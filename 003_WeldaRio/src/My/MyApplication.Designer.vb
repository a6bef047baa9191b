Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Private appMutex As System.Threading.Mutex

        Private Const SW_RESTORE As Integer = 9
        Private Const SW_MAXIMIZE As Integer = 3
        Private Const SW_SHOWNORMAL As Integer = 1

        Private Delegate Function EnumWindowsProc(hWnd As IntPtr, lParam As IntPtr) As Boolean

        <Global.System.Runtime.InteropServices.DllImport("user32.dll")>
        Private Shared Function EnumWindows(lpEnumFunc As EnumWindowsProc, lParam As IntPtr) As Boolean
        End Function


        <Global.System.Runtime.InteropServices.DllImport("user32.dll")> _
        Private Shared Function GetWindowThreadProcessId(ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
        End Function

        <Global.System.Runtime.InteropServices.DllImport("user32.dll")> _
        Private Shared Function PostMessage(ByVal hWnd As IntPtr, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Boolean
        End Function

        <Global.System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=Global.System.Runtime.InteropServices.CharSet.Auto)> _
        Private Shared Function RegisterWindowMessage(ByVal lpString As String) As UInteger
        End Function

        <Global.System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=Global.System.Runtime.InteropServices.CharSet.Auto)> _
        Private Shared Function GetWindowText(ByVal hWnd As IntPtr, ByVal lpString As Global.System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer
        End Function

        <Global.System.Runtime.InteropServices.DllImport("user32.dll")> _
        Private Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
        End Function

        <Global.System.Runtime.InteropServices.DllImport("user32.dll")> _
        Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
        End Function
        
        Private Shared WM_SHOWME As UInteger

        ' Custom message window for receiving window messages
        Private Class MessageWindow
            Inherits Global.System.Windows.Forms.NativeWindow

            Public Sub New()
                Dim cp As New Global.System.Windows.Forms.CreateParams
                cp.Caption = "MessageWindow_" & Global.System.Diagnostics.Process.GetCurrentProcess().Id.ToString()
                Me.CreateHandle(cp)
            End Sub

            Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
                If m.Msg = WM_SHOWME Then
                    BringApplicationToFront()
                End If
                MyBase.WndProc(m)
            End Sub

            Private Sub BringApplicationToFront()
                ' Use My.Application.OpenForms instead of Application.OpenForms
                If My.Application.OpenForms.Count > 0 Then
                    ' Use InvokeRequired to avoid threading issues with UI elements
                    Dim ActiveForm As Global.System.Windows.Forms.Form = Global.System.Linq.Enumerable.Last(Of Global.System.Windows.Forms.Form)(Global.System.Linq.Enumerable.Cast(Of Global.System.Windows.Forms.Form)(My.Application.OpenForms))
                    If ActiveForm.InvokeRequired Then
                        ActiveForm.Invoke(New Action(Sub() BringFormToFront(ActiveForm)))
                    Else
                        BringFormToFront(ActiveForm)
                    End If
                End If
            End Sub

            Private Sub BringFormToFront(frm As Global.System.Windows.Forms.Form)
                Dim Handle = frm.Handle

                If frm.WindowState = Global.System.Windows.Forms.FormWindowState.Minimized Then
                    ShowWindow(Handle, SW_RESTORE)
                ElseIf frm.WindowState = Global.System.Windows.Forms.FormWindowState.Maximized Then
                    ShowWindow(Handle, SW_MAXIMIZE)
                Else
                    ShowWindow(Handle, SW_SHOWNORMAL)
                End If

                SetForegroundWindow(Handle)
            End Sub

        End Class

        Private Shared messageWnd As MessageWindow

        Protected Overrides Function OnStartup(eventArgs As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) As Boolean
            ApplicationInstanceIdentity.WaitForPreviousInstance()

            ' Ayrı instance-lər üçün façaların izolyasiyasını saxla
            Dim directoryHash As String = My.Application.Info.DirectoryPath.ToLower().Replace("\", "_")
            My.Settings.SettingsKey = directoryHash
            TerminalPrinterSettingsRepository.TryMigrateLegacySettings()

            Try
                Dim ses = My.Settings.ses
                Dim baglanma = My.Settings.baglanma
                Dim bitenmehsul = My.Settings.bitenmehsul
                Dim miqdarqaliq = My.Settings.miqdarqaliq
                Dim versiya = My.Settings.versiya
                Dim qeydaktiv = My.Settings.qeydaktiv
                Dim barkodoxuyucu = My.Settings.barkodoxuyucu
                Dim satissiyahiboyuk = My.Settings.satissiyahiboyuk
                Dim backupsettings = My.Settings.backupsettings
                Dim backupcount = My.Settings.backupcount
                Dim cashpos = My.Settings.cashpos
                Dim wizarpos = My.Settings.wizarpos
                Dim omnitech = My.Settings.omnitech
                Dim datapay = My.Settings.datapay
                Dim nba = My.Settings.nba
                Dim termalayar = My.Settings.termalayar
            Catch ex As Exception
                My.Settings.Reset()
                My.Settings.Save()
            End Try
            
            ' Register the custom message
            WM_SHOWME = RegisterWindowMessage("WM_SHOWME_" & My.Application.Info.ProductName)
            
            Dim mutexName = "Global\SelviRo_Mutex_" & My.Application.Info.DirectoryPath.Replace("\", "_")
            Dim createdNew As Boolean
            appMutex = New Threading.Mutex(True, mutexName, createdNew)

            If Not createdNew Then
                ' Another instance is running, send it a message and exit
                SendMessageToExistingInstance()
                Return False ' Prevent the application from running
            Else
                messageWnd = New MessageWindow()
                ' Warns about a key held down (a stuck key or an object on the keyboard) while the program runs.
                KeyboardHoldGuard.Start()
                Return MyBase.OnStartup(eventArgs)
            End If
        End Function

        Protected Overrides Sub OnShutdown()
            ' Release the mutex
            If appMutex IsNot Nothing Then
                appMutex.ReleaseMutex()
                appMutex.Close()
                appMutex = Nothing
            End If

            ' Clean up the message window
            If messageWnd IsNot Nothing Then
                messageWnd.DestroyHandle()
                messageWnd = Nothing
            End If

            MyBase.OnShutdown()
        End Sub
        
        Private Sub SendMessageToExistingInstance()
            Dim currentProc As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim procs As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName(currentProc.ProcessName)
            For Each proc As System.Diagnostics.Process In procs
                If proc.Id <> currentProc.Id AndAlso ApplicationInstanceIdentity.IsSameExecutable(proc, currentProc) Then
                    Dim hWnd As IntPtr = FindMessageWindow(proc.Id)
                    If hWnd <> IntPtr.Zero Then
                        PostMessage(hWnd, WM_SHOWME, IntPtr.Zero, IntPtr.Zero)
                    End If
                    Exit For
                End If
            Next
        End Sub
        
        Private Function FindMessageWindow(processId As Integer) As IntPtr
            Dim messageWindowHandle As IntPtr = IntPtr.Zero
            EnumWindows(Function(wnd, param)
                            Dim pid As Integer = 0
                            GetWindowThreadProcessId(wnd, pid)
                            If pid = processId Then
                                Dim sb As New Global.System.Text.StringBuilder(256)
                                GetWindowText(wnd, sb, sb.Capacity)
                                If sb.ToString() = "MessageWindow_" & processId.ToString() Then
                                    messageWindowHandle = wnd
                                    Return False ' Stop enumerating windows
                                End If
                            End If
                            Return True ' Continue enumerating windows
                        End Function, IntPtr.Zero)
            Return messageWindowHandle
        End Function
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WeldaRio.SplashForm
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Me.MinimumSplashScreenDisplayTime = 0
            Return MyBase.OnInitialize(commandLineArgs)
        End Function
    End Class
End Namespace
