Partial Public Class main_exprt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the fake crash screen for the current choices. In custom mode the loaded text goes to
    ''' custombsod. In image mode one stock form is picked by colour and resolution. bsodtimer opens
    ''' alongside in both cases.
    ''' </summary>
    Private Sub MakeBSOD()
        If rbCUSTOMBSOD.Checked = True Then
            ' In Visual Basic a string compared to Nothing also matches an empty string, so a
            ' cleared text box counts as "no file chosen".
            If tbBSODFile.Text = Nothing Then
                Dim Msg As String, Style As MsgBoxStyle, Title As String, Response As MsgBoxResult
                Msg = "You need to choose a custom .bsod-file. Or you need to extract the .bsod-file from the .zip-file you downloaded."
                Style = MsgBoxStyle.Critical
                Title = Application.ProductName & " - Custom BSOD"
                Response = MsgBox(Msg, Style, Title)
                If Response = MsgBoxResult.Ok Then
                End If
            Else
                ' A text longer than 9999 characters opens nothing and shows no message.
                ' customBSODtxtLENGTH lets the user see the count against this limit.
                If tbBSODFile.TextLength > 9999 Then
                Else
                    ' The text is copied in before Show, so the form already holds it when it
                    ' appears.
                    custombsod.custombsodtext.Text = tbBSODFile.Text
                    custombsod.Show()
                    bsodtimer.Show()
                End If
            End If
        ElseIf rbIMAGEBSOD.Checked = True Then
            ' The countdown window opens before the image form. In custom mode it opens after
            ' custombsod.
            bsodtimer.Show()
            ' Each branch needs one colour button and one resolution button, so the 28 resolution
            ' buttons times blue or black give 56 branches. TopMost keeps the chosen form above
            ' every other window, including this one.
            If rbBSODBlue.Checked = True And RadioButton10.Checked = True Then
                blue_800x600.Show()
                blue_800x600.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton10.Checked = True Then
                _800x600.Show()
                _800x600.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton11.Checked = True Then
                blue_1024x768.Show()
                blue_1024x768.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton11.Checked = True Then
                _1024x768.Show()
                _1024x768.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton12.Checked = True Then
                blue_1152x864.Show()
                blue_1152x864.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton12.Checked = True Then
                _1152x864.Show()
                _1152x864.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton13.Checked = True Then
                blue_1280x720.Show()
                blue_1280x720.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton13.Checked = True Then
                Display1280x720Form.Show()
                Display1280x720Form.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton14.Checked = True Then
                blue_1280x800.Show()
                blue_1280x800.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton14.Checked = True Then
                Display1280x800Form.Show()
                Display1280x800Form.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton15.Checked = True Then
                blue_1280x1024.Show()
                blue_1280x1024.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton15.Checked = True Then
                Display1280x1024Form.Show()
                Display1280x1024Form.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton16.Checked = True Then
                blue_1400x1050.Show()
                blue_1400x1050.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton16.Checked = True Then
                Display1400x1050Form.Show()
                Display1400x1050Form.TopMost = True
            ElseIf rbBSODBlue.Checked = True And RadioButton17.Checked = True Then
                blue_1440x900.Show()
                blue_1440x900.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton17.Checked = True Then
                Display1440x900Form.TopMost = True
                Display1440x900Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton18.Checked = True Then
                blue_1600x1200.Show()
                blue_1600x1200.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton18.Checked = True Then
                Display1600x1200Form.TopMost = True
                Display1600x1200Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton19.Checked = True Then
                blue_1680x1050.Show()
                blue_1680x1050.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton19.Checked = True Then
                Display1680x1050Form.TopMost = True
                Display1680x1050Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton20.Checked = True Then
                blue_1920x1080.Show()
                blue_1920x1080.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton20.Checked = True Then
                Display1920x1080Form.TopMost = True
                Display1920x1080Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton21.Checked = True Then
                blue_1920x1200.Show()
                blue_1920x1200.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton21.Checked = True Then
                Display1920x1200Form.TopMost = True
                Display1920x1200Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton22.Checked = True Then
                blue_2048x1080.Show()
                blue_2048x1080.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton22.Checked = True Then
                Resolution2048x1080Form.TopMost = True
                Resolution2048x1080Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton23.Checked = True Then
                blue_2048x1152.Show()
                blue_2048x1152.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton23.Checked = True Then
                Resolution2048x1152Form.TopMost = True
                Resolution2048x1152Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton24.Checked = True Then
                blue_2048x1536.Show()
                blue_2048x1536.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton24.Checked = True Then
                Resolution2048x1536Form.TopMost = True
                Resolution2048x1536Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton25.Checked = True Then
                blue_2560x1600.Show()
                blue_2560x1600.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton25.Checked = True Then
                Resolution2560x1600Form.TopMost = True
                Resolution2560x1600Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton26.Checked = True Then
                blue_2560x2048.Show()
                blue_2560x2048.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton26.Checked = True Then
                Resolution2560x2048Form.TopMost = True
                Resolution2560x2048Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton27.Checked = True Then
                blue_3200x2048.Show()
                blue_3200x2048.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton27.Checked = True Then
                Resolution3200x2048Form.TopMost = True
                Resolution3200x2048Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton28.Checked = True Then
                blue_3200x2400.Show()
                blue_3200x2400.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton28.Checked = True Then
                Resolution3200x2400Form.TopMost = True
                Resolution3200x2400Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton29.Checked = True Then
                blue_3840x2400.Show()
                blue_3840x2400.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton29.Checked = True Then
                Resolution3840x2400Form.TopMost = True
                Resolution3840x2400Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton30.Checked = True Then
                blue_4096x2304.Show()
                blue_4096x2304.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton30.Checked = True Then
                Resolution4096x2304Form.TopMost = True
                Resolution4096x2304Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton31.Checked = True Then
                blue_4096x3072.Show()
                blue_4096x3072.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton31.Checked = True Then
                Resolution4096x3072Form.TopMost = True
                Resolution4096x3072Form.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton32.Checked = True Then
                blue_5120x3200.Show()
                blue_5120x3200.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton32.Checked = True Then
                _5120x3200.TopMost = True
                _5120x3200.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton33.Checked = True Then
                blue_5120x4096.Show()
                blue_5120x4096.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton33.Checked = True Then
                _5120x4096.TopMost = True
                _5120x4096.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton34.Checked = True Then
                blue_6400x4096.Show()
                blue_6400x4096.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton34.Checked = True Then
                _6400x4096.TopMost = True
                _6400x4096.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton35.Checked = True Then
                blue_6400x4800.Show()
                blue_6400x4800.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton35.Checked = True Then
                _6400x4800.TopMost = True
                _6400x4800.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton36.Checked = True Then
                blue_7680x4320.Show()
                blue_7680x4320.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton36.Checked = True Then
                _7680x4320.TopMost = True
                _7680x4320.Show()
            ElseIf rbBSODBlue.Checked = True And RadioButton37.Checked = True Then
                blue_7680x4800.Show()
                blue_7680x4800.TopMost = True
            ElseIf rbBSODBlack.Checked = True And RadioButton37.Checked = True Then
                _7680x4800.TopMost = True
                _7680x4800.Show()
            Else
                ' Reached when no colour and resolution pair matches. For example, no resolution
                ' button is checked or the custom colour button is checked.
                Dim Msg As String, Style As MsgBoxStyle, Title As String, Response As MsgBoxResult
                Msg = "Error 1101: Something went wrong. Please report this error to Northwind Labs."
                Style = MsgBoxStyle.Critical
                Title = "BSOD Mkr - Error"
                Response = MsgBox(Msg, Style, Title)
                If Response = MsgBoxResult.Ok Then
                End If
            End If
        End If
    End Sub
    ' Handles Button93.Click
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        MakeBSOD()
    End Sub
    ' Handles RESETbtn.Click
    Private Sub RESETbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RESETbtn.Click
        ' If rbIMAGEBSOD is already checked, setting it below raises no CheckedChanged. Blue and
        ' the first resolution are therefore set here directly rather than left to its handler.
        rbBSODBlue.Checked = True
        RadioButton10.Checked = True

        rbIMAGEBSOD.Checked = True
        rbKBenable.Checked = True
        ' FindString returns the first item starting with "30". If none matches it returns -1,
        ' which clears the selection.
        ComboBox2.SelectedIndex = ComboBox2.FindString("30")

    End Sub
    ' Handles EnableToolStripMenuItem1.Click
    Private Sub EnableToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableToolStripMenuItem1.Click
        WinAero.ActivateAero()
    End Sub
    ' Handles Button1.Click
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog result is ignored here. The file is read in OpenFileDialog1_FileOk, which
        ' only fires when the user confirms a file.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory
        OpenFileDialog1.Title = "Open a .BSOD-file"
        OpenFileDialog1.Filter = "BSOD Files|*.bsod"
        OpenFileDialog1.ShowDialog()
    End Sub
    ' Handles OpenFileDialog1.FileOk
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        tbFile.Text = OpenFileDialog1.FileName

        ' The whole file is read into tbBSODFile. That text box is both the preview and the source
        ' MakeBSOD copies from.
        Dim readText As New IO.StreamReader(tbFile.Text)
        tbBSODFile.Text = readText.ReadToEnd()
        readText.Close()
    End Sub
    ' Handles ToolStripStatusLabel2.Click, ReportABugToolStripMenuItem2.Click, SubmitATicketToolStripMenuItem1.Click
    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click, ReportABugToolStripMenuItem2.Click, SubmitATicketToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://vendor.example/")
    End Sub
    ' Handles rbCUSTOMBSOD.CheckedChanged
    Private Sub rbCUSTOMBSOD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCUSTOMBSOD.CheckedChanged

        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        RadioButton3.Enabled = True
        tbSwidth.Enabled = True
        tbSheight.Enabled = True
        Label3.Enabled = True
        ' Resolution buttons only apply to stock images. A custom screen uses its text on a colour
        ' instead.
        RadioButton10.Enabled = False
        RadioButton11.Enabled = False
        RadioButton12.Enabled = False
        RadioButton13.Enabled = False
        RadioButton14.Enabled = False
        RadioButton15.Enabled = False
        RadioButton16.Enabled = False
        RadioButton17.Enabled = False
        RadioButton18.Enabled = False
        RadioButton19.Enabled = False
        RadioButton20.Enabled = False
        RadioButton21.Enabled = False
        RadioButton22.Enabled = False
        RadioButton23.Enabled = False
        RadioButton24.Enabled = False
        RadioButton25.Enabled = False
        RadioButton26.Enabled = False
        RadioButton27.Enabled = False
        RadioButton28.Enabled = False
        RadioButton29.Enabled = False
        RadioButton30.Enabled = False
        RadioButton31.Enabled = False
        RadioButton32.Enabled = False
        RadioButton33.Enabled = False
        RadioButton34.Enabled = False
        RadioButton35.Enabled = False
        RadioButton36.Enabled = False
        RadioButton37.Enabled = False
        RadioButton3.Checked = True

        ' The preview takes the selected screen colour. With the custom colour checked, neither
        ' branch runs and the preview keeps its current colour.
        If rbBSODBlue.Checked = True Then
            tbBSODFile.BackColor = Color.DarkBlue
        ElseIf rbBSODBlack.Checked = True Then
            tbBSODFile.BackColor = Color.Black
        End If

        ' The custom colour option is offered only in custom mode. The image handler disables it
        ' again.
        rbBSODCustomColor.Enabled = True
    End Sub
    ' Handles rbIMAGEBSOD.CheckedChanged
    Private Sub rbIMAGEBSOD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIMAGEBSOD.CheckedChanged

        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        RadioButton3.Enabled = False
        ' Stock images exist only in blue and black, so the colour goes back to blue.
        rbBSODBlue.Checked = True
        tbSwidth.Enabled = False
        tbSheight.Enabled = False
        Label3.Enabled = False
        RadioButton10.Enabled = True
        RadioButton11.Enabled = True
        RadioButton12.Enabled = True
        RadioButton13.Enabled = True
        RadioButton14.Enabled = True
        RadioButton15.Enabled = True
        RadioButton16.Enabled = True
        RadioButton17.Enabled = True
        RadioButton18.Enabled = True
        RadioButton19.Enabled = True
        RadioButton20.Enabled = True
        RadioButton21.Enabled = True
        RadioButton22.Enabled = True
        RadioButton23.Enabled = True
        RadioButton24.Enabled = True
        RadioButton25.Enabled = True
        RadioButton26.Enabled = True
        RadioButton27.Enabled = True
        RadioButton28.Enabled = True
        RadioButton29.Enabled = True
        RadioButton30.Enabled = True
        RadioButton31.Enabled = True
        RadioButton32.Enabled = True
        RadioButton33.Enabled = True
        RadioButton34.Enabled = True
        RadioButton35.Enabled = True
        RadioButton36.Enabled = True
        RadioButton37.Enabled = True
        ' The first resolution button is the default, so MakeBSOD always has a resolution to
        ' match.
        RadioButton10.Checked = True
        tbBSODFile.BackColor = Color.WhiteSmoke
        ' Clearing both boxes drops any loaded custom text. A later switch back to custom mode
        ' then asks for a file again.
        tbFile.Text = ""
        tbBSODFile.Text = ""
        rbBSODCustomColor.Enabled = False
    End Sub
    ' Handles rbBSODBlack.CheckedChanged
    Private Sub rbBSODBlack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBSODBlack.CheckedChanged
        ' Black is a stock colour, so the custom colour picker is locked. In image mode only the
        ' swatch shows the colour, while in custom mode the preview takes it too.
        btnBSODCustomColor.Enabled = False
        pbBSODCustomColor.Enabled = False
        If rbIMAGEBSOD.Checked = True Then
            tbBSODFile.BackColor = Color.WhiteSmoke
            pbBSODCustomColor.BackColor = Color.Black
        ElseIf rbCUSTOMBSOD.Checked = True Then
            tbBSODFile.BackColor = Color.Black
            pbBSODCustomColor.BackColor = Color.Black
        End If
    End Sub
    ' Handles rbBSODBlue.CheckedChanged
    Private Sub rbBSODBlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBSODBlue.CheckedChanged
        ' Same as the black handler, with dark blue.
        btnBSODCustomColor.Enabled = False
        pbBSODCustomColor.Enabled = False
        If rbIMAGEBSOD.Checked = True Then
            tbBSODFile.BackColor = Color.WhiteSmoke
            pbBSODCustomColor.BackColor = Color.DarkBlue
        ElseIf rbCUSTOMBSOD.Checked = True Then
            tbBSODFile.BackColor = Color.DarkBlue
            pbBSODCustomColor.BackColor = Color.DarkBlue
        End If
    End Sub
    ' Handles DonateToolStripMenuItem1.Click
    Private Sub DonateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://vendor.example/donate/")
    End Sub

    ' Handles BSODEditorToolStripMenuItem.Click
    Private Sub BSODEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSODEditorToolStripMenuItem.Click
        bsod_editor.ShowDialog()
    End Sub

    ' Handles tbFile.Click
    Private Sub tbFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFile.Click
        ' Clicking the path box opens the same file dialog as Button1.
        Button1.PerformClick()
    End Sub
    ' Handles NormalModeToolStripMenuItem.Click
    Private Sub NormalModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalModeToolStripMenuItem.Click
        ' Hides this window and brings up main_nrml. Setting TopMost to True and then False raises
        ' main_nrml to the front without leaving it pinned above other windows.
        Me.WindowState = FormWindowState.Minimized
        Me.Visible = False
        main_nrml.Visible = True
        main_nrml.WindowState = FormWindowState.Normal
        main_nrml.TopMost = True
        main_nrml.TopMost = False
        main_nrml.Show()
    End Sub

    ' Handles btnBSODCustomColor.Click
    Private Sub btnBSODCustomColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBSODCustomColor.Click
        ' The dialog result is ignored. On Cancel ColorDialog1.Color keeps its previous value, so
        ' the swatch gets the last chosen colour again.
        ColorDialog1.ShowDialog()
        pbBSODCustomColor.BackColor = ColorDialog1.Color
    End Sub
    ' Handles rbBSODCustomColor.CheckedChanged
    Private Sub rbBSODCustomColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBSODCustomColor.CheckedChanged
        btnBSODCustomColor.Enabled = True
        pbBSODCustomColor.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps the preview colour in step with the swatch, but only in custom mode. In image mode the
    ''' preview stays WhiteSmoke.
    ''' </summary>
    Private Sub pbBSODCustomColor_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBSODCustomColor.BackColorChanged
        If rbCUSTOMBSOD.Checked = True Then
            tbBSODFile.BackColor = pbBSODCustomColor.BackColor
        ElseIf rbIMAGEBSOD.Checked = True Then
        End If
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        SettingsForm.ShowDialog()
    End Sub

    Private Sub main_exprt_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit closes every open form, including hidden ones such as main_nrml.
        ' Closing this window therefore ends the whole program.
        ' Mono's Application.Exit raises FormClosing again on every form, this one too, so the
        ' call is made once, not again from inside Application.Exit.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub tbBSODFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBSODFile.TextChanged
        ' Shows the text length so it can be checked against the 9999-character limit in MakeBSOD.
        customBSODtxtLENGTH.Text = tbBSODFile.TextLength
    End Sub

    Private Sub HomepageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomepageToolStripMenuItem.Click, CheckForUpdatesToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.product.example/")
    End Sub

    ' Handles DisableToolStripMenuItem1.Click
    Private Sub DisableToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableToolStripMenuItem1.Click
        WinAero.DeactivateAero()
    End Sub
    ' Handles ExitToolStripMenuItem1.Click
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' main_exprt_FormClosing turns the closing of this window into the end of the program.
        Me.Close()
    End Sub
    ' Handles AboutToolStripMenuItem1.Click
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim Msg As String, Style As MsgBoxStyle, Title As String
        Msg = Application.ProductName & " " & Application.ProductVersion
        Style = MsgBoxStyle.Information
        Title = Application.ProductName & " - About"
        MsgBox(Msg, Style, Title)
    End Sub
    ' Handles WhatsMyScreenResolutionToolStripMenuItem1.Click
    Private Sub WhatsMyScreenResolutionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsMyScreenResolutionToolStripMenuItem1.Click
        ' The figure to pick a resolution button by.
        Dim Msg As String, Style As MsgBoxStyle, Title As String
        Msg = "Your screen resolution is " & Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height & "."
        Style = MsgBoxStyle.Information
        Title = Application.ProductName & " - Screen resolution"
        MsgBox(Msg, Style, Title)
    End Sub
    ' Handles HowToUseBSODMkrToolStripMenuItem1.Click
    Private Sub HowToUseBSODMkrToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseBSODMkrToolStripMenuItem1.Click
        Dim Msg As String, Style As MsgBoxStyle, Title As String
        Msg = "1. Choose Image BSOD for a stock picture, or Custom BSOD for the text of a .bsod-file." & vbNewLine &
              "2. Choose the colour: blue or black, or a colour of your own in custom mode." & vbNewLine &
              "3. Image BSOD: choose your screen's resolution. Custom BSOD: browse for a .bsod-file and set its size." & vbNewLine &
              "4. Choose how many seconds the countdown lasts." & vbNewLine &
              "5. Click Make BSOD. The screen closes when the countdown ends."
        Style = MsgBoxStyle.Information
        Title = Application.ProductName & " - How to use"
        MsgBox(Msg, Style, Title)
    End Sub
End Class
