Imports System.Runtime.InteropServices

Namespace ToastNotifications
Friend Module NativeMethods

    ''' <summary>
    ''' Returns the handle of the window that currently has foreground focus, or zero when no window
    ''' does.
    ''' </summary>
    <DllImport("user32")> _
    Friend Function GetForegroundWindow() As IntPtr
    End Function

    <DllImport("user32")> _
    Friend Function SetForegroundWindow(hWnd As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' dwTime is the animation length in milliseconds, and dwFlags is a bitwise Or of Win32 AW_
    ''' flags.
    ''' </summary>
    <DllImport("user32")> _
    Friend Function AnimateWindow(hWnd As IntPtr, _
                                  dwTime As Integer, _
                                  dwFlags As Integer) As Boolean
    End Function

    ''' <summary>
    ''' The returned region handle must be freed with DeleteObject unless it is handed to a window
    ''' with SetWindowRgn, which then owns it.
    ''' </summary>
    <DllImport("Gdi32.dll")> _
    Friend Function CreateRoundRectRgn(nLeftRect As Integer, _
                                       nTopRect As Integer, _
                                       nRightRect As Integer, _
                                       nBottomRect As Integer, _
                                       nWidthEllipse As Integer, _
                                       nHeightEllipse As Integer) As IntPtr
    End Function

End Module
End Namespace
