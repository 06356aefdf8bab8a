''' <summary>
''' Declares user32 calls and constants for dragging and animating windows: ReleaseCapture followed
''' by SendMessage with WmSyscommand starts a move, and AnimateWindow takes the Aw flags combined
''' with Or.
''' </summary>
Public Module WinForm

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Boolean

    Public Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Boolean

    Public Declare Function AnimateWindow Lib "user32" Alias "AnimateWindow" (ByVal hwnd As IntPtr, ByVal dwTime As Integer, ByVal dwFlags As Integer) As Boolean

    Public Const WmSyscommand As Integer = &H112
    ''' <summary>
    ''' Unlike the other constants, this is a Long, so it has to be converted to Integer to pass as
    ''' SendMessage's wParam.
    ''' </summary>
    Public Const ScMove As Long = &HF012
    Public Const Htcaption As Integer = 2
    Public Const AwHorPositive As Integer = &H1
    Public Const AwHorNegative As Integer = &H2
    Public Const AwVerPositive As Integer = &H4
    Public Const AwVerNegative As Integer = &H8
    Public Const AwCenter As Integer = &H10
    Public Const AwHide As Integer = &H10000
    Public Const AwActivate As Integer = &H20000
    Public Const AwSlide As Integer = &H40000
    Public Const AwBlend As Integer = &H80000

End Module
