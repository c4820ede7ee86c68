''' <summary>
''' Declares a class whose body here holds no fields, methods or events.
''' </summary>
Public Class Resolution4096x3072Form

End Class
