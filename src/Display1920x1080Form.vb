''' <summary>
''' Declares a class that has an empty body with no fields or methods.
''' </summary>
Public Class Display1920x1080Form

End Class
