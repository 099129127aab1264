''' <summary>
''' Fakes the connected Android device's battery readings by sending adb dumpsys battery commands
''' through runCmd.SC. Level, charging status and wireless charging are each overridden separately,
''' and the reset button returns all of them to real readings.
''' </summary>
Public Class battsimu

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim level As Integer
        ' Non-numeric text sends nothing; there is no range check, so a value such as 150 is
        ' passed on unchanged.
        If Integer.TryParse(xtext.Text, level) Then
            runCmd.SC("adb shell dumpsys battery set level " & level)
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Status 4 reports not charging and 2 reports charging, so unchecking leaves charging
            ' faked instead of restoring the real state.
            runCmd.SC("adb shell dumpsys battery set status 4")
        Else
            runCmd.SC("adb shell dumpsys battery set status 2")
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        runCmd.SC("adb shell dumpsys battery reset")
    End Sub


    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            runCmd.SC("adb shell dumpsys battery set wireless 1")
        Else
            runCmd.SC("adb shell dumpsys battery set wireless 0")
        End If
    End Sub
End Class
