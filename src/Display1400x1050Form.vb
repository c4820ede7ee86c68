''' <summary>
''' Declares a class with an empty body that defines no state or logic.
''' </summary>
Public Class Display1400x1050Form

End Class
