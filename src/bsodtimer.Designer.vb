<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bsodtimer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblSecondsLeft = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblSecondsLeft
        '
        Me.lblSecondsLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSecondsLeft.Location = New System.Drawing.Point(0, 0)
        Me.lblSecondsLeft.Name = "lblSecondsLeft"
        Me.lblSecondsLeft.Size = New System.Drawing.Size(184, 61)
        Me.lblSecondsLeft.TabIndex = 0
        Me.lblSecondsLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'bsodtimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(184, 61)
        Me.Controls.Add(Me.lblSecondsLeft)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "bsodtimer"
        Me.Text = "Countdown"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSecondsLeft As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
