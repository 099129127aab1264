<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class config
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.showInfo = New System.Windows.Forms.CheckBox()
        Me.allowDowngrade = New System.Windows.Forms.CheckBox()
        Me.clearO = New System.Windows.Forms.CheckBox()
        Me.clearI = New System.Windows.Forms.CheckBox()
        Me.pushPath = New System.Windows.Forms.GroupBox()
        Me.pushFilePath = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.pushPath.SuspendLayout()
        Me.SuspendLayout()
        '
        'showInfo
        '
        Me.showInfo.AutoSize = True
        Me.showInfo.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.showInfo.Location = New System.Drawing.Point(16, 8)
        Me.showInfo.Name = "showInfo"
        Me.showInfo.Size = New System.Drawing.Size(120, 21)
        Me.showInfo.TabIndex = 1
        Me.showInfo.Text = "显示设备信息"
        Me.showInfo.UseVisualStyleBackColor = True
        '
        'allowDowngrade
        '
        Me.allowDowngrade.AutoSize = True
        Me.allowDowngrade.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.allowDowngrade.Location = New System.Drawing.Point(16, 32)
        Me.allowDowngrade.Name = "allowDowngrade"
        Me.allowDowngrade.Size = New System.Drawing.Size(120, 21)
        Me.allowDowngrade.TabIndex = 2
        Me.allowDowngrade.Text = "允许降级安装"
        Me.allowDowngrade.UseVisualStyleBackColor = True
        '
        'clearO
        '
        Me.clearO.AutoSize = True
        Me.clearO.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.clearO.Location = New System.Drawing.Point(16, 56)
        Me.clearO.Name = "clearO"
        Me.clearO.Size = New System.Drawing.Size(120, 21)
        Me.clearO.TabIndex = 3
        Me.clearO.Text = "执行前清空输出"
        Me.clearO.UseVisualStyleBackColor = True
        '
        'clearI
        '
        Me.clearI.AutoSize = True
        Me.clearI.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.clearI.Location = New System.Drawing.Point(16, 80)
        Me.clearI.Name = "clearI"
        Me.clearI.Size = New System.Drawing.Size(120, 21)
        Me.clearI.TabIndex = 4
        Me.clearI.Text = "执行后清空输入"
        Me.clearI.UseVisualStyleBackColor = True
        '
        'pushPath
        '
        Me.pushPath.Controls.Add(Me.pushFilePath)
        Me.pushPath.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.pushPath.Location = New System.Drawing.Point(8, 112)
        Me.pushPath.Name = "pushPath"
        Me.pushPath.Size = New System.Drawing.Size(240, 56)
        Me.pushPath.TabIndex = 5
        Me.pushPath.TabStop = False
        Me.pushPath.Text = "推送路径"
        '
        'pushFilePath
        '
        Me.pushFilePath.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.pushFilePath.Location = New System.Drawing.Point(8, 20)
        Me.pushFilePath.Name = "pushFilePath"
        Me.pushFilePath.Size = New System.Drawing.Size(224, 26)
        Me.pushFilePath.TabIndex = 1
        Me.pushFilePath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Location = New System.Drawing.Point(176, 180)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(72, 32)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "保存"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(259, 220)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.pushPath)
        Me.Controls.Add(Me.clearI)
        Me.Controls.Add(Me.clearO)
        Me.Controls.Add(Me.allowDowngrade)
        Me.Controls.Add(Me.showInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置中心"
        Me.pushPath.ResumeLayout(False)
        Me.pushPath.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents showInfo As System.Windows.Forms.CheckBox
    Friend WithEvents allowDowngrade As System.Windows.Forms.CheckBox
    Friend WithEvents clearO As System.Windows.Forms.CheckBox
    Friend WithEvents clearI As System.Windows.Forms.CheckBox
    Friend WithEvents pushPath As System.Windows.Forms.GroupBox
    Friend WithEvents pushFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
