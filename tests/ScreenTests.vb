''' <summary>
''' The jobs run as a user runs them: through main_exprt's own controls and the program's default
''' instances.
''' </summary>
Public Class ScreenTests

    ''' <summary>
    ''' In image mode, the colour and resolution radio buttons together pick which stock screen form
    ''' Button93 shows. The test checks two pairs: black with RadioButton13 gives
    ''' Display1280x720Form, and blue with RadioButton37 gives blue_7680x4800.
    ''' </summary>
    <Fact>
    Public Sub ImageModeShowsTheStockScreenOfColourAndResolutionWithTheCountdown()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   main.rbBSODBlack.Checked = True
                   main.RadioButton13.Checked = True
                   main.Button93.PerformClick()
                   ' MyProject.Forms returns the default instance, the same object the program
                   ' shows, so its Visible and TopMost reflect what Button93 did.
                   Dim black As Form = MyProject.Forms.Display1280x720Form
                   Assert.True(black.Visible)
                   Assert.True(black.TopMost)
                   Assert.NotNull(black.BackgroundImage)
                   Assert.True(MyProject.Forms.bsodtimer.Visible)

                   ' Fresh is not called between the two runs, so the first screen and its
                   ' countdown are still open; only the second screen's form is checked.
                   main.rbBSODBlue.Checked = True
                   main.RadioButton37.Checked = True
                   main.Button93.PerformClick()
                   Assert.True(MyProject.Forms.blue_7680x4800.Visible)
                   Assert.True(MyProject.Forms.blue_7680x4800.TopMost)
               End Sub)
    End Sub

    ''' <summary>
    ''' After Fresh's reset the choices are blue and RadioButton10, and Button93 then shows
    ''' blue_800x600.
    ''' </summary>
    <Fact>
    Public Sub CountdownClosesTheScreenAndItselfButNotTheMainWindow()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' bsodtimer takes ComboBox2.Text as its starting seconds. After ten ticks
                   ' secondsLeft reaches 0, and it closes every form except main_exprt, main_nrml
                   ' and itself, then closes itself.
                   main.ComboBox2.SelectedItem = "10"
                   main.Button93.PerformClick()
                   Dim screen As Form = MyProject.Forms.blue_800x600
                   Dim countdown As Form = MyProject.Forms.bsodtimer
                   Assert.True(screen.Visible)
                   ' WaitFor pumps messages with DoEvents, so Timer1's ticks run on this thread
                   ' while the test waits. The 15-second limit has to cover all ten ticks.
                   Assert.True(WaitFor(Function() screen.IsDisposed And countdown.IsDisposed, 15))
                   ' main_exprt is skipped by bsodtimer's closing loop, so it stays visible.
                   Assert.True(main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomModeShowsTheFilesTextOnTheChosenColourAndSize()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' GetTempFileName creates the file, and WriteAllText then fills it with two
                   ' lines joined by vbLf.
                   Dim file As String = IO.Path.GetTempFileName()
                   IO.File.WriteAllText(file, "A problem has been detected." & vbLf & "STOP: 0x0000007B")
                   main.rbCUSTOMBSOD.Checked = True
                   ' ConfirmFile sets FileName and raises FileOk directly, so no dialog opens;
                   ' main's handler then loads the path and the text.
                   ConfirmFile(main.OpenFileDialog1, file)
                   ' custombsod's Load copies tbBSODFile.BackColor, which rbBSODBlack sets to
                   ' black in custom mode.
                   main.rbBSODBlack.Checked = True
                   main.tbSwidth.Text = "640"
                   main.tbSheight.Text = "480"
                   main.Button93.PerformClick()
                   Dim screen As custombsod = MyProject.Forms.custombsod
                   Assert.True(screen.Visible)
                   Assert.True(screen.TopMost)
                   Assert.Equal("A problem has been detected." & vbLf & "STOP: 0x0000007B", screen.custombsodtext.Text)
                   Assert.Equal(Color.Black.ToArgb(), screen.BackColor.ToArgb())
                   ' custombsod's Load builds its Size from tbSwidth and tbSheight, so "640" and
                   ' "480" give a 640 by 480 window, expected at the origin.
                   Assert.Equal(New Rectangle(0, 0, 640, 480), screen.Bounds)
                   Assert.True(MyProject.Forms.bsodtimer.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomModeShowsNothingWithoutAFileOrWithTooLongAText()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   main.rbCUSTOMBSOD.Checked = True
                   ' BoxText returns the text of the message box the click opens, or Nothing if
                   ' none opened. With no file chosen, the box asks for a .bsod file.
                   Assert.Contains("You need to choose a custom .bsod-file", BoxText(Sub() main.Button93.PerformClick()))
                   main.tbBSODFile.Text = New String("x"c, 10000)
                   ' A 10000-character text opens no message box, and the OpenForms checks confirm
                   ' that neither the screen nor the countdown opened.
                   Assert.Null(BoxText(Sub() main.Button93.PerformClick()))
                   Assert.Empty(Application.OpenForms.OfType(Of custombsod)())
                   Assert.Empty(Application.OpenForms.OfType(Of bsodtimer)())
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetBringsBackTheStartState()
        Ui.Run(Sub()
                   Dim checkStart = Sub(main As main_exprt)
                                        Assert.True(main.rbIMAGEBSOD.Checked)
                                        Assert.True(main.rbBSODBlue.Checked)
                                        Assert.True(main.RadioButton10.Checked)
                                        Assert.True(main.rbKBenable.Checked)
                                        Assert.Equal("30", main.ComboBox2.Text)
                                        Assert.False(main.GroupBox1.Enabled)
                                    End Sub
                   ' A main_exprt built directly, not the default instance, shows the start state.
                   ' Using disposes it, so it does not remain in OpenForms.
                   Using started As New main_exprt()
                       checkStart(started)
                   End Using
                   Dim reset As main_exprt = Fresh()
                   reset.rbCUSTOMBSOD.Checked = True
                   reset.rbBSODBlack.Checked = True
                   reset.ComboBox2.SelectedItem = "120"
                   ' Three choices are moved away from the start state, then RESETbtn must bring
                   ' each one back.
                   reset.RESETbtn.PerformClick()
                   checkStart(reset)
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingModesTogglesFileAndResolutionChoicesAndDropsTheText()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' Custom mode enables the file group, selects RadioButton3, disables
                   ' RadioButton37, allows the custom colour and turns the preview DarkBlue.
                   main.rbCUSTOMBSOD.Checked = True
                   Assert.True(main.GroupBox1.Enabled)
                   Assert.True(main.RadioButton3.Checked)
                   Assert.False(main.RadioButton37.Enabled)
                   Assert.True(main.rbBSODCustomColor.Enabled)
                   Assert.Equal(Color.DarkBlue, main.tbBSODFile.BackColor)
                   main.tbFile.Text = "old.bsod"
                   main.tbBSODFile.Text = "old text"
                   main.rbIMAGEBSOD.Checked = True
                   Assert.False(main.GroupBox2.Enabled)
                   Assert.True(main.RadioButton10.Checked)
                   Assert.True(main.RadioButton37.Enabled)
                   Assert.False(main.rbBSODCustomColor.Enabled)
                   ' Joining the two boxes checks in one assertion that switching back to image
                   ' mode emptied both.
                   Assert.Equal("", main.tbFile.Text & main.tbBSODFile.Text)
                   Assert.Equal(Color.WhiteSmoke, main.tbBSODFile.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePreviewTakesTheCustomColourInCustomModeOnly()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' In image mode the picture box's colour does not reach the preview. Only in
                   ' custom mode, with the custom colour chosen, does the preview follow it.
                   main.pbBSODCustomColor.BackColor = Color.Red
                   Assert.Equal(Color.WhiteSmoke, main.tbBSODFile.BackColor)
                   main.rbCUSTOMBSOD.Checked = True
                   main.rbBSODCustomColor.Checked = True
                   Assert.True(main.btnBSODCustomColor.Enabled)
                   main.pbBSODCustomColor.BackColor = Color.Green
                   Assert.Equal(Color.Green, main.tbBSODFile.BackColor)
                   ' Choosing black disables the colour button and sets the preview to black.
                   main.rbBSODBlack.Checked = True
                   Assert.False(main.btnBSODCustomColor.Enabled)
                   Assert.Equal(Color.Black, main.tbBSODFile.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub NormalModeAndBack()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' The ExpertMode menu item hides and minimizes main_nrml, then shows main_exprt
                   ' in the Normal state; setting TopMost to True and back to False brings it to
                   ' the front.
                   main.NormalModeToolStripMenuItem.PerformClick()
                   Dim normal As main_nrml = MyProject.Forms.main_nrml
                   Assert.False(main.Visible)
                   Assert.True(normal.Visible)
                   normal.ExpertModeToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   Assert.Equal(FormWindowState.Normal, main.WindowState)
                   Assert.False(normal.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorSavesAFileThatBrowseLoads()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   ' A GUID name gives each run its own file in the temp folder.
                   Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".bsod")
                   Dim editor As bsod_editor = MyProject.Forms.bsod_editor
                   editor.tbBSODText.Text = "*** STOP"
                   ConfirmFile(editor.SaveFileDialog1, file)
                   ' Emptying the box before opening shows that the text came back from the file.
                   editor.tbBSODText.Text = ""
                   ConfirmFile(editor.OpenFileDialog1, file)
                   Assert.Equal("*** STOP", editor.tbBSODText.Text)
                   main.rbCUSTOMBSOD.Checked = True
                   ConfirmFile(main.OpenFileDialog1, file)
                   Assert.Equal(file, main.tbFile.Text)
                   Assert.Equal("*** STOP", main.tbBSODFile.Text)
                   ' customBSODtxtLENGTH shows the text's length: "*** STOP" has 8 characters.
                   Assert.Equal("8", main.customBSODtxtLENGTH.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsKeepTheStartupWindowAndTheStartOpensIt()
        Ui.Run(Sub()
                   ' With no settings file, the start is expected to pick main_exprt and the
                   ' dialog to show the box checked, as CreateSettingsFile's default
                   ' "startupform=1" would give.
                   IO.File.Delete(SettingsForm.settingsFilePath)
                   Assert.IsType(Of main_exprt)(FirstWindow())
                   Dim dialog As SettingsForm = MyProject.Forms.SettingsForm
                   dialog.Show()
                   Assert.True(dialog.cbStartupForm.Checked)
                   dialog.cbStartupForm.Checked = False
                   ' btnOK saves Checked.ToInteger, 0 here, then closes the dialog; a form opened
                   ' with Show is disposed when closed.
                   dialog.btnOK.PerformClick()
                   Assert.True(dialog.IsDisposed)
                   Assert.Equal("0", Settings.GetSetting("startupform"))
                   Assert.IsType(Of main_nrml)(FirstWindow())
                   ' Writes "1" back so that later tests, and later FirstWindow calls, start from
                   ' main_exprt.
                   Settings.SaveSetting("startupform", "1")
               End Sub)
    End Sub

    ''' <summary>The window that the program's start (My.Application) makes its main form.</summary>
    Private Shared Function FirstWindow() As Form
        ' The MyApplication is created but never run. OnCreateMainForm and MainForm are not
        ' public, so reflection calls the one and reads the other.
        Dim app As New MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return app.GetType().GetProperty("MainForm", flags).GetValue(app)
    End Function

    <Fact>
    Public Sub ScreenResolutionBoxShowsThePrimaryScreensSize()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   Dim size As Rectangle = Screen.PrimaryScreen.Bounds
                   ' The box's text must contain the primary screen's width and height joined by
                   ' "x", for example 1920x1080.
                   Assert.Contains(size.Width & "x" & size.Height, BoxText(Sub() main.WhatsMyScreenResolutionToolStripMenuItem1.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramsWindows()
        Ui.Run(Sub()
                   Dim main As main_exprt = Fresh()
                   main.Button93.PerformClick()
                   Dim screen As Form = MyProject.Forms.blue_800x600
                   main.ExitToolStripMenuItem1.PerformClick()
                   ' main_nrml's FormClosing calls Application.Exit unless the close reason is
                   ' already ApplicationExitCall. The test expects the main window and the screen
                   ' disposed, and OpenForms empty.
                   Assert.True(WaitFor(Function() main.IsDisposed And screen.IsDisposed, 5))
                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub
End Class
