''' <summary>
''' A window with no handlers of its own; Form1's Button15 opens it.
''' </summary>
Public Class Test3

End Class
