''' <summary>
''' Adds no members; Form1's Button3 opens it as a visible window.
''' </summary>
Public Class Help

End Class
