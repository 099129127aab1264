<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class icons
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(icons))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckButtonWLAN = New System.Windows.Forms.CheckBox()
        Me.CheckButtonear = New System.Windows.Forms.CheckBox()
        Me.CheckButtonBAT = New System.Windows.Forms.CheckBox()
        Me.CheckButtonAIR = New System.Windows.Forms.CheckBox()
        Me.CheckButtoncast = New System.Windows.Forms.CheckBox()
        Me.CheckButtonMOBILE = New System.Windows.Forms.CheckBox()
        Me.CheckButtonBT = New System.Windows.Forms.CheckBox()
        Me.CheckButtonLOC = New System.Windows.Forms.CheckBox()
        Me.CheckButtonZEN = New System.Windows.Forms.CheckBox()
        Me.CheckButtonALARM = New System.Windows.Forms.CheckBox()
        Me.CheckButtontime = New System.Windows.Forms.CheckBox()
        Me.xpixel = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.xtext = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.xpixel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckButtonWLAN)
        Me.GroupBox1.Controls.Add(Me.CheckButtonear)
        Me.GroupBox1.Controls.Add(Me.CheckButtonBAT)
        Me.GroupBox1.Controls.Add(Me.CheckButtonAIR)
        Me.GroupBox1.Controls.Add(Me.CheckButtoncast)
        Me.GroupBox1.Controls.Add(Me.CheckButtonMOBILE)
        Me.GroupBox1.Controls.Add(Me.CheckButtonBT)
        Me.GroupBox1.Controls.Add(Me.CheckButtonLOC)
        Me.GroupBox1.Controls.Add(Me.CheckButtonZEN)
        Me.GroupBox1.Controls.Add(Me.CheckButtonALARM)
        Me.GroupBox1.Controls.Add(Me.CheckButtontime)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 184)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "隐藏图标"
        '
        'Button7
        '
        Me.Button7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(112, 144)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(72, 32)
        Me.Button7.TabIndex = 76
        Me.Button7.Text = "执行"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 17)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "勾选表示隐藏、不勾选则显示。点击执行统一生效"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(216, 120)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox1.TabIndex = 74
        Me.CheckBox1.Text = "时间显秒"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckButtonWLAN
        '
        Me.CheckButtonWLAN.AutoSize = True
        Me.CheckButtonWLAN.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonWLAN.Location = New System.Drawing.Point(152, 120)
        Me.CheckButtonWLAN.Name = "CheckButtonWLAN"
        Me.CheckButtonWLAN.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonWLAN.TabIndex = 73
        Me.CheckButtonWLAN.Text = "无线"
        Me.CheckButtonWLAN.UseVisualStyleBackColor = True
        '
        'CheckButtonear
        '
        Me.CheckButtonear.AutoSize = True
        Me.CheckButtonear.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonear.Location = New System.Drawing.Point(152, 56)
        Me.CheckButtonear.Name = "CheckButtonear"
        Me.CheckButtonear.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonear.TabIndex = 72
        Me.CheckButtonear.Text = "耳机"
        Me.CheckButtonear.UseVisualStyleBackColor = True
        '
        'CheckButtonBAT
        '
        Me.CheckButtonBAT.AutoSize = True
        Me.CheckButtonBAT.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonBAT.Location = New System.Drawing.Point(88, 120)
        Me.CheckButtonBAT.Name = "CheckButtonBAT"
        Me.CheckButtonBAT.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonBAT.TabIndex = 71
        Me.CheckButtonBAT.Text = "电池"
        Me.CheckButtonBAT.UseVisualStyleBackColor = True
        '
        'CheckButtonAIR
        '
        Me.CheckButtonAIR.AutoSize = True
        Me.CheckButtonAIR.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonAIR.Location = New System.Drawing.Point(216, 88)
        Me.CheckButtonAIR.Name = "CheckButtonAIR"
        Me.CheckButtonAIR.Size = New System.Drawing.Size(75, 21)
        Me.CheckButtonAIR.TabIndex = 70
        Me.CheckButtonAIR.Text = "飞行模式"
        Me.CheckButtonAIR.UseVisualStyleBackColor = True
        '
        'CheckButtoncast
        '
        Me.CheckButtoncast.AutoSize = True
        Me.CheckButtoncast.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtoncast.Location = New System.Drawing.Point(216, 56)
        Me.CheckButtoncast.Name = "CheckButtoncast"
        Me.CheckButtoncast.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtoncast.TabIndex = 69
        Me.CheckButtoncast.Text = "投射"
        Me.CheckButtoncast.UseVisualStyleBackColor = True
        '
        'CheckButtonMOBILE
        '
        Me.CheckButtonMOBILE.AutoSize = True
        Me.CheckButtonMOBILE.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonMOBILE.Location = New System.Drawing.Point(152, 88)
        Me.CheckButtonMOBILE.Name = "CheckButtonMOBILE"
        Me.CheckButtonMOBILE.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonMOBILE.TabIndex = 68
        Me.CheckButtonMOBILE.Text = "蜂窝"
        Me.CheckButtonMOBILE.UseVisualStyleBackColor = True
        '
        'CheckButtonBT
        '
        Me.CheckButtonBT.AutoSize = True
        Me.CheckButtonBT.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonBT.Location = New System.Drawing.Point(24, 120)
        Me.CheckButtonBT.Name = "CheckButtonBT"
        Me.CheckButtonBT.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonBT.TabIndex = 67
        Me.CheckButtonBT.Text = "蓝牙"
        Me.CheckButtonBT.UseVisualStyleBackColor = True
        '
        'CheckButtonLOC
        '
        Me.CheckButtonLOC.AutoSize = True
        Me.CheckButtonLOC.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonLOC.Location = New System.Drawing.Point(88, 56)
        Me.CheckButtonLOC.Name = "CheckButtonLOC"
        Me.CheckButtonLOC.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonLOC.TabIndex = 66
        Me.CheckButtonLOC.Text = "定位"
        Me.CheckButtonLOC.UseVisualStyleBackColor = True
        '
        'CheckButtonZEN
        '
        Me.CheckButtonZEN.AutoSize = True
        Me.CheckButtonZEN.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonZEN.Location = New System.Drawing.Point(88, 88)
        Me.CheckButtonZEN.Name = "CheckButtonZEN"
        Me.CheckButtonZEN.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonZEN.TabIndex = 65
        Me.CheckButtonZEN.Text = "声音"
        Me.CheckButtonZEN.UseVisualStyleBackColor = True
        '
        'CheckButtonALARM
        '
        Me.CheckButtonALARM.AutoSize = True
        Me.CheckButtonALARM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtonALARM.Location = New System.Drawing.Point(24, 88)
        Me.CheckButtonALARM.Name = "CheckButtonALARM"
        Me.CheckButtonALARM.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtonALARM.TabIndex = 64
        Me.CheckButtonALARM.Text = "闹钟"
        Me.CheckButtonALARM.UseVisualStyleBackColor = True
        '
        'CheckButtontime
        '
        Me.CheckButtontime.AutoSize = True
        Me.CheckButtontime.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckButtontime.Location = New System.Drawing.Point(24, 56)
        Me.CheckButtontime.Name = "CheckButtontime"
        Me.CheckButtontime.Size = New System.Drawing.Size(51, 21)
        Me.CheckButtontime.TabIndex = 63
        Me.CheckButtontime.Text = "时间"
        Me.CheckButtontime.UseVisualStyleBackColor = True
        '
        'xpixel
        '
        Me.xpixel.Controls.Add(Me.Button1)
        Me.xpixel.Controls.Add(Me.xtext)
        Me.xpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xpixel.Location = New System.Drawing.Point(320, 8)
        Me.xpixel.Name = "xpixel"
        Me.xpixel.Size = New System.Drawing.Size(128, 56)
        Me.xpixel.TabIndex = 64
        Me.xpixel.TabStop = False
        Me.xpixel.Text = "下拉图标数"
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(88, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 77
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'xtext
        '
        Me.xtext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xtext.Location = New System.Drawing.Point(8, 20)
        Me.xtext.Name = "xtext"
        Me.xtext.Size = New System.Drawing.Size(72, 26)
        Me.xtext.TabIndex = 1
        Me.xtext.Text = "7"
        Me.xtext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(320, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 56)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "左右边距"
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(88, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 78
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 26)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(320, 136)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 56)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "去除x或！"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(16, 16)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(96, 32)
        Me.Button15.TabIndex = 13
        Me.Button15.Text = "更换验证"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = False
        '
        'icons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(457, 199)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.xpixel)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "icons"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "隐藏图标"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.xpixel.ResumeLayout(False)
        Me.xpixel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Protected WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonWLAN As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonear As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonBAT As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonAIR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtoncast As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonMOBILE As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonBT As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonLOC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonZEN As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtonALARM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckButtontime As System.Windows.Forms.CheckBox
    Friend WithEvents xpixel As System.Windows.Forms.GroupBox
    Friend WithEvents xtext As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Protected WithEvents Button1 As System.Windows.Forms.Button
    Protected WithEvents Button2 As System.Windows.Forms.Button
End Class
