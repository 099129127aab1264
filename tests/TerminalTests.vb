''' <summary>
''' Drives the terminal window opened from Main's terminal button. Typed text is sent with
''' PressEnter, refusals and warnings are read through Answer, and the phone log shows whether
''' anything was sent.
''' </summary>
Public Class TerminalTests
    Public Sub New()
        Fresh()
    End Sub

    Private Function OpenTerminal() As cmd
        Start().terminal.PerformClick()
        Return Opened(Of cmd)()
    End Function

    <Fact>
    Public Sub TerminalRunsTypedCommand()
        Dim term = OpenTerminal()
        ' The window opens with the mode line and the device list already in resultArea.
        Assert.StartsWith("当前模式：ADB" & vbCrLf & "List of devices attached" & vbCrLf & "0123456789ABCDEF" & vbTab & "device", term.resultArea.Text)
        term.commandText.Text = "adb shell getprop ro.product.model"
        PressEnter(term.commandText)
        ' Each run appends the sent line under [SED]: and the reply under [RTN]:, then clears the
        ' input.
        Assert.Contains("[SED]:" & vbCrLf & "adb shell getprop ro.product.model" & vbCrLf & "[RTN]:" & vbCrLf & "Pixel 3", term.resultArea.Text)
        Assert.Equal("", term.commandText.Text)
    End Sub

    <Theory>
    <InlineData("adb shell", "shell后的命令为空！", "adb shell")>
    <InlineData("ls -l", "非adb或fastboot命令！", "")>
    Public Sub TerminalRefusesWithoutSending(typed As String, message As String, left As String)
        Dim term = OpenTerminal()
        ' Log lengths before and after must match, so a refused line sends nothing; the box keeps
        ' the bare adb shell but is emptied for other text.
        Dim sent = PhoneLog().Length
        term.commandText.Text = typed
        Assert.Equal({message}, Answer(DialogResult.OK, Sub() PressEnter(term.commandText)))
        Assert.Equal(sent, PhoneLog().Length)
        Assert.Equal(left, term.commandText.Text)
    End Sub

    <Theory>
    <InlineData(DialogResult.No, False)>
    <InlineData(DialogResult.Yes, True)>
    Public Sub UserZeroAsksBeforeSending(reply As DialogResult, sent As Boolean)
        Dim term = OpenTerminal()
        ' --user 0 raises a warning first; only Yes sends the line and clears the box.
        Const typed = "adb shell pm uninstall --user 0 com.android.chrome"
        term.commandText.Text = typed
        Dim texts = Answer(reply, Sub() PressEnter(term.commandText))
        Assert.StartsWith("强烈不建议卸载系统自带软件！", texts.Single())
        Assert.Equal(sent, PhoneLog().Contains(typed))
        Assert.Equal(sent, term.commandText.Text = "")
    End Sub

    <Fact>
    Public Sub ClearSettingsEmptyTheLogAndKeepTheInput()
        ' clearO on empties earlier output, so resultArea starts with the new [SED]: block; clearI
        ' off keeps the typed command.
        My.Settings.clearO = True
        My.Settings.clearI = False
        Dim term = OpenTerminal()
        term.commandText.Text = "adb shell getprop ro.product.brand"
        PressEnter(term.commandText)
        Assert.StartsWith("[SED]:", term.resultArea.Text)
        Assert.Equal("adb shell getprop ro.product.brand", term.commandText.Text)
    End Sub

    <Theory>
    <InlineData("adb", "adb")>
    <InlineData("fastboot", "fastboot")>
    <InlineData("none", "nodevices")>
    Public Sub CurrentModeFollowsThePhone(mode As String, expected As String)
        SetPhone("mode", mode)
        ' CurrentMode follows the phone's mode state, and none maps to nodevices.
        Assert.Equal(expected, runCmd.CurrentMode())
    End Sub

    <Fact>
    Public Sub TerminalInFastbootModeListsFastbootDevices()
        Dim window = Start()
        Answer(DialogResult.Yes, Sub() window.fb.PerformClick())
        window.terminal.PerformClick()
        Assert.Equal("当前模式：FASTBOOT" & vbCrLf & "0123456789ABCDEF" & vbTab & "fastboot" & vbCrLf, Opened(Of cmd)().resultArea.Text)
    End Sub
End Class
