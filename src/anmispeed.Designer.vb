<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class anmispeed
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(anmispeed))
        Me.reso = New System.Windows.Forms.Label()
        Me.xpixel = New System.Windows.Forms.GroupBox()
        Me.windowScale = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.prom22 = New System.Windows.Forms.GroupBox()
        Me.animatorScale = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.transitionScale = New System.Windows.Forms.TextBox()
        Me.xpixel.SuspendLayout()
        Me.prom22.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'reso
        '
        Me.reso.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.reso.Location = New System.Drawing.Point(8, 72)
        Me.reso.Name = "reso"
        Me.reso.Size = New System.Drawing.Size(232, 24)
        Me.reso.TabIndex = 14
        Me.reso.Text = "N/A"
        '
        'xpixel
        '
        Me.xpixel.Controls.Add(Me.windowScale)
        Me.xpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xpixel.Location = New System.Drawing.Point(8, 8)
        Me.xpixel.Name = "xpixel"
        Me.xpixel.Size = New System.Drawing.Size(72, 56)
        Me.xpixel.TabIndex = 13
        Me.xpixel.TabStop = False
        Me.xpixel.Text = "窗口"
        '
        'windowScale
        '
        Me.windowScale.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.windowScale.Location = New System.Drawing.Point(8, 20)
        Me.windowScale.Name = "windowScale"
        Me.windowScale.Size = New System.Drawing.Size(56, 26)
        Me.windowScale.TabIndex = 1
        Me.windowScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(80, 112)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(80, 32)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "修改"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = False
        '
        'prom22
        '
        Me.prom22.Controls.Add(Me.animatorScale)
        Me.prom22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.prom22.Location = New System.Drawing.Point(168, 8)
        Me.prom22.Name = "prom22"
        Me.prom22.Size = New System.Drawing.Size(72, 56)
        Me.prom22.TabIndex = 16
        Me.prom22.TabStop = False
        Me.prom22.Text = "程序"
        '
        'animatorScale
        '
        Me.animatorScale.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.animatorScale.Location = New System.Drawing.Point(8, 20)
        Me.animatorScale.Name = "animatorScale"
        Me.animatorScale.Size = New System.Drawing.Size(56, 26)
        Me.animatorScale.TabIndex = 1
        Me.animatorScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.transitionScale)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(88, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(72, 56)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "过渡"
        '
        'transitionScale
        '
        Me.transitionScale.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.transitionScale.Location = New System.Drawing.Point(8, 20)
        Me.transitionScale.Name = "transitionScale"
        Me.transitionScale.Size = New System.Drawing.Size(56, 26)
        Me.transitionScale.TabIndex = 1
        Me.transitionScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'anmispeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(248, 152)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.prom22)
        Me.Controls.Add(Me.reso)
        Me.Controls.Add(Me.xpixel)
        Me.Controls.Add(Me.Button15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "anmispeed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "动画速度"
        Me.xpixel.ResumeLayout(False)
        Me.xpixel.PerformLayout()
        Me.prom22.ResumeLayout(False)
        Me.prom22.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents reso As System.Windows.Forms.Label
    Friend WithEvents xpixel As System.Windows.Forms.GroupBox
    Friend WithEvents windowScale As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents prom22 As System.Windows.Forms.GroupBox
    Friend WithEvents animatorScale As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents transitionScale As System.Windows.Forms.TextBox
End Class
