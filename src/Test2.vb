''' <summary>
''' A window with no handlers of its own; Form1's Button11 opens it.
''' </summary>
Public Class Test2

End Class
