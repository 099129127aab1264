''' <summary>
''' Checks start-up: the splash and device info after Start, and three refusals that end the
''' process, so they run through StartChild. It also checks how showInfo and the brand property
''' change what start shows.
''' </summary>
Public Class StartTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub StartShowsSplashAndFillsDeviceInfo()
        Dim window = Start()
        Assert.True(Opened(Of welcome)().Visible)
        Assert.Equal(820, window.Width)
        Dim info = window.sysinfo.Text
        For Each line In {"品牌：google", "型号：Pixel 3", "Android版本：9", "SoC：Qualcomm Technologies, Inc SDM845 [arm64-v8a]",
                          "电池：80%  31.2℃", "硬件分辨率： 1080x2160", "默认显示密度： 440"}
            Assert.Contains(line, info)
        Next
        Pump(3500)
        Assert.Empty(Application.OpenForms.OfType(Of welcome)())
    End Sub

    <Theory>
    <InlineData("files", "ADB组件缺失！", Nothing)>
    <InlineData("none", "未检测到设备！", "fastboot devices")>
    <InlineData("two", "工具不支持多设备连接！", "adb devices")>
    Public Sub StartRefusesAndEnds(trouble As String, message As String, lastSent As String)
        Dim folder = Environment.CurrentDirectory
        Select Case trouble
            Case "files"
                ' Starting from the temp folder rather than the stubs folder gives the first
                ' message, and lastSent Nothing means no command was logged.
                folder = Path.GetTempPath()
            Case "none"
                SetPhone("mode", "none")
            Case "two"
                SetPhone("devices", "2")
        End Select
        Dim output = StartChild(folder)
        Assert.StartsWith(message, output)
        ' LastOrDefault gives Nothing on an empty log, which matches the files row.
        Assert.Equal(lastSent, PhoneLog().LastOrDefault())
        If trouble = "two" Then Assert.Contains("emulator-5554" & vbTab & "device", output)
    End Sub

    <Fact>
    Public Sub WithoutDeviceInfoTwoDevicesStillStart()
        ' With showInfo off, two devices raise no message, and the window keeps a different width
        ' with empty info.
        My.Settings.showInfo = False
        SetPhone("devices", "2")
        Dim messages As New List(Of String)
        Dim window = Start(messages)
        Assert.Empty(messages)
        Assert.Equal("", window.sysinfo.Text)
        Assert.NotEqual(820, window.Width)
    End Sub

    <Fact>
    Public Sub XiaomiWarningShowsOnce()
        SetPhone("prop/ro.product.brand", "Xiaomi")
        Dim first As New List(Of String)
        Start(first)
        Assert.Contains(first, Function(text) text.Contains("检测到你在使用小米手机"))
        ' The first start is expected to save miSafeDebug, and the second start must then show no
        ' message.
        Assert.True(My.Settings.miSafeDebug)
        Dim second As New List(Of String)
        Start(second)
        Assert.Empty(second)
    End Sub
End Class
