' Main window of a Windows Forms tool that drives an Android device through the adb command line.
' On load it shows a splash form that Timer1 closes, and exits when the adb files or a device are
' missing. It can fill the sysinfo box from getprop, cpuinfo, battery and window-manager output,
' and warns once for some phone brands. Button handlers either open another form or pass an adb
' command string to runCmd.SC, then check the returned text for a success marker. A screenshot
' runs across several screenshotTimer ticks, with screenshotTicks shared between the click handler
' and the tick handler so that capture, pull and delete happen in that order.
Imports System.IO
Imports System.Threading
Public Class Main
    ''' <summary>
    ''' Step counter for the screenshot sequence; pushSC_Click sets it to 1 and screenshotTimer_Tick
    ''' advances it.
    ''' </summary>
    Dim screenshotTicks As Integer
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resets the splash counter before Timer1 starts, so the splash closes on the third tick.
        n = 0
        welcome.Show()
        Timer1.Enabled = True
        ' Dir looks in the current directory, and an empty result means the file is absent; if any
        ' of the three adb files is missing the program ends at once.
        If Dir("AdbWinApi.dll") = "" Or Dir("adb.exe") = "" Or Dir("AdbWinUsbApi.dll") = "" Then
            MsgBox("ADB组件缺失！请解压后再运行，或检查主程序目录下的文件！", MsgBoxStyle.Critical, "错误")
            End
        End If
        ' Both answers to this dialog end the program, so nothing below runs without a device.
        If runCmd.CurrentMode = "nodevices" Then
            If MsgBox("未检测到设备！请正确安装驱动并开启调试！" & vbCrLf & "点击'确定'查看驱动与调试教程" & vbCrLf & vbCrLf & "工具将在3s后关闭", MsgBoxStyle.Critical, "warning") = vbOK Then
                End
            Else
                End
            End If
        End If
        ' The device summary is built only when the showInfo setting is on; otherwise the form
        ' keeps its designer width.
        If My.Settings.showInfo = True Then
            Dim sysinfoSp() As String
            Dim sysinfoI As Integer
            Dim battTemp As String
            Dim battLevel As String
            Width = 820
            Dim sysinfoCHK As String = runCmd.SC("adb shell getprop ro.product.brand")
            ' An empty brand reply is treated as "more than one device". The message then lists
            ' the device serials from adb devices with the header text removed.
            If sysinfoCHK = "" Then
                MsgBox("工具不支持多设备连接！请断开不需要的设备后重新连接！" & vbCrLf & Replace(runCmd.SC("adb devices"), "List of devices attached", ""), MsgBoxStyle.Critical, "warning")
                End
            End If
            ' Each assignment to SelectedText inserts at the caret, which then moves past the new
            ' text, so these lines build up in order.
            sysinfo.SelectedText = "品牌：" & runCmd.SC("adb shell getprop ro.product.brand") & vbCrLf
            sysinfo.SelectedText = "型号：" & runCmd.SC("adb shell getprop ro.product.model") & vbCrLf
            sysinfo.SelectedText = "Android版本：" & runCmd.SC("adb shell getprop ro.build.version.release") & vbCrLf
            ' Doubled line breaks are folded into one before splitting, which cuts down on empty
            ' entries in the array.
            sysinfoSp = Split(Replace(runCmd.SC("adb shell cat /proc/cpuinfo"), vbCrLf & vbCrLf, vbCrLf), vbCrLf)
            For sysinfoI = 0 To UBound(sysinfoSp)
                If InStr(1, sysinfoSp(sysinfoI), "Hardware") <> 0 Then
                    ' For a line such as "Hardware<tab>: X", characters 1 to 11 hold the label,
                    ' tab, colon and space, so the value starts at 12; at most 50 characters are
                    ' kept, followed by the ABI in brackets.
                    sysinfo.SelectedText = "SoC：" & Mid(sysinfoSp(sysinfoI), 12, 50) & " [" & Replace(runCmd.SC("adb shell getprop ro.product.cpu.abi"), vbCrLf, "") & "]" & vbCrLf & vbCrLf
                End If
            Next
            sysinfoSp = Split(runCmd.SC("adb shell dumpsys battery"), vbCrLf)
            For sysinfoI = 0 To UBound(sysinfoSp)
                ' Any line containing "level" overwrites battLevel. Because the loop stops at the
                ' temperature line, only level lines that come before it count.
                If InStr(1, sysinfoSp(sysinfoI), "level") <> 0 Then
                    battLevel = Replace(Replace(sysinfoSp(sysinfoI), "level:", ""), " ", "")
                End If
                If InStr(1, sysinfoSp(sysinfoI), "temperature") <> 0 Then
                    ' The line loses its label and spaces and is divided by 10. For example,
                    ' "temperature: 312" becomes "312", which gives 31.2.
                    battTemp = Replace(Replace(sysinfoSp(sysinfoI), "temperature:", ""), " ", "") / 10
                    Exit For
                End If
            Next
            sysinfo.SelectedText = "电池：" & battLevel & "%  " & battTemp & "℃" & vbCrLf & vbCrLf
            ' The wm labels are swapped for Chinese captions, and every other part of the adb
            ' output is shown as it is.
            sysinfo.SelectedText = Replace(Replace(runCmd.SC("adb shell wm size"), "Physical size:", "硬件分辨率："), "Override size:", "当前分辨率：") & vbCrLf
            sysinfo.SelectedText = Replace(Replace(runCmd.SC("adb shell wm density"), "Physical density:", "默认显示密度："), "Override density:", "当前显示密度：")
        End If
        Dim MiCHK As String = runCmd.SC("adb shell getprop ro.product.brand")
        ' The brand is fetched again because the info block may have been skipped. The check is a
        ' case-sensitive substring match.
        If MiCHK.Contains("Redmi") = True Or MiCHK.Contains("Xiaomi") = True Or MiCHK.Contains("BlackShark") = True Then
            ' The warning appears only while the setting is False; the setting is then saved as
            ' True, so later launches stay silent.
            If My.Settings.miSafeDebug = False Then
                MsgBox("检测到你在使用小米手机，还需打开USB调试（安全设置）才可使用本软件全部功能！", , "warning")
            End If
            My.Settings.miSafeDebug = True
            My.Settings.Save()
        End If
    End Sub
    Private Sub terminal_Click(sender As Object, e As EventArgs) Handles terminal.Click
        cmd.Show()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs)
        config.Show()

    End Sub
    Private Sub pushSC_Click(sender As Object, e As EventArgs) Handles pushSC.Click
        ' The timer fires once a second, and the count starts at 1, so the pull happens on the
        ' third tick and the delete on the fifth.
        screenshotTimer.Enabled = True
        screenshotTimer.Interval = 1000
        screenshotTicks = 1
        pushSC.Text = "截图中..."
        ' The capture is written to a fixed file on the device, and the later ticks pull and
        ' remove that same file.
        runCmd.SC("adb shell /system/bin/screencap -p /sdcard/screenshot.png")
    End Sub
    Private Sub screenshotTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles screenshotTimer.Tick
        Dim sPath As String = Application.StartupPath
        sPath = sPath & "\Screenshots"
        screenshotTicks = screenshotTicks + 1
        If screenshotTicks = 4 Then
            pushSC.Text = "推送..."
            ' The local file is named after the current time, down to the second, inside the
            ' Screenshots folder under the startup path. Quotes guard against spaces in that path.
            runCmd.SC("adb pull /sdcard/screenshot.png " & Chr(34) & sPath & "\" & Now.ToString("yyyy-MM-dd_HH-mm-ss") & ".png" & Chr(34))
        End If
        If screenshotTicks = 6 Then
            pushSC.Text = "删除..."
            ' The timer is stopped before the delete so no further tick can repeat the steps.
            screenshotTimer.Enabled = False
            runCmd.SC("adb shell rm /sdcard/screenshot.png")
            pushSC.Text = "截屏推送"
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        resol.Show()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Val reads the leading number of the release string, so "8.1.0" gives 8.1, Int then gives
        ' 8, and "11" gives 11, which blocks the feature.
        If Int(Val(runCmd.SC("adb shell getprop ro.build.version.release"))) >= 11 Then
            MsgBox("本功能不支持Android 11与之后的系统！", MsgBoxStyle.Critical, "warning")
            Exit Sub
        End If
        overscan.Show()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        density.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        OpenFileDialog1.Title = "选择APK"
        OpenFileDialog1.Filter = ("Android安装包 | *.apk")
        OpenFileDialog1.RestoreDirectory = False
        ' The button caption is restored on every path below, whether the install succeeds, fails
        ' or is cancelled.
        Button3.Text = "安装中..."
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim installResult As String
            If My.Settings.allowDowngrade = True Then
                ' -r replaces an installed app and -d allows a lower version code; this is used
                ' only when the allowDowngrade setting is on.
                installResult = runCmd.SC("adb install -r -d " & Chr(34) & System.IO.Path.GetFullPath(OpenFileDialog1.FileName) & Chr(34))
                ' Success is judged only by whether adb's output contains "Success"; on failure
                ' the full output is shown to the user.
                If installResult.Contains("Success") Then
                    MsgBox(System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装完成！")
                    Button3.Text = "安装软件"
                Else
                    MsgBox(System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & "安装失败！" & vbCrLf & vbCrLf & installResult, MsgBoxStyle.Critical, "错误")
                    Button3.Text = "安装软件"
                End If
            Else
                installResult = runCmd.SC("adb install " & Chr(34) & System.IO.Path.GetFullPath(OpenFileDialog1.FileName) & Chr(34))
                If installResult.Contains("Success") Then
                    MsgBox(System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & " 安装完成！")
                    Button3.Text = "安装软件"
                Else
                    MsgBox(System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName) & "安装失败！" & vbCrLf & vbCrLf & installResult, MsgBoxStyle.Critical, "错误")
                    Button3.Text = "安装软件"
                End If
            End If
        Else
            Button3.Text = "安装软件"
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        OpenFileDialog1.Title = "选择文件"
        OpenFileDialog1.Filter = ("所有文件| *.*")
        OpenFileDialog1.RestoreDirectory = False
        Button9.Text = "发送中..."
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim pushResult As String
            ' The target path is pushFilePath joined directly to the file name, so the setting
            ' must end with a slash; for example, "/sdcard/Download/" plus "a.txt".
            pushResult = runCmd.SC("adb push " & Chr(34) & System.IO.Path.GetFullPath(OpenFileDialog1.FileName) & Chr(34) & " " & Chr(34) & My.Settings.pushFilePath & System.IO.Path.GetFileName(OpenFileDialog1.FileName) & Chr(34))
            ' A failed push only resets the caption and shows no message.
            If pushResult.Contains("pushed") Then
                MsgBox(System.IO.Path.GetFileName(OpenFileDialog1.FileName) & " 传输完成！")
                Button9.Text = "发送文件"
            Else
                Button9.Text = "发送文件"
            End If
        Else
            Button9.Text = "发送文件"
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        appManage.Show()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        battsimu.Show()
    End Sub

    Private Sub Reboot_Click(sender As Object, e As EventArgs) Handles Reboot.Click
        Select Case MsgBox("重启吗？", MsgBoxStyle.YesNo, "二次确认")
            Case MsgBoxResult.Yes
                runCmd.SC("adb shell reboot")
            Case MsgBoxResult.No
                Exit Sub
        End Select
    End Sub

    Private Sub Rec_Click(sender As Object, e As EventArgs) Handles rec.Click
        Select Case MsgBox("重启到Recovery模式吗？", MsgBoxStyle.YesNo, "二次确认")
            Case vbYes
                runCmd.SC("adb reboot recovery")
            Case vbNo
        End Select
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Select Case MsgBox("关机吗？", MsgBoxStyle.YesNo, "二次确认")
            Case MsgBoxResult.Yes
                ' reboot -p powers the device off. Like the other power actions, it runs only
                ' after a Yes answer.
                runCmd.SC("adb shell reboot -p")
            Case MsgBoxResult.No
                Exit Sub
        End Select
    End Sub

    Private Sub fb_Click(sender As Object, e As EventArgs) Handles fb.Click
        Select Case MsgBox("重启到Fastboot模式吗？", MsgBoxStyle.YesNo, "二次确认")
            Case MsgBoxResult.Yes
                runCmd.SC("adb shell reboot bootloader")
            Case MsgBoxResult.No
        End Select
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Same version parse as the display-boundary check; warns from Android 11 on.
        If Int(Val(runCmd.SC("adb shell getprop ro.build.version.release"))) > 10 Then
            MsgBox("检测到你的系统大于Android 10，部分功能无效属正常现象，无需反馈！", MsgBoxStyle.Exclamation, "警告")
        End If
        icons.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        hidebar.Show()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        autoassitt.Show()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        anmispeed.Show()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        fonta.Show()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        lockscreen.Show()
    End Sub

    Private Sub toolSettings_Click(sender As Object, e As EventArgs) Handles toolSettings.Click
        config.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens a fixed web page through runCmd.JumpWeb, with no adb call.
        runCmd.JumpWeb("https://space.bilibili.com/100000001/video")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        runCmd.JumpWeb("https://evmevio.example")
    End Sub

    Private Sub GroupBox6_Enter(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Splash counter for Timer1_Tick, reset in Main_Load.
    ''' </summary>
    Dim n As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        n = n + 1
        ' On the third tick the splash closes and the timer stops, so the counter stops at 3.
        If n = 3 Then
            welcome.Close()
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub recent_Click(sender As Object, e As EventArgs) Handles recent.Click
        ' Sends a fixed key code to the device through adb's input keyevent command. The handlers
        ' below work the same way with their own codes.
        runCmd.SC("adb shell input keyevent 187")
    End Sub

    Private Sub lock_Click(sender As Object, e As EventArgs) Handles lock.Click
        runCmd.SC("adb shell input keyevent 26")
    End Sub


    Private Sub back_Click(sender As Object, e As EventArgs) Handles back.Click
        runCmd.SC("adb shell input keyevent 4")
    End Sub

    Private Sub home_Click(sender As Object, e As EventArgs) Handles home.Click
        runCmd.SC("adb shell input keyevent 3")
    End Sub
End Class
