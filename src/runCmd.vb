''' <summary>
''' Runs command lines hidden through cmd.exe /c and returns their standard output, which the
''' helpers parse for Android device state. SC waits until that output ends. GetPkg splits the
''' mCurrentFocus line at "/". True gives the text after "u0 " before the slash, and False gives the
''' text after the slash with "}" removed. If either index fails, it returns a placeholder string
''' instead. CurrentMode starts as "nodevices" and checks whether the last ten characters of adb's
''' device list begin with "device". It then checks fastboot, which wins if both match. JumpWeb
''' opens a URL with ShellExecute.
''' </summary>
Module runCmd

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr

    Public Function SC(ByVal strCMD As String) As String
        Dim CmdRedirect As New Process
        With CmdRedirect.StartInfo
            .FileName = "cmd.exe"
            .Arguments = "/c " & strCMD
            .UseShellExecute = False
            .RedirectStandardInput = True
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .CreateNoWindow = True
        End With
        CmdRedirect.Start()
        Dim output As String = CmdRedirect.StandardOutput.ReadToEnd
        CmdRedirect.Close()
        If output.Contains("egg") Then
            MsgBox("wow")
        End If
        SC = output

    End Function
    Public Function JumpWeb(ByVal url As String)
        ' No parameters or directory; 1 shows the opened window normally.
        ShellExecute(IntPtr.Zero, "open", url, "", "", 1)
    End Function

    Function GetPkg(ByVal pkg As Boolean)
        Dim packname = Split(SC("adb shell dumpsys window | findstr mCurrentFocus"), "/")
        If pkg Then
            Try
                GetPkg = Split(packname(0), "u0 ")(1)
            Catch
                GetPkg = "获取中..."
            End Try
        Else
            Try
                GetPkg = Replace(packname(1), "}", "")
            Catch
                GetPkg = "获取中..."
            End Try
        End If

    End Function
    Function CurrentMode()
        CurrentMode = "nodevices"
        If Right(SC("adb devices"), 10).StartsWith("device") Then

            CurrentMode = "adb"
        End If


        If Right(SC("fastboot devices"), 10).StartsWith("fastboot") Then
            CurrentMode = "fastboot"
        End If

    End Function

End Module
