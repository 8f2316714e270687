' Stand-in for the five Windows user32/gdi32 functions that frmMain declares (GetDesktopWindow, GetWindowRect,
' GetDC, GetDeviceCaps, ReleaseDC). No Windows DLL is to be had here: they answer from the real screen through
' Windows Forms (Screen.PrimaryScreen and the display's DPI from a Graphics), with the same signatures.
Module User32

    Private Const DesktopWindow As Integer = 1
    Private ReadOnly DeviceContexts As New Dictionary(Of Integer, Graphics)
    Private NextDC As Integer = 1

    Public Function GetDesktopWindow() As Integer
        Return DesktopWindow
    End Function

    ' The desktop window's rectangle is the primary screen's bounds; any other window is unknown here.
    Public Function GetWindowRect(ByVal hwnd As Integer, ByRef lpRect As frmMain.RECT) As Boolean
        If hwnd <> DesktopWindow Then Return False
        Dim b As Rectangle = Screen.PrimaryScreen.Bounds
        lpRect.x1 = b.Left
        lpRect.y1 = b.Top
        lpRect.x2 = b.Right
        lpRect.y2 = b.Bottom
        Return True
    End Function

    ' A device context for the desktop is a Graphics of the display, kept until ReleaseDC.
    Public Function GetDC(ByVal hwnd As Integer) As Integer
        If hwnd <> DesktopWindow Then Return 0
        Dim hdc As Integer = NextDC
        NextDC += 1
        DeviceContexts(hdc) = Graphics.FromHwnd(IntPtr.Zero)
        Return hdc
    End Function

    ' nIndex 88 is LOGPIXELSX and 90 LOGPIXELSY, the display's dots per inch.
    Public Function GetDeviceCaps(ByVal hdc As Integer, ByVal nIndex As Integer) As Integer
        If Not DeviceContexts.ContainsKey(hdc) Then Return 0
        Select Case nIndex
            Case 88 : Return CInt(DeviceContexts(hdc).DpiX)
            Case 90 : Return CInt(DeviceContexts(hdc).DpiY)
        End Select
        Return 0
    End Function

    Public Function ReleaseDC(ByVal hwnd As Integer, ByVal hdc As Integer) As Integer
        If Not DeviceContexts.ContainsKey(hdc) Then Return 0
        DeviceContexts(hdc).Dispose()
        DeviceContexts.Remove(hdc)
        Return 1
    End Function

End Module
