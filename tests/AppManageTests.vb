''' <summary>
''' Checks the app-management window opened from Main's Button10. Each test drives the window's
''' buttons, answers their message boxes through Answer, then inspects the phone's state files and
''' command log. Click joins every message text a click raised, so an exact message can be compared.
''' </summary>
Public Class AppManageTests
    ''' <summary>
    ''' xUnit builds a new instance per test, so Fresh runs before every test and no state or window
    ''' carries over.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    Private Function OpenManager() As appManage
        Start().Button10.PerformClick()
        Return Opened(Of appManage)()
    End Function

    ''' <summary>
    ''' reply answers every box the click raises; OK suits plain notices, while confirmations get
    ''' Yes or No.
    ''' </summary>
    Private Function Click(button As Button, Optional reply As DialogResult = DialogResult.OK) As String
        Return String.Join(vbLf, Answer(reply, Sub() button.PerformClick()))
    End Function

    <Fact>
    Public Sub ManagesTheLiveFocusedApp()
        Dim manage = OpenManager()
        manage.pkg.Text = "com.android.chrome"
        ' Button9 is expected to fill the package and activity boxes; Pump(700) gives the window
        ' time to update them before they are read.
        Click(Button(manage, "Button9"))
        Pump(700)
        Assert.Equal("com.android.chrome", manage.TextBox2.Text)
        Assert.StartsWith("com.android.chrome.MainActivity", manage.act.Text)
        manage.pkg.Text = ""
        Button(manage, "Button8").PerformClick()
        Assert.Equal("com.android.chrome", manage.pkg.Text)

        Assert.Equal("已禁用 com.android.chrome", Click(Button(manage, "Button15")))
        Assert.Equal("disabled-user", Phone("packages/com.android.chrome"))
        Assert.Equal("已启用 com.android.chrome", Click(Button(manage, "Button1")))
        Assert.Equal("enabled", Phone("packages/com.android.chrome"))
        Click(Button(manage, "Button4"))
        Assert.Equal("adb shell am force-stop com.android.chrome", PhoneLog().Last())

        ' With No, the clear command must not reach the log; only the Yes click sends pm clear.
        Assert.Equal("确定要清除该软件的全部数据吗？", Click(Button(manage, "Button10"), DialogResult.No))
        Assert.DoesNotContain("adb shell pm clear com.android.chrome", PhoneLog())
        Click(Button(manage, "Button10"), DialogResult.Yes)
        Assert.Contains("adb shell pm clear com.android.chrome", PhoneLog())

        ' The old copy is deleted so the file read below can only come from this click.
        Dim saved = Path.Combine(Application.StartupPath, "ApkExt", "com.android.chrome.apk")
        IO.File.Delete(saved)
        SetPhone("storage/data/app/com.android.chrome/split_config.arm64_v8a.apk", "split APK")
        Assert.Equal("com.android.chrome 已保存到ApkExt目录下！", Click(Button(manage, "Button5")))
        Assert.Equal("placeholder APK of com.android.chrome" & vbLf, IO.File.ReadAllText(saved))

        Assert.Equal("卸载完成！", Click(Button(manage, "Button3")))
        Assert.Contains("adb shell pm uninstall -k com.android.chrome", PhoneLog())
        Assert.Null(Phone("packages/com.android.chrome"))
        manage.pkg.Text = "com.google.android.gms"
        Assert.Equal("卸载完成！", Click(Button(manage, "Button2")))
        Assert.Null(Phone("packages/com.google.android.gms"))
    End Sub

    <Fact>
    Public Sub BatchDisablesAndEnablesTheCheckedGoogleApps()
        Dim manage = OpenManager()
        manage.all.Checked = True
        Button(manage, "Button6").PerformClick()
        ' With all checked, 18 disable-user commands are expected, covering both packages asserted
        ' below.
        Assert.Equal(18, PhoneLog().Count(Function(line) line.StartsWith("adb shell pm disable-user ")))
        Assert.Equal("disabled-user", Phone("packages/com.android.chrome"))
        Assert.Equal("disabled-user", Phone("packages/com.google.android.gms"))
        manage.all.Checked = False
        manage.chm.Checked = True
        Button(manage, "Button7").PerformClick()
        Assert.Equal("adb shell pm enable com.android.chrome", PhoneLog().Last())
        Assert.Equal("enabled", Phone("packages/com.android.chrome"))
        Assert.Equal("disabled-user", Phone("packages/com.google.android.gms"))
    End Sub

    <Fact>
    Public Sub PackageNameCheckSendsNothing()
        Dim manage = OpenManager()
        manage.pkg.Text = "com.android.chrome;reboot"
        ' Lines ending in dumpsys window are excluded from both counts, so only other commands
        ' sent during the clicks could change the total.
        Dim sent = PhoneLog().Count(Function(line) Not line.EndsWith("dumpsys window"))
        For Each name In {"Button15", "Button1", "Button2", "Button3", "Button4", "Button5", "Button9", "Button10"}
            Assert.Equal("包名只能包含字母、数字、下划线和点！", Click(Button(manage, name)))
        Next
        Assert.Equal(sent, PhoneLog().Count(Function(line) Not line.EndsWith("dumpsys window")))
    End Sub

    <Fact>
    Public Sub UnknownPackageIsReported()
        Dim manage = OpenManager()
        manage.pkg.Text = "org.example.none"
        ' An unknown package gets the refusal messages; the uninstall one must carry the phone's
        ' failure text after a line break.
        Assert.StartsWith("系统不允许禁用本软件，这是无解的！", Click(Button(manage, "Button15")))
        Assert.StartsWith("系统不允许卸载本软件，这是无解的！" & vbCrLf & "Failure [DELETE_FAILED_INTERNAL_ERROR]", Click(Button(manage, "Button2")))
        Assert.Equal("org.example.none不存在！请检查包名！", Click(Button(manage, "Button5")))
    End Sub
End Class
