<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class autoassitt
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
        Me.components = New System.ComponentModel.Container()
        Me.xpixel = New System.Windows.Forms.GroupBox()
        Me.xtext = New System.Windows.Forms.TextBox()
        Me.ypixel = New System.Windows.Forms.GroupBox()
        Me.ytext = New System.Windows.Forms.TextBox()
        Me.ipixel = New System.Windows.Forms.GroupBox()
        Me.itext = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.xpixel.SuspendLayout()
        Me.ypixel.SuspendLayout()
        Me.ipixel.SuspendLayout()
        Me.SuspendLayout()
        '
        'xpixel
        '
        Me.xpixel.Controls.Add(Me.xtext)
        Me.xpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xpixel.Location = New System.Drawing.Point(8, 8)
        Me.xpixel.Name = "xpixel"
        Me.xpixel.Size = New System.Drawing.Size(72, 56)
        Me.xpixel.TabIndex = 1
        Me.xpixel.TabStop = False
        Me.xpixel.Text = "X"
        '
        'xtext
        '
        Me.xtext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xtext.Location = New System.Drawing.Point(8, 20)
        Me.xtext.Name = "xtext"
        Me.xtext.Size = New System.Drawing.Size(56, 26)
        Me.xtext.TabIndex = 1
        Me.xtext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ypixel
        '
        Me.ypixel.Controls.Add(Me.ytext)
        Me.ypixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ypixel.Location = New System.Drawing.Point(88, 8)
        Me.ypixel.Name = "ypixel"
        Me.ypixel.Size = New System.Drawing.Size(72, 56)
        Me.ypixel.TabIndex = 2
        Me.ypixel.TabStop = False
        Me.ypixel.Text = "Y"
        '
        'ytext
        '
        Me.ytext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ytext.Location = New System.Drawing.Point(8, 20)
        Me.ytext.Name = "ytext"
        Me.ytext.Size = New System.Drawing.Size(56, 26)
        Me.ytext.TabIndex = 1
        Me.ytext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ipixel
        '
        Me.ipixel.Controls.Add(Me.itext)
        Me.ipixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ipixel.Location = New System.Drawing.Point(168, 8)
        Me.ipixel.Name = "ipixel"
        Me.ipixel.Size = New System.Drawing.Size(80, 56)
        Me.ipixel.TabIndex = 3
        Me.ipixel.TabStop = False
        Me.ipixel.Text = "间隔(毫秒)"
        '
        'itext
        '
        Me.itext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.itext.Location = New System.Drawing.Point(8, 20)
        Me.itext.Name = "itext"
        Me.itext.Size = New System.Drawing.Size(64, 26)
        Me.itext.TabIndex = 1
        Me.itext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Button15.Location = New System.Drawing.Point(144, 104)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(72, 32)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "开始"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(40, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(72, 32)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "停止"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'autoassitt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(259, 148)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.ipixel)
        Me.Controls.Add(Me.ypixel)
        Me.Controls.Add(Me.xpixel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "autoassitt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自动控机"
        Me.xpixel.ResumeLayout(False)
        Me.xpixel.PerformLayout()
        Me.ypixel.ResumeLayout(False)
        Me.ypixel.PerformLayout()
        Me.ipixel.ResumeLayout(False)
        Me.ipixel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents xpixel As System.Windows.Forms.GroupBox
    Friend WithEvents xtext As System.Windows.Forms.TextBox
    Friend WithEvents ypixel As System.Windows.Forms.GroupBox
    Friend WithEvents ytext As System.Windows.Forms.TextBox
    Friend WithEvents ipixel As System.Windows.Forms.GroupBox
    Friend WithEvents itext As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
