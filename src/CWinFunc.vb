Imports System.Array
Public Class CWinFunc
    ''' <summary>
    ''' Message record whose fields are laid out in order as hwnd, message, wParam, lParam, time and
    ''' the cursor point.
    ''' </summary>
    Public Structure MSG
        Dim hwnd, message As Long, wParam, lParam As Long
        Dim time As Long, pt As POINTAPI
    End Structure

    Public Structure POINTAPI
        Dim x As Long, y As Long
    End Structure

    ''' <summary>
    ''' Fills the caller's array with one state byte per virtual key, so the array passed must hold
    ''' 256 bytes.
    ''' </summary>
    Declare Function GetKeyboardState Lib "user32" (ByVal lpKeyState() As Byte) As Boolean
    Public Const PM_NOREMOVE = 0
    Public Const WM_KEYDOWN = &H100
    Public Const WM_KEYUP = &H101
    Public Const VK_RETURN = &HD
End Class
