''' <summary>
''' Declares a class whose body is empty, so it adds no behavior here.
''' </summary>
Public Class Display1280x800Form

End Class
