''' <summary>
''' Reports whether Caps Lock, Num Lock and Scroll Lock are toggled on, returning each as a ByRef
''' Boolean filled from GetKeyState. The enum supplies the Windows virtual-key codes passed to that
''' call.
''' </summary>
Friend Class clsKeyboard

    ''' <summary>
    ''' Values are Windows virtual-key codes; for example keyCapsLock is &amp;H14 (20) and
    ''' keyNumLock is &amp;H90 (144).
    ''' </summary>
    Enum enumKeys
        keyBackspace = &H8
        keyTab = &H9
        keyReturn = &HD
        keyShift = &H10
        keyControl = &H11
        keyAlt = &H12
        keyPause = &H13
        keyEscape = &H1B
        keySpace = &H20
        keyEnd = &H23
        keyHome = &H24
        keyLeft = &H25
        KeyUp = &H26
        keyRight = &H27
        KeyDown = &H28
        keyInsert = &H2D
        keyDelete = &H2E
        keyF1 = &H70
        keyF2 = &H71
        keyF3 = &H72
        keyF4 = &H73
        keyF5 = &H74
        keyF6 = &H75
        keyF7 = &H76
        keyF8 = &H77
        keyF9 = &H78
        keyF10 = &H79
        keyF11 = &H7A
        keyF12 = &H7B
        keyNumLock = &H90
        keyScrollLock = &H91
        keyCapsLock = &H14
    End Enum

    Private Const KEYEVENTF_EXTENDEDKEY As Short = &H1
    Private Const KEYEVENTF_KEYUP As Short = &H2

    Private Declare Function MapVirtualKey Lib "user32" Alias "MapVirtualKeyA" (ByVal wCode As Integer, ByVal wMapType As Integer) As Integer
    '  See Also    VkKeyScan, VkKeyScanEx, RegisterHotKey, ToAscii, ToAsciiEx, ToUnicode, ToUnicodeEx
    Private Declare Function VkKeyScan Lib "user32" Alias "VkKeyScanA" (ByVal ch As Byte) As Short
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short

    Public Sub GetLockStatus(ByRef bCapsLock As Boolean, ByRef bNumLock As Boolean, ByRef bScrollLock As Boolean)

        ' Get CapsLock Status
        On Error GoTo Err_Handler
        ' The low bit of the result is the toggle state.
        bCapsLock = ((GetKeyState(enumKeys.keyCapsLock) And 1) <> 0)
        ' When Num Lock is held down but toggled off, the result has its high bit set and its low
        ' bit clear, so the And 1 test gives False.
        bNumLock = ((GetKeyState(enumKeys.keyNumLock) And 1) <> 0)
        bScrollLock = ((GetKeyState(enumKeys.keyScrollLock) And 1) <> 0)
        Exit Sub

Err_Handler:
        ' An error leaves any flags not yet assigned at the values the caller passed in.
        MsgBox("Caps Lock keystate - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)

    End Sub

End Class
