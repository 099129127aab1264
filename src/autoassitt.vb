''' <summary>
''' Taps the phone repeatedly at one point. The start button parses the point and interval, stores
''' the point in tapX and tapY, and starts Timer1. Each tick passes an adb tap command for that
''' point to runCmd.SC. The stop button or closing the form disables the timer.
''' </summary>
Public Class autoassitt
    Dim tapX, tapY As Integer

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim interval As Integer
        ' Starts only with whole numbers and an interval above 0.
        If Not Integer.TryParse(xtext.Text, tapX) OrElse Not Integer.TryParse(ytext.Text, tapY) OrElse Not Integer.TryParse(itext.Text, interval) OrElse interval <= 0 Then
            Exit Sub
        End If
        Timer1.Interval = interval
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        runCmd.SC("adb shell input tap " & tapX & " " & tapY)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Enabled = False
    End Sub

    Private Sub autoassitt_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the taps when the form closes; ToolTests checks that no tap follows Close.
        Timer1.Enabled = False
    End Sub
End Class
