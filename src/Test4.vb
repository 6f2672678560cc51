''' <summary>
''' A window with no handlers of its own; Form1's Button18 opens it.
''' </summary>
Public Class Test4

End Class
