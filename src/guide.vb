''' <summary>
''' Holds no code here; Main's Button26 opens it as a modal dialog.
''' </summary>
Public Class guide

End Class
