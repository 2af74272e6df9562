''' <summary>
''' Holds no code of its own here; Main's Button27 opens it as a modal dialog.
''' </summary>
Public Class Developers

End Class
