''' <summary>
''' Declares a class that adds no members or behavior of its own here.
''' </summary>
Public Class Display1280x1024Form

End Class
