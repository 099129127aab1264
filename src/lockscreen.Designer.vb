<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lockscreen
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
        Me.xpixel = New System.Windows.Forms.GroupBox()
        Me.xtext = New System.Windows.Forms.TextBox()
        Me.reso = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.xpixel.SuspendLayout()
        Me.SuspendLayout()
        '
        'xpixel
        '
        Me.xpixel.Controls.Add(Me.xtext)
        Me.xpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xpixel.Location = New System.Drawing.Point(8, 8)
        Me.xpixel.Name = "xpixel"
        Me.xpixel.Size = New System.Drawing.Size(112, 56)
        Me.xpixel.TabIndex = 1
        Me.xpixel.TabStop = False
        Me.xpixel.Text = "锁屏时间(秒)"
        '
        'xtext
        '
        Me.xtext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.xtext.Location = New System.Drawing.Point(8, 20)
        Me.xtext.Name = "xtext"
        Me.xtext.Size = New System.Drawing.Size(96, 26)
        Me.xtext.TabIndex = 1
        Me.xtext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'reso
        '
        Me.reso.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.reso.Location = New System.Drawing.Point(8, 72)
        Me.reso.Name = "reso"
        Me.reso.Size = New System.Drawing.Size(240, 32)
        Me.reso.TabIndex = 2
        Me.reso.Text = "N/A"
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
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "修改"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'lockscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(259, 148)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.reso)
        Me.Controls.Add(Me.xpixel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "lockscreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "锁屏时间"
        Me.xpixel.ResumeLayout(False)
        Me.xpixel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents xpixel As System.Windows.Forms.GroupBox
    Friend WithEvents xtext As System.Windows.Forms.TextBox
    Friend WithEvents reso As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
