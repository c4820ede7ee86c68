''' <summary>
''' Edits .bsod files, which are plain text read and written whole.
''' </summary>
Public Class bsod_editor

    ' Handles btnOpen.Click
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' The dialog starts in the process's current directory. ShowDialog's result is not read
        ' here, because loading happens in the FileOk handler, which runs only once the user
        ' confirms a file.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory
        OpenFileDialog1.ShowDialog()
    End Sub
    ' Handles OpenFileDialog1.FileOk
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Replaces the whole box with the file's entire text, so anything typed before is lost.
        tbBSODText.Text = IO.File.ReadAllText(OpenFileDialog1.FileName)
    End Sub
    ' Handles btnSave.Click
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving mirrors opening: the dialog starts in the same current directory, and writing
        ' waits for FileOk.
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory
        SaveFileDialog1.ShowDialog()
    End Sub
    ' Handles SaveFileDialog1.FileOk
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Writes the box's text whole, replacing any file already at that path.
        IO.File.WriteAllText(SaveFileDialog1.FileName, tbBSODText.Text)
    End Sub
End Class
