Public Class lockscreen
    Private Sub lockscreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The phone keeps the timeout in milliseconds; it is shown in seconds.
        reso.Text = "锁屏时间：" & Val(runCmd.SC("adb shell settings get system screen_off_timeout")) / 1000 & "秒"
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim seconds As Integer
        ' Text that isn't a whole number of seconds sends nothing.
        If Integer.TryParse(xtext.Text, seconds) Then
            runCmd.SC("adb shell settings put system screen_off_timeout " & CLng(seconds) * 1000)
        End If
    End Sub
End Class
