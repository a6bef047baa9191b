Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Thin wrapper over the native SDK: each call checks the SDK's integer result and turns any
''' nonzero value into a RongtoScaleTransferException that carries the code. LoadConfiguration must
''' run first, because it loads the DLL from the SDK folder; the name-based DllImport calls below
''' then bind to that already-loaded module.
''' </summary>
Friend NotInheritable Class RongtoNativeScaleGateway
    Implements IRongtoScaleGateway

    Private Const DllFileName As String = "rtslabelscale.dll"
    Private Const ConfigFileName As String = "SYSTEM.CFG"
    Private ReadOnly _sdkDirectory As String

    ''' <summary>
    ''' StdCall matches the native callback convention. The Boolean return is marshalled as a 4-byte
    ''' Win32 BOOL by default.
    ''' </summary>
    <UnmanagedFunctionPointer(CallingConvention.StdCall)>
    Private Delegate Function GetIsCancelCallback() As Boolean
    ''' <summary>
    ''' Held in a field because native code keeps only a raw function pointer. If the delegate were
    ''' garbage-collected while the SDK still called it, the process would crash.
    ''' </summary>
    Private _cancelCallback As GetIsCancelCallback

    ''' <summary>
    ''' Shared by all instances: the DLL is loaded once per process, and the handle is never
    ''' released.
    ''' </summary>
    Private Shared ReadOnly NativeLoadLock As New Object()
    Private Shared _nativeLibraryHandle As IntPtr = IntPtr.Zero

    Public Sub New()
        ' Default layout expects the DLL and SYSTEM.CFG in a RongtoSdk folder next to the
        ' executable.
        Me.New(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RongtoSdk"))
    End Sub

    Friend Sub New(sdkDirectory As String)
        If String.IsNullOrWhiteSpace(sdkDirectory) Then
            Throw New ArgumentException("SDK qovluğu boş ola bilməz.",
                                        NameOf(sdkDirectory))
        End If

        ' Resolved once against the current directory, so later working-directory changes do not
        ' move the SDK, and the SDK always receives absolute paths.
        _sdkDirectory = Path.GetFullPath(sdkDirectory)
    End Sub

    Public Sub LoadConfiguration() Implements IRongtoScaleGateway.LoadConfiguration
        EnsureNativeLibraryLoaded()

        Dim configPath As String = Path.Combine(_sdkDirectory, ConfigFileName)
        If Not File.Exists(configPath) Then
            Throw New RongtoScaleTransferException(
                "Rongto konfiqurasiya faylı tapılmadı: " & configPath)
        End If

        ' The config path is passed as an ANSI string, per the LPStr marshalling below.
        Dim resultCode As Integer = NativeMethods.rtscaleLoadIniFile(configPath)
        If resultCode <> 0 Then
            Throw New RongtoScaleTransferException(
                "Rongto konfiqurasiyası yüklənmədi. SDK cavabı: " & resultCode.ToString())
        End If
    End Sub

    Public Sub ConfigureCancellation(isCancellationRequested As Func(Of Boolean)) _
              Implements IRongtoScaleGateway.ConfigureCancellation
        If isCancellationRequested Is Nothing Then
            Throw New ArgumentNullException(NameOf(isCancellationRequested))
        End If

        ' Wraps the Func in the StdCall delegate type. Calling this again replaces the callback
        ' both in the field and on the native side.
        _cancelCallback = Function() isCancellationRequested()
        NativeMethods.rtscaleSetIsCancelCallback(_cancelCallback)
    End Sub

    Public Function Connect(ipAddress As String) As Integer Implements IRongtoScaleGateway.Connect
        Dim connectionId As Integer = 0
        ' The SDK writes the new connection id through the ByRef argument. It is used only when
        ' the result code is 0.
        Dim resultCode As Integer = NativeMethods.rtscaleConnect(ipAddress, 0, connectionId)
        If resultCode <> 0 Then
            Throw New RongtoScaleTransferException(
                $"{ipAddress} ünvanlı tərəziyə qoşulmaq mümkün olmadı. SDK cavabı: {resultCode}")
        End If

        Return connectionId
    End Function

    Public Sub ClearPluData(connectionId As Integer) Implements IRongtoScaleGateway.ClearPluData
        Dim resultCode As Integer = NativeMethods.rtscaleClearPLUData(connectionId)
        If resultCode <> 0 Then
            Throw New RongtoScaleTransferException(
                "Tərəzidəki əvvəlki PLU məlumatları silinmədi. SDK cavabı: " &
                resultCode.ToString())
        End If
    End Sub

    Public Sub DownloadPlu(connectionId As Integer, pluJson As String, batchIndex As Integer) _
              Implements IRongtoScaleGateway.DownloadPlu
        Dim resultCode As Integer = NativeMethods.rtscaleDownLoadPLU(connectionId,
                                                                     pluJson,
                                                                     batchIndex)
        If resultCode <> 0 Then
            Throw New RongtoScaleTransferException(
                $"{batchIndex + 1}-ci paket tərəziyə göndərilmədi. SDK cavabı: {resultCode}")
        End If
    End Sub

    Public Sub Disconnect(connectionId As Integer) Implements IRongtoScaleGateway.Disconnect
        Dim resultCode As Integer = NativeMethods.rtscaleDisConnect(connectionId)
        If resultCode <> 0 Then
            Throw New RongtoScaleTransferException(
                "Tərəzi bağlantısı düzgün bağlanmadı. SDK cavabı: " & resultCode.ToString())
        End If
    End Sub

    Private Sub EnsureNativeLibraryLoaded()
        ' Checked before the lock so that a 64-bit process fails with a clear message instead of a
        ' BadImageFormatException from LoadLibrary.
        If Environment.Is64BitProcess Then
            Throw New RongtoScaleTransferException(
                "Rongto Win32 SDK yalnız proqramın x86 rejimində işləməsini dəstəkləyir.")
        End If

        ' The lock makes concurrent first calls load the DLL only once; later calls return at
        ' once.
        SyncLock NativeLoadLock
            If _nativeLibraryHandle <> IntPtr.Zero Then
                Return
            End If

            Dim dllPath As String = Path.Combine(_sdkDirectory, DllFileName)
            If Not File.Exists(dllPath) Then
                Throw New RongtoScaleTransferException(
                    "Rongto SDK faylı tapılmadı: " & dllPath)
            End If

            ' On failure the handle stays IntPtr.Zero, so the next call tries to load again.
            _nativeLibraryHandle = NativeMethods.LoadLibrary(dllPath)
            If _nativeLibraryHandle = IntPtr.Zero Then
                ' This returns the right code only because the declaration sets
                ' SetLastError:=True.
                Dim win32Code As Integer = Marshal.GetLastWin32Error()
                Throw New RongtoScaleTransferException(
                    $"Rongto SDK yüklənmədi (Windows xətası {win32Code}): {dllPath}")
            End If
        End SyncLock
    End Sub

    Private NotInheritable Class NativeMethods

        ''' <summary>
        ''' With CharSet.Unicode this binds to LoadLibraryW, so the full DLL path is passed as
        ''' UTF-16.
        ''' </summary>
        <DllImport("kernel32.dll",
                   EntryPoint:="LoadLibrary",
                   CharSet:=CharSet.Unicode,
                   SetLastError:=True)>
        Friend Shared Function LoadLibrary(fileName As String) As IntPtr
        End Function

        ''' <summary>
        ''' The SDK string functions take narrow ANSI strings, hence CharSet.Ansi together with
        ''' LPStr on each string parameter.
        ''' </summary>
        <DllImport(DllFileName,
                   CharSet:=CharSet.Ansi,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Function rtscaleLoadIniFile(
              <MarshalAs(UnmanagedType.LPStr)> configFileName As String) As Integer
        End Function

        <DllImport(DllFileName,
                   CharSet:=CharSet.Ansi,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Function rtscaleConnect(
              <MarshalAs(UnmanagedType.LPStr)> address As String,
              baudRate As Integer,
              ByRef connectionId As Integer) As Integer
        End Function

        <DllImport(DllFileName,
                   CharSet:=CharSet.Ansi,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Function rtscaleDisConnect(connectionId As Integer) As Integer
        End Function

        <DllImport(DllFileName,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Function rtscaleClearPLUData(connectionId As Integer) As Integer
        End Function

        <DllImport(DllFileName,
                   CharSet:=CharSet.Ansi,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Function rtscaleDownLoadPLU(
              connectionId As Integer,
              <MarshalAs(UnmanagedType.LPStr)> pluJson As String,
              batchIndex As Integer) As Integer
        End Function

        <DllImport(DllFileName,
                   CallingConvention:=CallingConvention.StdCall)>
        Friend Shared Sub rtscaleSetIsCancelCallback(callback As GetIsCancelCallback)
        End Sub

        ''' <summary>
        ''' A private constructor keeps this holder of Shared declarations from being instantiated.
        ''' </summary>
        Private Sub New()
        End Sub
    End Class
End Class
