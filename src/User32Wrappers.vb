''' <summary>
''' Declares the user32 window-style functions and the flag values they take, so a caller can read a
''' window's extended style, add the layered or click-through bits, and then set the window's
''' transparency by color key or alpha.
''' </summary>
Public Class User32Wrappers
    Enum WS_EX As Integer
        Transparent = &H20
        Layered = &H80000
    End Enum
    Enum GWL As Integer
        ExStyle = (-20)
    End Enum
    Enum LWA As Integer
        ColorKey = &H1
        Alpha = &H2
    End Enum
    Declare Function GetWindowLong Lib "user32" (ByVal hWnd As IntPtr, ByVal nIndex As GWL) As Integer
    Declare Function SetWindowLong Lib "user32" (ByVal hWnd As IntPtr, ByVal nIndex As GWL, ByVal dsNewLong As WS_EX) As Integer
    Declare Function SetLayeredWindowAttributes Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal crKey As Integer, ByVal alpha As Byte, ByVal dwFlags As LWA) As Boolean
End Class
