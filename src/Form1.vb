''' <summary>
''' Each of five button handlers forwards its click to one method of an AdbRunner, with no
''' arguments, checks or result handling of its own.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' One runner is created with the form and shared by every handler.
    ''' </summary>
    Private adb As New AdbRunner

    Private Sub RebootButton_Click(sender As Object, e As EventArgs) Handles RebootButton.Click
        adb.reboot()
    End Sub

    Private Sub RecoveryButton_Click(sender As Object, e As EventArgs) Handles RecoveryButton.Click
        adb.recovery()
    End Sub

    Private Sub LogcatButton_Click(sender As Object, e As EventArgs) Handles LogcatButton.Click
        adb.dump_logcat()
    End Sub

    Private Sub ClearLogcatButton_Click(sender As Object, e As EventArgs) Handles ClearLogcatButton.Click
        adb.clear_logcat()
    End Sub

    Private Sub ShellButton_Click(sender As Object, e As EventArgs) Handles ShellButton.Click
        adb.shell()
    End Sub
End Class
