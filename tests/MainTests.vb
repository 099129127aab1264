''' <summary>
''' Drives Main's own buttons after Start and checks the commands in the phone's log, the files
''' pulled or pushed, and message texts. File dialogs are filled through PickFile and confirmations
''' through Answer. Shell-opened links are read through CaptureStandardOutput.
''' </summary>
Public Class MainTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub ScreenshotIsPulledIntoScreenshotsAndDeleted()
        Dim window = Start()
        Dim folder = Path.Combine(Application.StartupPath, "Screenshots")
        Dim before = Directory.GetFiles(folder)
        window.pushSC.PerformClick()
        Assert.True(IO.File.Exists(Path.Combine(PhoneDir, "storage/sdcard/screenshot.png")))
        ' The pull and delete only show up after the message loop has run, so 5.5 s are pumped
        ' before the folder is compared.
        Pump(5500)
        ' Except(before) keeps only the new file, and Single fails if none or more than one
        ' appeared.
        Dim taken = Directory.GetFiles(folder).Except(before).Single()
        ' The name must be digits in the form yyyy-MM-dd_HH-mm-ss with a .png extension.
        Assert.Matches("^\d{4}-\d\d-\d\d_\d\d-\d\d-\d\d\.png$", Path.GetFileName(taken))
        Assert.False(IO.File.Exists(Path.Combine(PhoneDir, "storage/sdcard/screenshot.png")))
        Assert.Equal("截屏推送", window.pushSC.Text)
    End Sub

    <Fact>
    Public Sub InstallsTheChosenApk()
        Dim window = Start()
        Dim apk = Path.Combine(Path.GetTempPath(), "org.example.app.apk")
        IO.File.WriteAllText(apk, "apk")
        Assert.Equal({"org.example.app 安装完成！"}, PickFile(window.OpenFileDialog1, apk, Sub() window.Button3.PerformClick()))
        Assert.Equal("enabled", Phone("packages/org.example.app"))
        Assert.Equal("安装软件", window.Button3.Text)
    End Sub

    <Theory>
    <InlineData(False, "", "com.android.chrome安装失败！")>
    <InlineData(True, "-r -d ", "com.android.chrome 安装完成！")>
    Public Sub InstallOverAnInstalledAppNeedsDowngrade(allow As Boolean, flags As String, message As String)
        ' Without downgrade, installing over the installed package fails; with it, -r -d is added
        ' and the install completes, as each row's flags and message state.
        My.Settings.allowDowngrade = allow
        Dim window = Start()
        Dim apk = Path.Combine(Path.GetTempPath(), "com.android.chrome.apk")
        IO.File.WriteAllText(apk, "apk")
        Dim texts = PickFile(window.OpenFileDialog1, apk, Sub() window.Button3.PerformClick())
        Assert.StartsWith(message, texts.Single())
        ' The apk path follows the flags directly, so each row's flags are empty or end in a
        ' space.
        Assert.Equal("adb install " & flags & apk, PhoneLog().Last())
    End Sub

    <Fact>
    Public Sub SendsTheChosenFileToPushFilePath()
        My.Settings.pushFilePath = "/sdcard/Download/"
        Dim window = Start()
        Dim file = Path.Combine(Path.GetTempPath(), "notes 1.txt")
        IO.File.WriteAllText(file, "hello")
        Assert.Equal({"notes 1.txt 传输完成！"}, PickFile(window.OpenFileDialog1, file, Sub() window.Button9.PerformClick()))
        Assert.Equal("hello", Phone("storage/sdcard/Download/notes 1.txt"))
        Assert.Equal("发送文件", window.Button9.Text)
    End Sub

    <Fact>
    Public Sub LinksOpenTheirUrlsThroughTheShell()
        Dim window = Start()
        Dim printed = CaptureStandardOutput(
            Sub()
                window.Button1.PerformClick()
                window.Button4.PerformClick()
            End Sub)
        ' The links are opened by native code, so the assertion is on captured standard output,
        ' not the phone log.
        Assert.Equal("open https://space.bilibili.com/100000001/video show 1" & vbLf & "open https://evmevio.example show 1" & vbLf, printed)
    End Sub

    <Fact>
    Public Sub KeysSendTheirKeyEvents()
        Dim window = Start()
        window.back.PerformClick()
        window.home.PerformClick()
        window.recent.PerformClick()
        window.lock.PerformClick()
        ' Keycodes come in click order: back, home, recent, lock give 4, 3, 187, 26.
        Assert.Equal({"4", "3", "187", "26"}, PhoneLog().Where(Function(line) line.StartsWith("adb shell input keyevent ")).Select(Function(line) line.Split(" "c).Last()))
    End Sub

    <Theory>
    <InlineData("Reboot", "重启吗？", "adb shell reboot")>
    <InlineData("rec", "重启到Recovery模式吗？", "adb reboot recovery")>
    <InlineData("fb", "重启到Fastboot模式吗？", "adb shell reboot bootloader")>
    <InlineData("Button2", "关机吗？", "adb shell reboot -p")>
    Public Sub PowerButtonsAskAndSendOnlyOnYes(button As String, question As String, command As String)
        Dim window = Start()
        Dim power = Harness.Button(window, button)
        ' No must send nothing; Yes must make the command the last line in the log.
        Assert.Equal({question}, Answer(DialogResult.No, Sub() power.PerformClick()))
        Assert.DoesNotContain(command, PhoneLog())
        Answer(DialogResult.Yes, Sub() power.PerformClick())
        Assert.Equal(command, PhoneLog().Last())
    End Sub
End Class
