''' <summary>
''' Declares a class whose body holds nothing, so it adds no behavior.
''' </summary>
Public Class Display1600x1200Form

End Class
