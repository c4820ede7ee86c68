''' <summary>
''' Declares a class whose body here holds no fields, methods or events.
''' </summary>
Public Class Resolution2048x1080Form

End Class
