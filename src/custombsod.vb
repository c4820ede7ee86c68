''' <summary>
''' The custom screen. MakeBSOD puts the loaded .bsod text into custombsodtext; the colour and the
''' size come from main_exprt's preview and custom resolution.
''' </summary>
Public Class custombsod

    Private Sub custombsod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = main_exprt.tbBSODFile.BackColor
        Me.Size = New Size(main_exprt.tbSwidth.Text, main_exprt.tbSheight.Text)
    End Sub
End Class
