Module Module1

    ' Shared by every page: the task handlers reset a, and Rechner_Click keeps the calculator's
    ' process in p.
    Public a As Integer
    Public p As Process

    Declare Function SetWindowPos Lib "user32" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr,
        ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

End Module
