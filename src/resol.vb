''' <summary>
''' Shows and changes an Android device's screen size with adb's wm size command through SC. On load
''' it swaps the "Physical size:" and "Override size:" labels for Chinese ones. One button sets
''' WIDTHxHEIGHT from xtext and ytext, doing nothing unless both parse as integers. Another resets
''' the size.
''' </summary>
Public Class resol
    Private Sub resol_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        reso.Text = Replace(Replace(SC("adb shell wm size"), "Physical size:", "硬件分辨率："), "Override size:", "当前分辨率：") & vbNewLine

    End Sub


    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim width As Integer
        Dim height As Integer
        If Not Integer.TryParse(xtext.Text, width) OrElse Not Integer.TryParse(ytext.Text, height) Then
            Exit Sub
        End If
        SC("adb shell wm size " & width & "x" & height)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SC("adb shell wm size reset")
    End Sub
End Class
