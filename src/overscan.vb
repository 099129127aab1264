''' <summary>
''' Sets the display overscan from the left, top, right and bottom boxes, passing "adb shell wm
''' overscan l,t,r,b" to SC only when all four parse as integers; the second button passes the reset
''' form.
''' </summary>
Public Class overscan
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim left, top, right, bottom As Integer
        ' Runs only when all four boxes hold whole numbers.
        If Not Integer.TryParse(ltext.Text, left) OrElse Not Integer.TryParse(ttext.Text, top) OrElse Not Integer.TryParse(rtext.Text, right) OrElse Not Integer.TryParse(btext.Text, bottom) Then
            Exit Sub
        End If
        SC("adb shell wm overscan " & left & "," & top & "," & right & "," & bottom)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SC("adb shell wm overscan reset")
    End Sub
End Class
