''' <summary>
''' Acts as a console that sends typed adb or fastboot commands through runCmd.SC and writes each
''' sent command and its returned output into resultArea. On load it shows the current mode and that
''' mode's device list. Pressing Enter validates the command first. A bare "adb shell" is rejected,
''' text containing "--user 0" needs a Yes confirmation, and anything not starting with adb or
''' fastboot is refused and cleared. The clearO and clearI settings decide whether output and input
''' are wiped.
''' </summary>
Public Class cmd

    Private Sub Cmd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any mode other than "adb" is treated as fastboot.
        If runCmd.CurrentMode = "adb" Then
            resultArea.SelectedText = "当前模式：ADB" + vbCrLf
            resultArea.SelectedText = runCmd.SC("adb devices")
        Else
            resultArea.SelectedText = "当前模式：FASTBOOT" + vbCrLf
            resultArea.SelectedText = runCmd.SC("fastboot devices")
        End If

    End Sub
    Private Sub Cmd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

    End Sub
    Private Sub CommandText_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles commandText.KeyDown

        If (e.KeyCode = Keys.Enter) Then
            ' The output is cleared before validation, so even a rejected command wipes earlier
            ' output.
            If (My.Settings.clearO) Then
                resultArea.Text = ""
            End If

            ' Only an exact match is caught; "adb shell " with a trailing space passes.
            If commandText.Text = "adb shell" Then
                MsgBox("shell后的命令为空！", MsgBoxStyle.Critical, "错误")
            ElseIf commandText.Text.Contains("--user 0") Then
                ' Declining sends nothing and keeps the typed text.
                If MsgBox("强烈不建议卸载系统自带软件！若无法开机则需要重新刷机！" + vbCrLf + "如果一定要卸载请点击是。作者不承担任何无法开机，资料丢失等责任！", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.No Then
                Else
                    If commandText.Text.StartsWith("adb") Or commandText.Text.StartsWith("fastboot") Then
                        resultArea.SelectedText = "[SED]:" + vbCrLf + commandText.Text + vbCrLf
                        resultArea.SelectedText = "[RTN]:" + vbCrLf + runCmd.SC(commandText.Text) + vbCrLf

                        If My.Settings.clearI Then
                            commandText.Text = ""
                        End If

                    Else
                        MsgBox("非adb或fastboot命令！", MsgBoxStyle.Critical, "错误")
                        commandText.Text = ""
                    End If
                End If
            Else
                ' StartsWith is case-sensitive, so "ADB devices" is refused.
                If commandText.Text.StartsWith("adb") Or commandText.Text.StartsWith("fastboot") Then
                    resultArea.SelectedText = "[SED]:" + vbCrLf + commandText.Text + vbCrLf
                    resultArea.SelectedText = "[RTN]:" + vbCrLf + runCmd.SC(commandText.Text) + vbCrLf

                    If My.Settings.clearI Then
                        commandText.Text = ""
                    End If

                Else
                    MsgBox("非adb或fastboot命令！", MsgBoxStyle.Critical, "错误")
                    commandText.Text = ""
                End If
            End If

        End If

    End Sub

    Private Sub ResultArea_click(sender As Object, e As EventArgs) Handles resultArea.Click
        ' Writes go through SelectedText at the caret, so moving the caret to the end keeps later
        ' output appended.
        resultArea.SelectionStart = resultArea.Text.Length
        resultArea.ScrollToCaret()
        commandText.Focus()
    End Sub

    Private Sub commandText_TextChanged(sender As Object, e As EventArgs) Handles commandText.TextChanged

    End Sub
End Class
