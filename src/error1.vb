''' <summary>
''' Holds no code here; Main's Load shows it when the update check fails.
''' </summary>
Public Class error1

End Class
