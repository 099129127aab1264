Imports System.Globalization

Public Class anmispeed

    Private Sub anmispeed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each of the three global animation scales is read through a separate adb call, and
        ' vbCrLf is stripped from every result so all three values fit on one label line.
        reso.Text = "窗口：" & Replace(runCmd.SC("adb shell settings get global window_animation_scale"), vbCrLf, "") & "  过渡：" & Replace(runCmd.SC("adb shell settings get global transition_animation_scale"), vbCrLf, "") & "  程序：" & Replace(runCmd.SC("adb shell settings get global animator_duration_scale"), vbCrLf, "")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Every value goes through CleanScale first, so only invariant-culture number text is
        ' appended to the settings command.
        runCmd.SC("adb shell settings put global window_animation_scale " & CleanScale(windowScale.Text))
        runCmd.SC("adb shell settings put global transition_animation_scale " & CleanScale(transitionScale.Text))
        runCmd.SC("adb shell settings put global animator_duration_scale " & CleanScale(animatorScale.Text))
        ' The label is filled only in the Load handler, so new values appear only after the form
        ' is reopened.
        MsgBox("操作完成！请关闭本功能重新进入，看右侧数值是否变化！", vbOKOnly, "完成")
    End Sub

    ''' <summary>
    ''' Parses with invariant culture and reprints, so only number text reaches the shell command,
    ''' e.g. " 0.50 " gives "0.5". Unparsable text, including "0,5", gives "".
    ''' </summary>
    Private Function CleanScale(text As String) As String
        Dim value As Double
        ' NumberStyles.Float also accepts a sign and exponent, so "1e0" is reprinted as "1".
        If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, value) Then
            Return value.ToString(CultureInfo.InvariantCulture)
        End If
        Return ""
    End Function
End Class
