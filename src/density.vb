''' <summary>
''' Reads the phone's display density through adb on load, sends a typed whole-number density as an
''' override, or resets to the physical density.
''' </summary>
Public Class density
    Private Sub density_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Relabelled as in Main_Load; the override line only appears while one is set.
        reso.Text = Replace(Replace(SC("adb shell wm density"), "Physical density:", "默认显示密度："), "Override density:", "当前显示密度：")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim dpi As Integer
        ' Text that isn't a whole number, such as "420.5", sends nothing; only the parsed value
        ' reaches the command.
        If Not Integer.TryParse(xtext.Text, dpi) Then
            Exit Sub
        End If
        SC("adb shell wm density " & dpi)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing the override means a later load shows only the physical density line.
        SC("adb shell wm density reset")
    End Sub
End Class
