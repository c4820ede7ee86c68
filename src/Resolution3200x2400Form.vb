''' <summary>
''' Declares a class whose body here holds no fields, methods or events.
''' </summary>
Public Class Resolution3200x2400Form

End Class
