' Stand-in for My.Computer.Keyboard's modifier keys. Under Mono the real one reads
' Control.ModifierKeys, which only knows keys that the program's own windows received, so keys
' held while the program starts are never seen. This one asks the X server (libX11) which keys
' are down; the left and the right key both count.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As New XKeyboard
    End Class

    Friend Class XKeyboard
        Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
        Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
        Private Declare Function XQueryKeymap Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keys As Byte()) As Integer
        Private Declare Function XKeysymToKeycode Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte

        Public ReadOnly Property AltKeyDown As Boolean
            Get
                Return KeyDown(&HFFE9, &HFFEA)
            End Get
        End Property

        Public ReadOnly Property ShiftKeyDown As Boolean
            Get
                Return KeyDown(&HFFE1, &HFFE2)
            End Get
        End Property

        Public ReadOnly Property CtrlKeyDown As Boolean
            Get
                Return KeyDown(&HFFE3, &HFFE4)
            End Get
        End Property

        ''' <summary>
        ''' True when the key of either keysym is down. XQueryKeymap fills one bit a keycode.
        ''' </summary>
        Private Function KeyDown(left As Integer, right As Integer) As Boolean
            Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
            If display = IntPtr.Zero Then Return False
            Dim keys(31) As Byte
            XQueryKeymap(display, keys)
            Dim down As Boolean = False
            For Each keysym In {left, right}
                Dim code As Integer = XKeysymToKeycode(display, New IntPtr(keysym))
                If code > 0 AndAlso (keys(code \ 8) And (1 << (code Mod 8))) <> 0 Then down = True
            Next
            XCloseDisplay(display)
            Return down
        End Function
    End Class
End Namespace
