''' <summary>
''' Declares a class that has no fields, methods or event handlers here.
''' </summary>
Public Class Display1280x720Form

End Class
