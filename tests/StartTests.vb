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
End Class
