''' <summary>
''' Declares a class that contributes no members, state or event handling here.
''' </summary>
Public Class Display1440x900Form

End Class
