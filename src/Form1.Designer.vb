<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RebootButton = New System.Windows.Forms.Button()
        Me.RecoveryButton = New System.Windows.Forms.Button()
        Me.LogcatButton = New System.Windows.Forms.Button()
        Me.ClearLogcatButton = New System.Windows.Forms.Button()
        Me.ShellButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.RebootButton.Location = New System.Drawing.Point(12, 12)
        Me.RebootButton.Size = New System.Drawing.Size(160, 23)
        Me.RebootButton.Text = "Reboot"
        Me.RecoveryButton.Location = New System.Drawing.Point(12, 41)
        Me.RecoveryButton.Size = New System.Drawing.Size(160, 23)
        Me.RecoveryButton.Text = "Reboot into recovery"
        Me.LogcatButton.Location = New System.Drawing.Point(12, 70)
        Me.LogcatButton.Size = New System.Drawing.Size(160, 23)
        Me.LogcatButton.Text = "Show logcat"
        Me.ClearLogcatButton.Location = New System.Drawing.Point(12, 99)
        Me.ClearLogcatButton.Size = New System.Drawing.Size(160, 23)
        Me.ClearLogcatButton.Text = "Clear logcat"
        Me.ShellButton.Location = New System.Drawing.Point(12, 128)
        Me.ShellButton.Size = New System.Drawing.Size(160, 23)
        Me.ShellButton.Text = "Shell"
        Me.ClientSize = New System.Drawing.Size(184, 163)
        Me.Controls.Add(Me.RebootButton)
        Me.Controls.Add(Me.RecoveryButton)
        Me.Controls.Add(Me.LogcatButton)
        Me.Controls.Add(Me.ClearLogcatButton)
        Me.Controls.Add(Me.ShellButton)
        Me.Text = "Epic Touch 4G Toolkit"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RebootButton As System.Windows.Forms.Button
    Friend WithEvents RecoveryButton As System.Windows.Forms.Button
    Friend WithEvents LogcatButton As System.Windows.Forms.Button
    Friend WithEvents ClearLogcatButton As System.Windows.Forms.Button
    Friend WithEvents ShellButton As System.Windows.Forms.Button
End Class
