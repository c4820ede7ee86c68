''' <summary>
''' The normal-mode window. Its menu leads back to main_exprt, and closing it ends the program.
''' </summary>
Public Class main_nrml

    ' Handles ExpertModeToolStripMenuItem.Click
    Private Sub ExpertModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpertModeToolStripMenuItem.Click
        ' The mirror of main_exprt's NormalModeToolStripMenuItem_Click.
        Me.WindowState = FormWindowState.Minimized
        Me.Visible = False
        main_exprt.Visible = True
        main_exprt.WindowState = FormWindowState.Normal
        main_exprt.TopMost = True
        main_exprt.TopMost = False
        main_exprt.Show()
    End Sub

    Private Sub main_nrml_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's Application.Exit raises FormClosing again on every form, this one too, so the
        ' call is made once, not again from inside Application.Exit.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub
End Class
