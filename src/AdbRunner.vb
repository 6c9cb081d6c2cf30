Public Class AdbRunner
    '*
    '* the default function for starting a command prompt
    '* background with a set argument as a string 
    '*
    Public Sub cmd(ByVal myarg As String)
        Dim mycommand As New Process
        mycommand.StartInfo.UseShellExecute = False
        mycommand.StartInfo.RedirectStandardOutput = True
        mycommand.StartInfo.FileName = Application.StartupPath & "/tools/adb.exe"
        mycommand.StartInfo.WorkingDirectory = Application.StartupPath & "/devices/Epic Touch 4G/"
        mycommand.StartInfo.Arguments = myarg
        mycommand.StartInfo.CreateNoWindow = True
        mycommand.Start()
        mycommand.StandardOutput.ReadToEnd()
        mycommand.WaitForExit()
        mycommand.StandardOutput.Close()
        mycommand.Dispose()
    End Sub
    '*
    '* Runs adb with the given arguments
    '* using the standard out put to return information 
    '*
    Public Function output(ByVal cmd As String) As String

        Dim myprocess As New Process
        myprocess.StartInfo.UseShellExecute = False
        myprocess.StartInfo.RedirectStandardOutput = True
        myprocess.StartInfo.FileName = Application.StartupPath & "/tools/adb.exe"
        myprocess.StartInfo.Arguments = cmd
        myprocess.StartInfo.CreateNoWindow = False
        myprocess.Start()

        Dim outputReader As System.IO.StreamReader
        outputReader = myprocess.StandardOutput
        ' Read all of the output before waiting for exit. If WaitForExit ran first, adb could fill
        ' the pipe and both sides would block.
        Dim output_string As String = outputReader.ReadToEnd
        myprocess.WaitForExit()
        outputReader.Close()
        myprocess.Dispose()
        Return output_string

    End Function
    '*
    '* rebooting the phone
    '*
    Public Sub reboot()
        cmd("reboot")
    End Sub
    '*
    '* rebooting the recovery
    '*
    Public Sub recovery()
        cmd("reboot recovery")
    End Sub
    '*
    '* showing logcat in a msgbox
    '*
    Public Sub dump_logcat()
        ' The -d flag makes logcat print the current log and exit, so the read can finish. Without
        ' it logcat keeps streaming and this call never returns.
        MsgBox(output("logcat -d"))
    End Sub
    '*
    '* clearing the log before reading it
    '*
    Public Sub clear_logcat()
        cmd("logcat -c")
    End Sub
    '*
    '* Starting a windows shell
    '*
    Public Sub shell()
        Dim adbconnection As New Process
        adbconnection.StartInfo.UseShellExecute = False
        adbconnection.StartInfo.RedirectStandardOutput = False
        adbconnection.StartInfo.FileName = Application.StartupPath & "/tools/adb.exe"
        adbconnection.StartInfo.Arguments = "shell"
        adbconnection.StartInfo.CreateNoWindow = False
        adbconnection.Start()
        ' This blocks the calling thread until the user closes the shell window, since the shell's
        ' input and output stay on the console.
        adbconnection.WaitForExit()

    End Sub
End Class
