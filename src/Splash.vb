''' <summary>
''' Shown by BSC_Load while the main form loads, then hidden.
''' </summary>
Public Class Splash

End Class
