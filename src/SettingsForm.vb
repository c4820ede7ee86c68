''' <summary>
''' The settings dialog. The shared paths name the settings file that Settings reads and writes.
''' </summary>
Public Class SettingsForm

    Public Shared filesFolderPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.ProductName)
    Public Shared settingsFilePath As String = IO.Path.Combine(filesFolderPath, "settings.txt")

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbStartupForm.Checked = Settings.GetSetting("startupform") = "1"
    End Sub
    ' Handles btnOK.Click
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Settings.SaveSetting("startupform", cbStartupForm.Checked.ToInteger)
        Me.Close()
    End Sub
End Class
