''' <summary>
''' Shows a quality picture larger while the mouse is held on it (its BackgroundImage).
''' </summary>
Public Class IQZoom

End Class
