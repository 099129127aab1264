''' <summary>
''' Opens each tool window from a button of the Main that the constructor starts, fills its boxes,
''' clicks, and reads the phone's state files to see what changed. Settings live at paths such as
''' settings/global/policy_control, and Phone returns Nothing once a reset removed a value. Message
''' boxes are answered and collected through Answer.
''' </summary>
Public Class ToolTests
    Private ReadOnly window As Main

    ''' <summary>
    ''' Fresh must run before Start so the window reads a new phone and default settings.
    ''' </summary>
    Public Sub New()
        Fresh()
        window = Start()
    End Sub

    ''' <summary>
    ''' Opened fails unless exactly one window of type T is open, so each tool is opened once per
    ''' test.
    ''' </summary>
    Private Function Open(Of T As Form)(button As Button) As T
        button.PerformClick()
        Return Opened(Of T)()
    End Function

    <Fact>
    Public Sub IconsSetBlacklistSecondsCountPaddingAndPortal()
        Dim icons = Open(Of icons)(window.Button11)
        icons.CheckButtonBAT.Checked = True
        icons.CheckButtonWLAN.Checked = True
        icons.CheckBox1.Checked = True
        Button(icons, "Button7").PerformClick()
        ' The expected list starts with rotate,ime before the checked battery and wifi, each entry
        ' followed by a comma.
        Assert.Equal("rotate,ime,battery,wifi,", Phone("settings/secure/icon_blacklist"))
        Assert.Equal("1", Phone("settings/secure/clock_seconds"))
        icons.xtext.Text = "5"
        Button(icons, "Button1").PerformClick()
        Assert.Equal("5", Phone("settings/secure/sysui_qqs_count"))
        icons.TextBox1.Text = "12"
        Button(icons, "Button2").PerformClick()
        Assert.Equal("12", Phone("settings/secure/sysui_rounded_content_padding"))
        ' Button15 writes the captive portal setting and shows one notice.
        Assert.Equal({"操作完成！请开关飞行模式验证是否生效！"}, Answer(DialogResult.OK, Sub() Button(icons, "Button15").PerformClick()))
        Assert.Equal("http://connect.rom.miui.com/generate_204", Phone("settings/global/captive_portal_https_url"))
    End Sub

    <Fact>
    Public Sub ClockSecondsAreRefusedOnMiui()
        ' With this brand, ticking CheckBox1 must raise a refusal and untick the box again.
        SetPhone("prop/ro.product.brand", "Redmi")
        Dim icons = Open(Of icons)(window.Button11)
        Assert.Equal({"MIUI不支持通过ADB显秒！"}, Answer(DialogResult.OK, Sub() icons.CheckBox1.Checked = True))
        Assert.False(icons.CheckBox1.Checked)
    End Sub

    <Theory>
    <InlineData("10", False)>
    <InlineData("11", True)>
    Public Sub AndroidElevenRefusesBoundaryAndWarnsOnIcons(version As String, newer As Boolean)
        ' Release 10 passes both checks; 11 refuses the overscan window and warns before icons
        ' opens, which happens either way.
        SetPhone("prop/ro.build.version.release", version)
        Dim texts = Answer(DialogResult.OK, Sub() window.Button16.PerformClick())
        Assert.Equal(newer, texts.SequenceEqual({"本功能不支持Android 11与之后的系统！"}))
        Assert.Equal(newer, Not Application.OpenForms.OfType(Of overscan)().Any())
        texts = Answer(DialogResult.OK, Sub() window.Button11.PerformClick())
        Assert.Equal(newer, texts.SequenceEqual({"检测到你的系统大于Android 10，部分功能无效属正常现象，无需反馈！"}))
        Assert.True(Opened(Of icons)().Visible)
    End Sub

    <Fact>
    Public Sub HideBarsAndRestore()
        Dim hidebar = Open(Of hidebar)(window.Button12)
        hidebar.Button15.PerformClick()
        Assert.Equal("immersive.full=*", Phone("settings/global/policy_control"))
        hidebar.Button1.PerformClick()
        Assert.Equal("null", Phone("settings/global/policy_control"))
    End Sub

    <Fact>
    Public Sub BatterySimulationSetsAndResets()
        Dim battery = Open(Of battsimu)(window.Button13)
        battery.xtext.Text = "15"
        battery.Button1.PerformClick()
        battery.CheckBox1.Checked = True
        battery.CheckBox2.Checked = True
        ' Level 15, then status 4 with CheckBox1 and wireless 1 with CheckBox2; unticking
        ' CheckBox1 gives status 2, and Button15 removes the level.
        Assert.Equal({"15", "4", "1"}, {Phone("battery/level"), Phone("battery/status"), Phone("battery/wireless")})
        battery.CheckBox1.Checked = False
        Assert.Equal("2", Phone("battery/status"))
        battery.Button15.PerformClick()
        Assert.Null(Phone("battery/level"))
    End Sub

    <Fact>
    Public Sub ResolutionShowsSetsAndResets()
        Dim resol = Open(Of resol)(window.Button14)
        Assert.StartsWith("硬件分辨率： 1080x2160", resol.reso.Text)
        resol.xtext.Text = "720"
        resol.ytext.Text = "1440"
        resol.Button15.PerformClick()
        ' 720 and 1440 become the size 720x1440; Button1 resets it, removing the stored size.
        Assert.Equal("720x1440", Phone("wm/size"))
        resol.Button1.PerformClick()
        Assert.Null(Phone("wm/size"))
    End Sub

    <Fact>
    Public Sub DensityShowsSetsAndResets()
        SetPhone("wm/density", "400")
        Dim density = Open(Of density)(window.Button15)
        ' With an override of 400, both lines show relabelled, each ending in CRLF.
        Assert.Equal("默认显示密度： 440" & vbCrLf & "当前显示密度： 400" & vbCrLf, density.reso.Text)
        density.xtext.Text = "320"
        density.Button15.PerformClick()
        Assert.Equal("320", Phone("wm/density"))
        density.Button1.PerformClick()
        Assert.Null(Phone("wm/density"))
    End Sub

    <Fact>
    Public Sub OverscanSetsAndResets()
        Dim overscan = Open(Of overscan)(window.Button16)
        overscan.ltext.Text = "1"
        overscan.ttext.Text = "2"
        overscan.rtext.Text = "3"
        overscan.btext.Text = "4"
        overscan.Button15.PerformClick()
        Assert.Equal("1,2,3,4", Phone("wm/overscan"))
        overscan.Button1.PerformClick()
        Assert.Null(Phone("wm/overscan"))
    End Sub

    <Fact>
    Public Sub AnimationSpeedShowsAndSetsTheThreeScales()
        SetPhone("settings/global/window_animation_scale", "1.0")
        Dim speed = Open(Of anmispeed)(window.Button17)
        ' Scales that are not set show as null.
        Assert.Equal("窗口：1.0  过渡：null  程序：null", speed.reso.Text)
        speed.windowScale.Text = "0.5"
        ' Spaces are trimmed and 0.750 is stored as 0.75, so values are parsed and reformatted
        ' before sending.
        speed.transitionScale.Text = " 0.750 "
        speed.animatorScale.Text = "2"
        Assert.Single(Answer(DialogResult.OK, Sub() speed.Button15.PerformClick()))
        Assert.Equal({"0.5", "0.75", "2"}, {Phone("settings/global/window_animation_scale"), Phone("settings/global/transition_animation_scale"), Phone("settings/global/animator_duration_scale")})
    End Sub

    <Fact>
    Public Sub FontSizeShowsAndSets()
        SetPhone("settings/system/font_scale", "1.0")
        Dim font = Open(Of fonta)(window.Button18)
        Assert.Equal("字体缩放：1.0", font.reso.Text)
        font.xtext.Text = "1.15"
        font.Button15.PerformClick()
        Assert.Equal("1.15", Phone("settings/system/font_scale"))
    End Sub

    <Fact>
    Public Sub ScalesAreReadAsInvariantNumbers()
        Dim font = Open(Of fonta)(window.Button18)
        ' 0,5 fails invariant parsing, so fonta sends nothing and the key stays unset, while
        ' anmispeed still writes an empty value.
        font.xtext.Text = "0,5"
        font.Button15.PerformClick()
        Assert.Null(Phone("settings/system/font_scale"))
        Dim speed = Open(Of anmispeed)(window.Button17)
        speed.windowScale.Text = "0,5"
        Answer(DialogResult.OK, Sub() speed.Button15.PerformClick())
        Assert.Equal("", Phone("settings/global/window_animation_scale"))
    End Sub

    <Fact>
    Public Sub LockScreenTimeShowsAndSetsSeconds()
        SetPhone("settings/system/screen_off_timeout", "30000")
        Dim lock = Open(Of lockscreen)(window.Button19)
        ' 30000 ms shows as 30 seconds; typing 60 later stores 60000 ms.
        Assert.Equal("锁屏时间：30秒", lock.reso.Text)
        lock.xtext.Text = "60"
        lock.Button15.PerformClick()
        Assert.Equal("60000", Phone("settings/system/screen_off_timeout"))
    End Sub

    <Fact>
    Public Sub AutoTapRepeatsUntilStopped()
        Dim auto = Open(Of autoassitt)(window.Button20)
        auto.xtext.Text = "100"
        auto.ytext.Text = "200"
        ' A 100 ms interval over 700 ms of pumping allows about seven ticks; the range 3 to 8
        ' leaves room for timer timing.
        auto.itext.Text = "100"
        auto.Button15.PerformClick()
        Pump(700)
        auto.Button1.PerformClick()
        Dim taps = PhoneLog().Count(Function(line) line = "adb shell input tap 100 200")
        Assert.InRange(taps, 3, 8)
        ' No tap may follow the stop button, nor Close after a restart, which relies on
        ' FormClosing disabling the timer.
        Pump(400)
        Assert.Equal(taps, PhoneLog().Count(Function(line) line = "adb shell input tap 100 200"))
        auto.Button15.PerformClick()
        auto.Close()
        Pump(400)
        Assert.Equal(taps, PhoneLog().Count(Function(line) line = "adb shell input tap 100 200"))
    End Sub

    <Fact>
    Public Sub WholeNumberBoxesSendNothingForOtherText()
        Dim resol = Open(Of resol)(window.Button14)
        Dim density = Open(Of density)(window.Button15)
        Dim overscan = Open(Of overscan)(window.Button16)
        Dim lock = Open(Of lockscreen)(window.Button19)
        Dim battery = Open(Of battsimu)(window.Button13)
        Dim auto = Open(Of autoassitt)(window.Button20)
        Dim sent = PhoneLog().Length
        For Each box In {resol.xtext, resol.ytext, density.xtext, overscan.ltext, overscan.ttext, overscan.rtext, overscan.btext, lock.xtext, battery.xtext, auto.xtext, auto.ytext, auto.itext}
            box.Text = "1.5"
        Next
        ' Each form keeps exactly one bad value: resol's height is valid so only the width fails,
        ' and auto gets valid x and y with interval 0, so only the interval rule stops it.
        resol.ytext.Text = "1440"
        auto.itext.Text = "0"
        auto.xtext.Text = "1"
        auto.ytext.Text = "1"
        For Each change In {resol.Button15, density.Button15, overscan.Button15, lock.Button15, battery.Button1, auto.Button15}
            change.PerformClick()
        Next
        ' Pump(300) gives a started tap timer time to tick, so the unchanged log length also shows
        ' autoassitt's timer never started.
        Pump(300)
        Assert.Equal(sent, PhoneLog().Length)
    End Sub

    <Fact>
    Public Sub SettingsCenterShowsAndSaves()
        ' Set before opening, so the form must show the saved clearO rather than its default.
        My.Settings.clearO = True
        Dim config = Open(Of config)(window.toolSettings)
        ' The other values are the defaults restored by Fresh's My.Settings.Reset.
        Assert.Equal({True, False, True, True}, {config.showInfo.Checked, config.allowDowngrade.Checked, config.clearO.Checked, config.clearI.Checked})
        Assert.Equal("/sdcard/", config.pushFilePath.Text)
        config.showInfo.Checked = False
        config.allowDowngrade.Checked = True
        config.clearI.Checked = False
        config.pushFilePath.Text = "/sdcard/Download/"
        config.Button15.PerformClick()
        ' Reload rereads the stored values, showing Button15 persisted them rather than only
        ' changing memory.
        My.Settings.Reload()
        Assert.Equal({False, True, True, False}, {My.Settings.showInfo, My.Settings.allowDowngrade, My.Settings.clearO, My.Settings.clearI})
        Assert.Equal("/sdcard/Download/", My.Settings.pushFilePath)
    End Sub
End Class
