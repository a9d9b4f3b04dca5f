' Stand-in for My.Computer.Keyboard.CapsLock, which in this machine's VB run-time library always
' answers False. Compiled into the program; it asks GetKeyState, as the run-time library does on
' Windows, and so reaches the stand-in in stubs/win32 here.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property Keyboard() As MyKeyboard
            Get
                Return New MyKeyboard
            End Get
        End Property

    End Class

    Friend Class MyKeyboard
        Inherits Microsoft.VisualBasic.Devices.Keyboard

        Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short

        Public Shadows ReadOnly Property CapsLock() As Boolean
            Get
                Return (GetKeyState(clsKeyboard.enumKeys.keyCapsLock) And 1) <> 0
            End Get
        End Property

    End Class

End Namespace
