''' <summary>
''' Keeps settings as name=value lines in the text file at SettingsForm.settingsFilePath. GetSetting
''' and SaveSetting both call CreateSettingsFile first, so the folder and a default file holding
''' startupform=1 and startupupdate=1 exist before any read or write.
''' </summary>
Public Class Settings

    Public Shared Sub CreateSettingsFile()
        If System.IO.Directory.Exists(SettingsForm.filesFolderPath) = False Then System.IO.Directory.CreateDirectory(SettingsForm.filesFolderPath)
        If System.IO.File.Exists(SettingsForm.settingsFilePath) = False Then
            Dim defaultValue As String = "startupform=1" & vbNewLine &
                                         "startupupdate=1"
            System.IO.File.WriteAllText(SettingsForm.settingsFilePath, defaultValue)
        End If
    End Sub

    ''' <summary>
    ''' Scans lines in file order and returns at the first whose GetSplit name equals Name, so with
    ''' a duplicate name the earlier line wins; no match gives an empty string.
    ''' </summary>
    Public Shared Function GetSetting(ByVal Name As String) As String
        CreateSettingsFile()

        Dim settingString As String() = IO.File.ReadAllLines(SettingsForm.settingsFilePath)
        For Each word As String In settingString
            ' A line without "=" holds no setting; the value is everything after the first "=".
            If word.Contains("=") = False Then Continue For
            Dim wName As String = word.GetSplit(0, "=")
            Dim wValue As String = word.Substring(word.IndexOf("=") + 1)
            If wName = Name Then
                Return wValue
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Rewrites the whole file: lines without "=" are kept unchanged, every line whose name matches
    ''' takes Value (startupform=1 becomes startupform=0 for Value "0"), and a name not already
    ''' present is not appended.
    ''' </summary>
    Public Shared Sub SaveSetting(ByVal Name As String, ByVal Value As String)
        CreateSettingsFile()

        Dim settingString As String() = IO.File.ReadAllLines(SettingsForm.settingsFilePath)
        Dim newList As New List(Of String)
        For Each word As String In settingString
            If word.Contains("=") = False Then newList.Add(word) : Continue For
            Dim wName As String = word.GetSplit(0, "=")
            Dim wValue As String = word.Substring(word.IndexOf("=") + 1)
            If wName = Name Then wValue = Value
            newList.Add(wName & "=" & wValue)
        Next

        IO.File.WriteAllLines(SettingsForm.settingsFilePath, newList.ToArray)
    End Sub

End Class
