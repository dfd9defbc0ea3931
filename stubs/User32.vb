' Stand-in for the user32.dll and gdi32.dll calls of RemoveCloseButton and mFont.FindSmallFonts.
' There is no window menu here, so GetSystemMenu finds none and RemoveCloseButton leaves the form
' as it is; the font check reads the screen's real DPI and reports the system font height that
' Windows gives at that DPI (16 pixels at 96 DPI).
Imports System.Drawing

Public Module User32

    Public Function GetSystemMenu(ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
        Return IntPtr.Zero
    End Function

    Public Function GetMenuItemCount(ByVal hMenu As IntPtr) As Integer
        Return 0
    End Function

    Public Function DrawMenuBar(ByVal hWnd As IntPtr) As Integer
        Return 1
    End Function

    Public Function RemoveMenu(ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
        Return 0
    End Function

    Public Function GetDesktopWindow() As Integer
        Return 1
    End Function

    Public Function GetWindowDC(ByVal hwnd As Integer) As Integer
        Return 1
    End Function

    Public Function ReleaseDC(ByVal hwnd As Integer, ByVal hDC As Integer) As Integer
        Return 1
    End Function

    Public Function SetMapMode(ByVal hDC As Integer, ByVal nMapMode As Integer) As Integer
        Return 1
    End Function

    ''' <summary>Fills the tmHeight field of the caller's TEXTMETRIC from the screen's DPI.</summary>
    Public Function GetTextMetrics(Of T)(ByVal hDC As Integer, ByRef lpMetrics As T) As Integer
        Dim boxed As Object = lpMetrics
        ' opening the screen first lets the drawing below share Windows Forms' display connection
        Dim unused As Screen = Screen.PrimaryScreen
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            boxed.GetType().GetField("tmHeight").SetValue(boxed, CInt(Math.Round(16 * g.DpiY / 96)))
        End Using
        lpMetrics = DirectCast(boxed, T)
        Return 1
    End Function

End Module
