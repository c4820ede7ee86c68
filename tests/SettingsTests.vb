''' <summary>
''' The rules under the settings file: GetSetting, SaveSetting, CreateSettingsFile, GetSplit and SetSplit.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Names match only in full: "startup" is a prefix of both names yet gives "", just as an
    ''' unknown name does.
    ''' </summary>
    <Fact>
    Public Sub GetSettingOfAnUnknownNameIsEmpty()
        Ui.Run(Sub()
                   IO.File.WriteAllLines(SettingsForm.settingsFilePath, {"startupform=1", "startupupdate=0"})
                   Assert.Equal("", Settings.GetSetting("nosuchname"))
                   Assert.Equal("", Settings.GetSetting("startup"))
                   Assert.Equal("0", Settings.GetSetting("startupupdate"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Only the named line's value changes and the line order stays. Saving an unknown name adds no
    ''' line.
    ''' </summary>
    <Fact>
    Public Sub SaveSettingChangesTheNamedLineInPlaceAndAppendsNothing()
        Ui.Run(Sub()
                   IO.File.WriteAllLines(SettingsForm.settingsFilePath, {"startupform=1", "startupupdate=1"})
                   Settings.SaveSetting("startupform", "0")
                   Settings.SaveSetting("nosuchname", "1")
                   Assert.Equal({"startupform=0", "startupupdate=1"}, IO.File.ReadAllLines(SettingsForm.settingsFilePath))
               End Sub)
    End Sub

    ''' <summary>
    ''' The defaults are written only when the file is missing; an existing file is left exactly as
    ''' it is, even with one line.
    ''' </summary>
    <Fact>
    Public Sub CreateSettingsFileWritesTheDefaultsOnlyWhenTheFileIsMissing()
        Ui.Run(Sub()
                   IO.File.Delete(SettingsForm.settingsFilePath)
                   Settings.CreateSettingsFile()
                   Assert.Equal({"startupform=1", "startupupdate=1"}, IO.File.ReadAllLines(SettingsForm.settingsFilePath))
                   IO.File.WriteAllLines(SettingsForm.settingsFilePath, {"startupform=0"})
                   Settings.CreateSettingsFile()
                   Assert.Equal({"startupform=0"}, IO.File.ReadAllLines(SettingsForm.settingsFilePath))
               End Sub)
    End Sub

    ''' <summary>
    ''' GetSplit splits on the given separator, a comma when none is given, and returns the field at
    ''' the zero-based index.
    ''' </summary>
    <Fact>
    Public Sub GetSplitTakesTheFieldAtTheIndex()
        Assert.Equal("name", "name=value".GetSplit(0, "="))
        Assert.Equal("value", "name=value".GetSplit(1, "="))
        Assert.Equal("b", "a,b,c".GetSplit(1))
        Assert.Equal("c", "a,b,c".GetSplit(2))
    End Sub

    ''' <summary>
    ''' SetSplit replaces the field at the index. Passing False inserts instead, so index 1 turns
    ''' "a,b,c" into "a,X,b,c", and a string third argument sets the separator.
    ''' </summary>
    <Fact>
    Public Sub SetSplitReplacesOrInsertsTheFieldAtTheIndex()
        Assert.Equal("a,X,c", "a,b,c".SetSplit(1, "X"))
        Assert.Equal("a,X,b,c", "a,b,c".SetSplit(1, "X", False))
        Assert.Equal("name=X", "name=value".SetSplit(1, "X", "="))
    End Sub
End Class
