''' <summary>
''' Declares a class with no members, defining no behavior in this code.
''' </summary>
Public Class Display1680x1050Form

End Class
