<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class custombsod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.custombsodtext = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'custombsodtext
        '
        Me.custombsodtext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.custombsodtext.ForeColor = System.Drawing.Color.White
        Me.custombsodtext.Location = New System.Drawing.Point(0, 0)
        Me.custombsodtext.Name = "custombsodtext"
        Me.custombsodtext.Size = New System.Drawing.Size(284, 262)
        Me.custombsodtext.TabIndex = 0
        '
        'custombsod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.custombsodtext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "custombsod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "custombsod"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents custombsodtext As System.Windows.Forms.Label
End Class
