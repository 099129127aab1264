Public Class hidebar
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' immersive.full hides both the status bar and the navigation bar in every app.
        runCmd.SC("adb shell settings put global policy_control immersive.full=*")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        runCmd.SC("adb shell settings put global policy_control null")
    End Sub
End Class
