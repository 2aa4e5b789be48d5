''' <summary>
''' The Windows video capture (avicap32) and window (user32) calls that SecurityCam uses, with the
''' capture device index and preview window handle they share.
''' </summary>
Module CaptureAPI

    ''' <summary>
    ''' The capture messages are offsets from WM_USER (0x400), so WM_CAP_DRIVER_CONNECT, for
    ''' example, is 0x400 + 10 = 0x40A.
    ''' </summary>
    Public Const WM_CAP As Integer = &H400
    Public Const WM_CAP_DRIVER_CONNECT As Integer = WM_CAP + 10
    Public Const WM_CAP_DRIVER_DISCONNECT As Integer = WM_CAP + 11
    Public Const WM_CAP_EDIT_COPY As Integer = WM_CAP + 30
    Public Const WM_CAP_SET_PREVIEW As Integer = WM_CAP + 50
    Public Const WM_CAP_SET_PREVIEWRATE As Integer = WM_CAP + 52
    Public Const WM_CAP_SET_SCALE As Integer = WM_CAP + 53
    ''' <summary>
    ''' These are combined as the dwStyle of capCreateCaptureWindowA, so the preview opens as a
    ''' visible child inside its parent window.
    ''' </summary>
    Public Const WS_CHILD As Integer = &H40000000
    Public Const WS_VISIBLE As Integer = &H10000000

    ''' <summary>
    ''' iDevice selects the capture driver, where 0 is the first installed one. hHwnd holds the
    ''' window handle that capCreateCaptureWindowA returns, and the capture messages are sent to it.
    ''' </summary>
    Public iDevice As Integer = 0
    Public hHwnd As Integer

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

    Public Declare Function DestroyWindow Lib "user32" (ByVal hwnd As Integer) As Boolean

    Public Declare Function capCreateCaptureWindowA Lib "avicap32.dll" (ByVal lpszWindowName As String, ByVal dwStyle As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hWndParent As Integer, ByVal nID As Integer) As Integer

    ''' <summary>
    ''' This fills the caller's preallocated name and version strings, up to cbName and cbVer
    ''' characters. It returns False when no driver exists at index wDriver (0 to 9).
    ''' </summary>
    Public Declare Function capGetDriverDescriptionA Lib "avicap32.dll" (ByVal wDriver As Short, ByVal lpszName As String, ByVal cbName As Integer, ByVal lpszVer As String, ByVal cbVer As Integer) As Boolean

End Module
