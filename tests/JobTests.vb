''' <summary>
''' Clicks buttons on a shown Form1, then dumps the log through a new AdbRunner and compares it with
''' the text each button should leave.
''' </summary>
Public Class JobTests
    Private ReadOnly form As New Epic_Touch_4G_Toolkit.Form1

    Public Sub New()
        ' PerformClick raises Click only on a visible button, hence the Show.
        form.Show()
    End Sub

    Private Function LogAfter(button As Button) As String
        button.PerformClick()
        Return New Epic_Touch_4G_Toolkit.AdbRunner().output("logcat -d")
    End Function

    <Fact>
    Public Sub RebootStartsTheLogWithANormalBoot()
        Assert.Equal("booted normally" & vbLf, LogAfter(form.RebootButton))
    End Sub

    <Fact>
    Public Sub RecoveryStartsTheLogWithARecoveryBoot()
        Assert.Equal("booted into recovery" & vbLf, LogAfter(form.RecoveryButton))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheLog()
        ' Logs a boot first, so clearing has something to remove.
        form.RebootButton.PerformClick()
        Assert.Equal("", LogAfter(form.ClearLogcatButton))
    End Sub
End Class
