''' <summary>
''' Declares a class that adds no state, methods or handlers of its own.
''' </summary>
Public Class Display1920x1200Form

End Class
