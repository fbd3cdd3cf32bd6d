''' <summary>
''' The Windows API (user32) calls that reach the chat room window of another program: finding the
''' room and its input box, pasting the clipboard there and sending it, and a click at a point of
''' a window.
''' </summary>
Module api
    Private Const WM_KEYDOWN As Integer = &H100
    Private Const WM_KEYUP As Integer = &H101
    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_LBUTTONUP As Integer = &H202
    Private Const WM_PASTE As Integer = &H302
    Private Const VK_RETURN As Integer = &HD
    Private Const MK_LBUTTON As Integer = &H1

    Public Declare Auto Function FindWindow Lib "user32.dll" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Public Declare Auto Function FindWindowEx Lib "user32.dll" (ByVal hwndParent As IntPtr, ByVal hwndChildAfter As IntPtr, ByVal lpszClass As String, ByVal lpszWindow As String) As IntPtr
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    ''' <summary>
    ''' Pastes the clipboard, which the caller has just set, into the room's input box hwnd, and
    ''' sends it with the Enter key.
    ''' </summary>
    Public Sub Palsend(ByVal hwnd As IntPtr)
        SendMessage(hwnd, WM_PASTE, IntPtr.Zero, IntPtr.Zero)
        SendMessage(hwnd, WM_KEYDOWN, New IntPtr(VK_RETURN), IntPtr.Zero)
        SendMessage(hwnd, WM_KEYUP, New IntPtr(VK_RETURN), IntPtr.Zero)
    End Sub

    ''' <summary>
    ''' A left button down and up at point, in the client coordinates of hwnd.
    ''' </summary>
    Public Sub SendClick(ByVal hwnd As IntPtr, ByVal point As Point)
        Dim lParam As New IntPtr((point.Y << 16) Or (point.X And &HFFFF))
        SendMessage(hwnd, WM_LBUTTONDOWN, New IntPtr(MK_LBUTTON), lParam)
        SendMessage(hwnd, WM_LBUTTONUP, IntPtr.Zero, lParam)
    End Sub
End Module
