<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_exprt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsAeroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BSODEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUseBSODMkrToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitATicketToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportABugToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.WhatsMyScreenResolutionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.rbIMAGEBSOD = New System.Windows.Forms.RadioButton()
        Me.rbCUSTOMBSOD = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbFile = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbBSODFile = New System.Windows.Forms.TextBox()
        Me.customBSODtxtLENGTH = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbBSODBlue = New System.Windows.Forms.RadioButton()
        Me.rbBSODBlack = New System.Windows.Forms.RadioButton()
        Me.rbBSODCustomColor = New System.Windows.Forms.RadioButton()
        Me.btnBSODCustomColor = New System.Windows.Forms.Button()
        Me.pbBSODCustomColor = New System.Windows.Forms.PictureBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.tbSwidth = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbSheight = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.rbKBenable = New System.Windows.Forms.RadioButton()
        Me.RESETbtn = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pbBSODCustomColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(664, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalModeToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'NormalModeToolStripMenuItem
        '
        Me.NormalModeToolStripMenuItem.Name = "NormalModeToolStripMenuItem"
        Me.NormalModeToolStripMenuItem.Text = "Normal mode"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsAeroToolStripMenuItem1, Me.BSODEditorToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'WindowsAeroToolStripMenuItem1
        '
        Me.WindowsAeroToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem1, Me.DisableToolStripMenuItem1})
        Me.WindowsAeroToolStripMenuItem1.Name = "WindowsAeroToolStripMenuItem1"
        Me.WindowsAeroToolStripMenuItem1.Text = "Windows Aero"
        '
        'EnableToolStripMenuItem1
        '
        Me.EnableToolStripMenuItem1.Name = "EnableToolStripMenuItem1"
        Me.EnableToolStripMenuItem1.Text = "Enable"
        '
        'DisableToolStripMenuItem1
        '
        Me.DisableToolStripMenuItem1.Name = "DisableToolStripMenuItem1"
        Me.DisableToolStripMenuItem1.Text = "Disable"
        '
        'BSODEditorToolStripMenuItem
        '
        Me.BSODEditorToolStripMenuItem.Name = "BSODEditorToolStripMenuItem"
        Me.BSODEditorToolStripMenuItem.Text = "BSOD editor"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem3, Me.ToolStripSeparator5, Me.CheckForUpdatesToolStripMenuItem1, Me.ReportABugToolStripMenuItem2, Me.ToolStripSeparator6, Me.WhatsMyScreenResolutionToolStripMenuItem1, Me.ToolStripSeparator7, Me.HomepageToolStripMenuItem, Me.DonateToolStripMenuItem1, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Text = "&Help"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToUseBSODMkrToolStripMenuItem1, Me.SubmitATicketToolStripMenuItem1})
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Text = "Help"
        '
        'HowToUseBSODMkrToolStripMenuItem1
        '
        Me.HowToUseBSODMkrToolStripMenuItem1.Name = "HowToUseBSODMkrToolStripMenuItem1"
        Me.HowToUseBSODMkrToolStripMenuItem1.Text = "How to use"
        '
        'SubmitATicketToolStripMenuItem1
        '
        Me.SubmitATicketToolStripMenuItem1.Name = "SubmitATicketToolStripMenuItem1"
        Me.SubmitATicketToolStripMenuItem1.Text = "Submit a ticket"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'CheckForUpdatesToolStripMenuItem1
        '
        Me.CheckForUpdatesToolStripMenuItem1.Name = "CheckForUpdatesToolStripMenuItem1"
        Me.CheckForUpdatesToolStripMenuItem1.Text = "Check for updates"
        '
        'ReportABugToolStripMenuItem2
        '
        Me.ReportABugToolStripMenuItem2.Name = "ReportABugToolStripMenuItem2"
        Me.ReportABugToolStripMenuItem2.Text = "Report a bug"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'WhatsMyScreenResolutionToolStripMenuItem1
        '
        Me.WhatsMyScreenResolutionToolStripMenuItem1.Name = "WhatsMyScreenResolutionToolStripMenuItem1"
        Me.WhatsMyScreenResolutionToolStripMenuItem1.Text = "What's my screen resolution?"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.Text = "Homepage"
        '
        'DonateToolStripMenuItem1
        '
        Me.DonateToolStripMenuItem1.Name = "DonateToolStripMenuItem1"
        Me.DonateToolStripMenuItem1.Text = "Donate"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'rbIMAGEBSOD
        '
        Me.rbIMAGEBSOD.Checked = True
        Me.rbIMAGEBSOD.AutoSize = True
        Me.rbIMAGEBSOD.Location = New System.Drawing.Point(12, 32)
        Me.rbIMAGEBSOD.Name = "rbIMAGEBSOD"
        Me.rbIMAGEBSOD.TabIndex = 1
        Me.rbIMAGEBSOD.Text = "Image BSOD"
        '
        'rbCUSTOMBSOD
        '
        Me.rbCUSTOMBSOD.AutoSize = True
        Me.rbCUSTOMBSOD.Location = New System.Drawing.Point(110, 32)
        Me.rbCUSTOMBSOD.Name = "rbCUSTOMBSOD"
        Me.rbCUSTOMBSOD.TabIndex = 2
        Me.rbCUSTOMBSOD.Text = "Custom BSOD"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.tbFile)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 50)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ".bsod file"
        '
        'tbFile
        '
        Me.tbFile.ReadOnly = True
        Me.tbFile.Location = New System.Drawing.Point(6, 19)
        Me.tbFile.Name = "tbFile"
        Me.tbFile.Size = New System.Drawing.Size(207, 20)
        Me.tbFile.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(219, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Browse"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.customBSODtxtLENGTH)
        Me.GroupBox2.Controls.Add(Me.tbBSODFile)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 210)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Preview"
        '
        'tbBSODFile
        '
        Me.tbBSODFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbBSODFile.ForeColor = System.Drawing.Color.White
        Me.tbBSODFile.Multiline = True
        Me.tbBSODFile.ReadOnly = True
        Me.tbBSODFile.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbBSODFile.Location = New System.Drawing.Point(6, 19)
        Me.tbBSODFile.Name = "tbBSODFile"
        Me.tbBSODFile.Size = New System.Drawing.Size(288, 164)
        Me.tbBSODFile.TabIndex = 0
        '
        'customBSODtxtLENGTH
        '
        Me.customBSODtxtLENGTH.AutoSize = True
        Me.customBSODtxtLENGTH.Location = New System.Drawing.Point(6, 188)
        Me.customBSODtxtLENGTH.Name = "customBSODtxtLENGTH"
        Me.customBSODtxtLENGTH.TabIndex = 1
        Me.customBSODtxtLENGTH.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.pbBSODCustomColor)
        Me.GroupBox3.Controls.Add(Me.btnBSODCustomColor)
        Me.GroupBox3.Controls.Add(Me.rbBSODCustomColor)
        Me.GroupBox3.Controls.Add(Me.rbBSODBlack)
        Me.GroupBox3.Controls.Add(Me.rbBSODBlue)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 327)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 76)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Colour"
        '
        'rbBSODBlue
        '
        Me.rbBSODBlue.Checked = True
        Me.rbBSODBlue.AutoSize = True
        Me.rbBSODBlue.Location = New System.Drawing.Point(6, 19)
        Me.rbBSODBlue.Name = "rbBSODBlue"
        Me.rbBSODBlue.TabIndex = 0
        Me.rbBSODBlue.Text = "Blue"
        '
        'rbBSODBlack
        '
        Me.rbBSODBlack.AutoSize = True
        Me.rbBSODBlack.Location = New System.Drawing.Point(80, 19)
        Me.rbBSODBlack.Name = "rbBSODBlack"
        Me.rbBSODBlack.TabIndex = 1
        Me.rbBSODBlack.Text = "Black"
        '
        'rbBSODCustomColor
        '
        Me.rbBSODCustomColor.Enabled = False
        Me.rbBSODCustomColor.AutoSize = True
        Me.rbBSODCustomColor.Location = New System.Drawing.Point(160, 19)
        Me.rbBSODCustomColor.Name = "rbBSODCustomColor"
        Me.rbBSODCustomColor.TabIndex = 2
        Me.rbBSODCustomColor.Text = "Custom"
        '
        'btnBSODCustomColor
        '
        Me.btnBSODCustomColor.Enabled = False
        Me.btnBSODCustomColor.Location = New System.Drawing.Point(6, 44)
        Me.btnBSODCustomColor.Name = "btnBSODCustomColor"
        Me.btnBSODCustomColor.Size = New System.Drawing.Size(75, 23)
        Me.btnBSODCustomColor.TabIndex = 3
        Me.btnBSODCustomColor.Text = "Colour..."
        '
        'pbBSODCustomColor
        '
        Me.pbBSODCustomColor.BackColor = System.Drawing.Color.DarkBlue
        Me.pbBSODCustomColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbBSODCustomColor.Enabled = False
        Me.pbBSODCustomColor.Location = New System.Drawing.Point(90, 44)
        Me.pbBSODCustomColor.Name = "pbBSODCustomColor"
        Me.pbBSODCustomColor.Size = New System.Drawing.Size(40, 23)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.tbSheight)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.tbSwidth)
        Me.GroupBox10.Controls.Add(Me.RadioButton3)
        Me.GroupBox10.Controls.Add(Me.RadioButton37)
        Me.GroupBox10.Controls.Add(Me.RadioButton36)
        Me.GroupBox10.Controls.Add(Me.RadioButton35)
        Me.GroupBox10.Controls.Add(Me.RadioButton34)
        Me.GroupBox10.Controls.Add(Me.RadioButton33)
        Me.GroupBox10.Controls.Add(Me.RadioButton32)
        Me.GroupBox10.Controls.Add(Me.RadioButton31)
        Me.GroupBox10.Controls.Add(Me.RadioButton30)
        Me.GroupBox10.Controls.Add(Me.RadioButton29)
        Me.GroupBox10.Controls.Add(Me.RadioButton28)
        Me.GroupBox10.Controls.Add(Me.RadioButton27)
        Me.GroupBox10.Controls.Add(Me.RadioButton26)
        Me.GroupBox10.Controls.Add(Me.RadioButton25)
        Me.GroupBox10.Controls.Add(Me.RadioButton24)
        Me.GroupBox10.Controls.Add(Me.RadioButton23)
        Me.GroupBox10.Controls.Add(Me.RadioButton22)
        Me.GroupBox10.Controls.Add(Me.RadioButton21)
        Me.GroupBox10.Controls.Add(Me.RadioButton20)
        Me.GroupBox10.Controls.Add(Me.RadioButton19)
        Me.GroupBox10.Controls.Add(Me.RadioButton18)
        Me.GroupBox10.Controls.Add(Me.RadioButton17)
        Me.GroupBox10.Controls.Add(Me.RadioButton16)
        Me.GroupBox10.Controls.Add(Me.RadioButton15)
        Me.GroupBox10.Controls.Add(Me.RadioButton14)
        Me.GroupBox10.Controls.Add(Me.RadioButton13)
        Me.GroupBox10.Controls.Add(Me.RadioButton12)
        Me.GroupBox10.Controls.Add(Me.RadioButton11)
        Me.GroupBox10.Controls.Add(Me.RadioButton10)
        Me.GroupBox10.Location = New System.Drawing.Point(320, 32)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(330, 285)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Resolution"
        '
        'RadioButton10
        '
        Me.RadioButton10.Checked = True
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "800x600"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.Text = "1024x768"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.Text = "1152x864"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabIndex = 3
        Me.RadioButton13.Text = "1280x720"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(6, 111)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabIndex = 4
        Me.RadioButton14.Text = "1280x800"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(6, 134)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabIndex = 5
        Me.RadioButton15.Text = "1280x1024"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(6, 157)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabIndex = 6
        Me.RadioButton16.Text = "1400x1050"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(6, 180)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabIndex = 7
        Me.RadioButton17.Text = "1440x900"
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(6, 203)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabIndex = 8
        Me.RadioButton18.Text = "1600x1200"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(6, 226)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabIndex = 9
        Me.RadioButton19.Text = "1680x1050"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(112, 19)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabIndex = 10
        Me.RadioButton20.Text = "1920x1080"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(112, 42)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabIndex = 11
        Me.RadioButton21.Text = "1920x1200"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(112, 65)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabIndex = 12
        Me.RadioButton22.Text = "2048x1080"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(112, 88)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabIndex = 13
        Me.RadioButton23.Text = "2048x1152"
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(112, 111)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabIndex = 14
        Me.RadioButton24.Text = "2048x1536"
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(112, 134)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabIndex = 15
        Me.RadioButton25.Text = "2560x1600"
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(112, 157)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabIndex = 16
        Me.RadioButton26.Text = "2560x2048"
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(112, 180)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabIndex = 17
        Me.RadioButton27.Text = "3200x2048"
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(112, 203)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabIndex = 18
        Me.RadioButton28.Text = "3200x2400"
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(112, 226)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabIndex = 19
        Me.RadioButton29.Text = "3840x2400"
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(218, 19)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabIndex = 20
        Me.RadioButton30.Text = "4096x2304"
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(218, 42)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabIndex = 21
        Me.RadioButton31.Text = "4096x3072"
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(218, 65)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabIndex = 22
        Me.RadioButton32.Text = "5120x3200"
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(218, 88)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabIndex = 23
        Me.RadioButton33.Text = "5120x4096"
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(218, 111)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabIndex = 24
        Me.RadioButton34.Text = "6400x4096"
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(218, 134)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabIndex = 25
        Me.RadioButton35.Text = "6400x4800"
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(218, 157)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabIndex = 26
        Me.RadioButton36.Text = "7680x4320"
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(218, 180)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabIndex = 27
        Me.RadioButton37.Text = "7680x4800"
        '
        'RadioButton3
        '
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 255)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 28
        Me.RadioButton3.Text = "Custom"
        '
        'tbSwidth
        '
        Me.tbSwidth.Enabled = False
        Me.tbSwidth.Location = New System.Drawing.Point(72, 254)
        Me.tbSwidth.Name = "tbSwidth"
        Me.tbSwidth.Size = New System.Drawing.Size(50, 20)
        Me.tbSwidth.TabIndex = 29
        Me.tbSwidth.Text = "1024"
        '
        'Label3
        '
        Me.Label3.Enabled = False
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(128, 257)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "x"
        '
        'tbSheight
        '
        Me.tbSheight.Enabled = False
        Me.tbSheight.Location = New System.Drawing.Point(146, 254)
        Me.tbSheight.Name = "tbSheight"
        Me.tbSheight.Size = New System.Drawing.Size(50, 20)
        Me.tbSheight.TabIndex = 31
        Me.tbSheight.Text = "768"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbKBenable)
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Location = New System.Drawing.Point(320, 327)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 50)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Countdown (seconds)"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"10", "30", "60", "120"})
        Me.ComboBox2.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.Text = "30"
        '
        'rbKBenable
        '
        Me.rbKBenable.Checked = True
        Me.rbKBenable.AutoSize = True
        Me.rbKBenable.Location = New System.Drawing.Point(100, 20)
        Me.rbKBenable.Name = "rbKBenable"
        Me.rbKBenable.TabIndex = 1
        Me.rbKBenable.Text = "Keyboard enabled"
        '
        'RESETbtn
        '
        Me.RESETbtn.Location = New System.Drawing.Point(12, 411)
        Me.RESETbtn.Name = "RESETbtn"
        Me.RESETbtn.Size = New System.Drawing.Size(75, 23)
        Me.RESETbtn.TabIndex = 8
        Me.RESETbtn.Text = "Reset"
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(93, 411)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(100, 23)
        Me.Button93.TabIndex = 9
        Me.Button93.Text = "Make BSOD"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 442)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(664, 22)
        Me.StatusStrip1.TabIndex = 10
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.IsLink = True
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(88, 17)
        Me.ToolStripStatusLabel2.Text = "vendor.example"
        '
        'main_exprt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 464)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.RESETbtn)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.rbCUSTOMBSOD)
        Me.Controls.Add(Me.rbIMAGEBSOD)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "main_exprt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BSOD - Expert mode"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pbBSODCustomColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsAeroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbBSODBlack As System.Windows.Forms.RadioButton
    Friend WithEvents rbBSODBlue As System.Windows.Forms.RadioButton
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents WhatsMyScreenResolutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToUseBSODMkrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReportABugToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsAeroToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportABugToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsMyScreenResolutionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUseBSODMkrToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitATicketToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents NormalModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BSODEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rbIMAGEBSOD As System.Windows.Forms.RadioButton
    Friend WithEvents rbCUSTOMBSOD As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFile As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbBSODFile As System.Windows.Forms.TextBox
    Friend WithEvents customBSODtxtLENGTH As System.Windows.Forms.Label
    Friend WithEvents rbBSODCustomColor As System.Windows.Forms.RadioButton
    Friend WithEvents btnBSODCustomColor As System.Windows.Forms.Button
    Friend WithEvents pbBSODCustomColor As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents tbSwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbSheight As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents rbKBenable As System.Windows.Forms.RadioButton
    Friend WithEvents RESETbtn As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
