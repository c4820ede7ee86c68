''' <summary>
''' Declares a class whose Load handler is wired to the base Load event but runs no code.
''' </summary>
Public Class Display1336x768Form

    Private Sub Display1336x768Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
