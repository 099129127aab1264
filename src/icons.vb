''' <summary>
''' Builds adb shell command strings from this form's checkboxes and textboxes and passes each to
''' runCmd.SC, changing Android secure and global settings. The apply button joins the names of the
''' checked status-bar icons into one comma list for icon_blacklist and sets clock_seconds from
''' CheckBox1. The handlers share no state beyond the control values they read.
''' </summary>
Public Class icons
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' And and Or in VB do not short-circuit, so the brand query goes to runCmd.SC three times
        ' on every change, even when the box is being unchecked.
        If CheckBox1.Checked = True And (runCmd.SC("adb shell getprop ro.product.brand").Contains("Redmi") Or runCmd.SC("adb shell getprop ro.product.brand").Contains("Xiaomi") Or runCmd.SC("adb shell getprop ro.product.brand").Contains("BlackShark")) Then
            MsgBox("MIUI不支持通过ADB显秒！", MsgBoxStyle.Critical, "warning")
            ' Clearing Checked raises this event again; that pass sees False, so the condition
            ' fails and the handler ends.
            CheckBox1.Checked = False
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Each variable holds either an icon name with a trailing comma or an empty string, so the
        ' names can be concatenated without separators.
        Dim volume, bat, ear, cast, mobile, clock, wlan, alarm, air, bt, loc As String

        If CheckButtonZEN.Checked = True Then
            volume = "volume,"
        Else
            volume = ""
        End If

        If CheckButtonBAT.Checked = True Then
            bat = "battery,"
        Else
            bat = ""
        End If

        If CheckButtonear.Checked = True Then
            ear = "headset,"
        Else
            ear = ""
        End If

        If CheckButtoncast.Checked = True Then
            cast = "cast,"
        Else
            cast = ""
        End If

        If CheckButtonMOBILE.Checked = True Then
            mobile = "mobile,"
        Else
            mobile = ""
        End If

        If CheckButtontime.Checked = True Then
            clock = "clock,"
        Else
            clock = ""
        End If

        If CheckButtonWLAN.Checked = True Then
            wlan = "wifi,"
        Else
            wlan = ""
        End If

        If CheckButtonALARM.Checked = True Then
            alarm = "alarm_clock,"
        Else
            alarm = ""
        End If

        If CheckButtonAIR.Checked = True Then
            air = "airplane,"
        Else
            air = ""
        End If

        If CheckButtonBT.Checked = True Then
            bt = "bluetooth,"
        Else
            bt = ""
        End If

        If CheckButtonLOC.Checked = True Then
            loc = "location,"
        Else
            loc = ""
        End If
        If CheckBox1.Checked = True Then
            runCmd.SC("adb shell settings put secure clock_seconds 1")
        Else
            runCmd.SC("adb shell settings put secure clock_seconds 0")
        End If
        ' rotate and ime are always listed, and the order is fixed by this concatenation. With
        ' only battery and wifi checked, the value is "rotate,ime,battery,wifi,", trailing comma
        ' included.
        runCmd.SC("adb shell settings put secure icon_blacklist rotate,ime," & volume & bat & clock & mobile & wlan & alarm & ear & air & bt & loc & cast)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim padding As Integer
        ' Text that does not parse as an integer sends nothing and shows no message; "12" sends
        ' 12, while "abc" or an empty box is skipped.
        If Integer.TryParse(TextBox1.Text, padding) Then
            runCmd.SC("adb shell settings put secure sysui_rounded_content_padding " & padding)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim count As Integer
        ' Parsed the same way as the padding box, so invalid text sends no command.
        If Integer.TryParse(xtext.Text, count) Then
            runCmd.SC("adb shell settings put secure sysui_qqs_count " & count)
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' The doubled quotes put the URL inside quotes within the shell command.
        runCmd.SC("adb shell settings put global captive_portal_https_url ""http://connect.rom.miui.com/generate_204""")
        MsgBox("操作完成！请开关飞行模式验证是否生效！", , "提示")
    End Sub
End Class
