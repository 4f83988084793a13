''' <summary>
''' Declares the class with no members or behaviour of its own.
''' </summary>
Public Class frmSplashScreen
End Class
