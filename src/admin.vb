' Checks once, when the shared fields first initialize, whether the current Windows user is in the
' built-in Administrators role; IsAdmin returns that cached result.
Imports System.Security.Principal

Public Class admin

    Public Shared identity = Security.Principal.WindowsIdentity.GetCurrent
    Public Shared principal = New Security.Principal.WindowsPrincipal(identity)
    Public Shared isElevated As Boolean = principal.IsInRole(WindowsBuiltInRole.Administrator)


    Public Shared Function IsAdmin()
        If isElevated = True Then
            Return True
        ElseIf isElevated = False Then
            Return False
        End If
    End Function
End Class
