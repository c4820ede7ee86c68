''' <summary>
''' Declares class _1152x864 with an empty body and no members.
''' </summary>
Public Class _1152x864

End Class
