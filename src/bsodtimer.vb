''' <summary>
''' The countdown that MakeBSOD opens beside every screen. The screens have no close box; at zero
''' this window closes every open form but the two main windows, then itself.
''' </summary>
Public Class bsodtimer

    Private secondsLeft As Integer

    Private Sub bsodtimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        secondsLeft = main_exprt.ComboBox2.Text
        lblSecondsLeft.Text = secondsLeft
        Timer1.Start()
    End Sub

    ' Handles Timer1.Tick
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        secondsLeft -= 1
        lblSecondsLeft.Text = secondsLeft
        If secondsLeft <= 0 Then
            Timer1.Stop()
            ' Closing changes Application.OpenForms, so the screens are gathered first.
            Dim screens As New List(Of Form)
            For Each f As Form In Application.OpenForms
                If Not (TypeOf f Is main_exprt Or TypeOf f Is main_nrml Or f Is Me) Then screens.Add(f)
            Next
            For Each f As Form In screens
                f.Close()
            Next
            Me.Close()
        End If
    End Sub
End Class
