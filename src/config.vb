''' <summary>
''' Settings form: loading copies the five My.Settings values into its check boxes and path box, and
''' the save button writes them back and persists them with My.Settings.Save, so edits are lost
''' unless that button is clicked.
''' </summary>
Public Class config
    Private Sub config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showInfo.Checked = My.Settings.showInfo
        allowDowngrade.Checked = My.Settings.allowDowngrade
        clearO.Checked = My.Settings.clearO
        clearI.Checked = My.Settings.clearI
        pushFilePath.Text = My.Settings.pushFilePath
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        My.Settings.showInfo = showInfo.Checked
        My.Settings.allowDowngrade = allowDowngrade.Checked
        My.Settings.clearO = clearO.Checked
        My.Settings.clearI = clearI.Checked
        My.Settings.pushFilePath = pushFilePath.Text
        My.Settings.Save()
    End Sub
End Class
