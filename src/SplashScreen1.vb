''' <summary>
''' Shown by My.Application while the main window loads.
''' </summary>
Public Class SplashScreen1

End Class
