Public Class fonta
    Private Sub fonta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        reso.Text = "字体缩放：" & Replace(runCmd.SC("adb shell settings get system font_scale"), vbCrLf, "")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim value As Double
        ' Read in invariant culture as anmispeed reads its scales; other text sends nothing.
        If Double.TryParse(xtext.Text, NumberStyles.Float, CultureInfo.InvariantCulture, value) Then
            runCmd.SC("adb shell settings put system font_scale " & value.ToString(CultureInfo.InvariantCulture))
        End If
    End Sub
End Class
