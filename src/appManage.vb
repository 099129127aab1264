''' <summary>
''' Code-behind for a form that manages Android apps over adb by package name. The package-name box
''' feeds the single-app buttons (disable, enable, force-stop, uninstall, extract the APK, launch,
''' clear data), and each of them first passes the name through PkgValid. A set of checkboxes drives
''' bulk disable and enable of a fixed list of packages, with a master box that ticks or unticks all
''' of them. Two timers started on load keep refreshing a package box and an activity box from
''' runCmd.GetPkg, and Button8 copies the polled package into the name box.
''' </summary>
Public Class appManage
    ''' <summary>
    ''' Output of the most recent disable or uninstall command, kept only to be tested and shown in
    ''' the failure message.
    ''' </summary>
    Dim resu As String
    Private apkPath As String
    ''' <summary>
    ''' Ends in a backslash so the pulled file name can be appended directly, e.g.
    ''' "&lt;startup&gt;\ApkExt\com.example.app.apk".
    ''' </summary>
    Dim absPath = Application.StartupPath & "\ApkExt\"

    ''' <summary>
    ''' The Like pattern matches any text that holds at least one character outside letters, digits,
    ''' underscore and dot. So "com.example.app" passes, while "com.x app" fails on the space.
    ''' Because pkg.Text is pasted straight into adb command lines, this keeps spaces, quotes and
    ''' separators out of those commands.
    ''' </summary>
    Private Function PkgValid() As Boolean
        If pkg.Text Like "*[!A-Za-z0-9_.]*" Then
            MsgBox("包名只能包含字母、数字、下划线和点！", MsgBoxStyle.Critical, "提示")
            Return False
        End If
        Return True
    End Function

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Not PkgValid() Then Exit Sub
        ' pm disable-user reports the new state of the package, so a successful run prints text
        ' that contains "disabled"; the check below relies on that substring.
        resu = runCmd.SC("adb shell pm disable-user " & pkg.Text)
        If resu.Contains("disabled") Then
            MsgBox("已禁用 " & pkg.Text, vbOKOnly, "提示")
        Else
            MsgBox("系统不允许禁用本软件，这是无解的！" & vbCrLf & resu, MsgBoxStyle.Critical, "禁用失败！")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not PkgValid() Then Exit Sub
        resu = runCmd.SC("adb uninstall " & pkg.Text)
        ' adb uninstall prints "Success" when it removes the package; any other output is shown to
        ' the user as the reason for failure.
        If resu.Contains("Success") Then
            MsgBox("卸载完成！", vbOKOnly, "提示")
        Else
            MsgBox("系统不允许卸载本软件，这是无解的！" & vbCrLf & resu, MsgBoxStyle.Critical, "卸载失败！")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not PkgValid() Then Exit Sub
        ' The output is not inspected, so the confirmation appears whatever pm enable reported.
        runCmd.SC("adb shell pm enable " & pkg.Text)
        MsgBox("已启用 " & pkg.Text, vbOKOnly, "提示")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Not PkgValid() Then Exit Sub
        runCmd.SC("adb shell am force-stop " & pkg.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Not PkgValid() Then Exit Sub
        ' pm uninstall -k removes the package but keeps its data and cache directories. No message
        ' is shown on failure.
        If runCmd.SC("adb shell pm uninstall -k " & pkg.Text).Contains("Success") Then
            MsgBox("卸载完成！", vbOKOnly, "提示")
        End If
    End Sub

    ''' <summary>
    ''' Sends one pm disable-user call for each ticked checkbox, in the fixed order below; if none
    ''' is ticked, nothing runs. No output is checked or reported.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If bk.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.podcasts")
        End If
        If one.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.subscriptions.red")
        End If
        If gb.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.inputmethod.latin")
        End If
        If pay.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.walletnfcrel")
        End If
        If gsf.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.gsf")
        End If
        If ytb.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.youtube.music")
        End If
        If chm.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.android.chrome")
        End If
        If store.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.android.vending")
        End If
        If bt.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.backuptransport")
        End If
        If gms.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.gms")
        End If
        If sousuo.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.googlequicksearchbox")
        End If
        If duo.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.tachyon")
        End If
        If dy.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.videos")
        End If
        If map.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.maps")
        End If
        If xc.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.photos")
        End If
        If dri.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.apps.docs")
        End If
        If yx.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.gm")
        End If
        If yy.Checked = True Then
            runCmd.SC("adb shell pm disable-user com.google.android.music")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Button6 with pm enable, using the same checkbox-to-package pairs, so a package
    ''' disabled there can be restored here by leaving the same boxes ticked.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If bk.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.podcasts")
        End If
        If one.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.subscriptions.red")
        End If
        If gb.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.inputmethod.latin")
        End If
        If pay.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.walletnfcrel")
        End If
        If gsf.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.gsf")
        End If
        If ytb.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.youtube.music")
        End If
        If chm.Checked = True Then
            runCmd.SC("adb shell pm enable com.android.chrome")
        End If
        If store.Checked = True Then
            runCmd.SC("adb shell pm enable com.android.vending")
        End If
        If bt.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.backuptransport")
        End If
        If gms.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.gms")
        End If
        If sousuo.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.googlequicksearchbox")
        End If
        If duo.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.tachyon")
        End If
        If dy.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.videos")
        End If
        If map.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.maps")
        End If
        If xc.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.photos")
        End If
        If dri.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.apps.docs")
        End If
        If yx.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.gm")
        End If
        If yy.Checked = True Then
            runCmd.SC("adb shell pm enable com.google.android.music")
        End If
    End Sub

    ''' <summary>
    ''' Sets all eighteen package checkboxes to the master box's state. Unticking the master
    ''' therefore also clears boxes that were ticked one by one before.
    ''' </summary>
    Private Sub all_CheckedChanged(sender As Object, e As EventArgs) Handles all.CheckedChanged
        If all.Checked = True Then
            gsf.Checked = True
            yy.Checked = True
            dri.Checked = True
            yx.Checked = True
            bt.Checked = True
            map.Checked = True
            duo.Checked = True
            sousuo.Checked = True
            gms.Checked = True
            xc.Checked = True
            dy.Checked = True
            ytb.Checked = True
            chm.Checked = True
            gb.Checked = True
            bk.Checked = True
            pay.Checked = True
            one.Checked = True
            store.Checked = True
        Else
            gsf.Checked = False
            yy.Checked = False
            dri.Checked = False
            yx.Checked = False
            bt.Checked = False
            map.Checked = False
            duo.Checked = False
            sousuo.Checked = False
            gms.Checked = False
            xc.Checked = False
            dy.Checked = False
            store.Checked = False
            ytb.Checked = False
            chm.Checked = False
            gb.Checked = False
            bk.Checked = False
            pay.Checked = False
            one.Checked = False
        End If
    End Sub

    Private Sub pkg_click(sender As Object, e As EventArgs) Handles pkg.Click
        ' Clears the placeholder prompt on the first click only; any other text the user typed is
        ' left as is.
        If pkg.Text = "填写软件包名" Then
            pkg.Text = ""
        End If
    End Sub

    Private Sub appManage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both timers start with the form and keep polling the device for as long as they stay
        ' enabled.
        Timerpkg.Enabled = True
        Timeract.Enabled = True
    End Sub

    Private Sub Timerpkg_Tick(sender As Object, e As EventArgs) Handles Timerpkg.Tick
        ' Passing True fills the package box; Button8 reads from that box.
        TextBox2.Text = runCmd.GetPkg(True)
    End Sub

    Private Sub Timeract_Tick(sender As Object, e As EventArgs) Handles Timeract.Tick
        ' Passing False fills the activity box instead of the package box.
        act.Text = runCmd.GetPkg(False)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Copies the last polled package into the name box, so the action buttons can act on the
        ' app that was found on the device.
        pkg.Text = TextBox2.Text
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Not PkgValid() Then Exit Sub
        ' pm path prints a line "package:<path>" for each APK, base.apk first when the package is
        ' split; the prefix is stripped and the first path kept. An empty first line means the
        ' package was not found.
        apkPath = Split(Replace(runCmd.SC("adb shell pm path " & pkg.Text), "package:", ""), vbCrLf)(0)
        If apkPath = "" Then
            MsgBox(pkg.Text & "不存在！请检查包名！", MsgBoxStyle.Critical, "提取失败")
            Exit Sub
        End If
        ' Both paths are wrapped in quotes so that the adb pull command line stays in one piece.
        ' Any output that contains "failed" is treated as a refused pull; anything else counts as
        ' success.
        If runCmd.SC("adb pull """ & apkPath & """ """ & absPath & pkg.Text & ".apk""").Contains("failed") = False Then
            MsgBox(pkg.Text & " 已保存到ApkExt目录下！", vbOKOnly, "提取成功")
        Else
            MsgBox("该系统禁止提取 " & pkg.Text & " 请使用安卓软件手动提取！", MsgBoxStyle.Critical, "提取失败")
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Not PkgValid() Then Exit Sub
        ' monkey with -p and the LAUNCHER category sends a single event (the trailing 1), which
        ' opens the app's launcher activity.
        runCmd.SC("adb shell monkey -p " & pkg.Text & " -c android.intent.category.LAUNCHER 1 ")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Not PkgValid() Then Exit Sub
        ' pm clear wipes all of the package's data, so it runs only after the user confirms with
        ' Yes.
        If MsgBox("确定要清除该软件的全部数据吗？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.Yes Then
            runCmd.SC("adb shell pm clear " & pkg.Text)
        End If
    End Sub
End Class
