<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class overscan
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
        Me.lpixel = New System.Windows.Forms.GroupBox()
        Me.ltext = New System.Windows.Forms.TextBox()
        Me.tpixel = New System.Windows.Forms.GroupBox()
        Me.ttext = New System.Windows.Forms.TextBox()
        Me.rpixel = New System.Windows.Forms.GroupBox()
        Me.rtext = New System.Windows.Forms.TextBox()
        Me.bpixel = New System.Windows.Forms.GroupBox()
        Me.btext = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lpixel.SuspendLayout()
        Me.tpixel.SuspendLayout()
        Me.rpixel.SuspendLayout()
        Me.bpixel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lpixel
        '
        Me.lpixel.Controls.Add(Me.ltext)
        Me.lpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lpixel.Location = New System.Drawing.Point(8, 8)
        Me.lpixel.Name = "lpixel"
        Me.lpixel.Size = New System.Drawing.Size(56, 56)
        Me.lpixel.TabIndex = 1
        Me.lpixel.TabStop = False
        Me.lpixel.Text = "左"
        '
        'ltext
        '
        Me.ltext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ltext.Location = New System.Drawing.Point(8, 20)
        Me.ltext.Name = "ltext"
        Me.ltext.Size = New System.Drawing.Size(40, 26)
        Me.ltext.TabIndex = 1
        Me.ltext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpixel
        '
        Me.tpixel.Controls.Add(Me.ttext)
        Me.tpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tpixel.Location = New System.Drawing.Point(68, 8)
        Me.tpixel.Name = "tpixel"
        Me.tpixel.Size = New System.Drawing.Size(56, 56)
        Me.tpixel.TabIndex = 2
        Me.tpixel.TabStop = False
        Me.tpixel.Text = "上"
        '
        'ttext
        '
        Me.ttext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ttext.Location = New System.Drawing.Point(8, 20)
        Me.ttext.Name = "ttext"
        Me.ttext.Size = New System.Drawing.Size(40, 26)
        Me.ttext.TabIndex = 1
        Me.ttext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rpixel
        '
        Me.rpixel.Controls.Add(Me.rtext)
        Me.rpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rpixel.Location = New System.Drawing.Point(128, 8)
        Me.rpixel.Name = "rpixel"
        Me.rpixel.Size = New System.Drawing.Size(56, 56)
        Me.rpixel.TabIndex = 3
        Me.rpixel.TabStop = False
        Me.rpixel.Text = "右"
        '
        'rtext
        '
        Me.rtext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rtext.Location = New System.Drawing.Point(8, 20)
        Me.rtext.Name = "rtext"
        Me.rtext.Size = New System.Drawing.Size(40, 26)
        Me.rtext.TabIndex = 1
        Me.rtext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bpixel
        '
        Me.bpixel.Controls.Add(Me.btext)
        Me.bpixel.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.bpixel.Location = New System.Drawing.Point(188, 8)
        Me.bpixel.Name = "bpixel"
        Me.bpixel.Size = New System.Drawing.Size(56, 56)
        Me.bpixel.TabIndex = 4
        Me.bpixel.TabStop = False
        Me.bpixel.Text = "下"
        '
        'btext
        '
        Me.btext.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btext.Location = New System.Drawing.Point(8, 20)
        Me.btext.Name = "btext"
        Me.btext.Size = New System.Drawing.Size(40, 26)
        Me.btext.TabIndex = 1
        Me.btext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Button15.TabIndex = 5
        Me.Button15.Text = "修改"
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
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "恢复"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'overscan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(259, 148)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.bpixel)
        Me.Controls.Add(Me.rpixel)
        Me.Controls.Add(Me.tpixel)
        Me.Controls.Add(Me.lpixel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "overscan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "移动边界"
        Me.lpixel.ResumeLayout(False)
        Me.lpixel.PerformLayout()
        Me.tpixel.ResumeLayout(False)
        Me.tpixel.PerformLayout()
        Me.rpixel.ResumeLayout(False)
        Me.rpixel.PerformLayout()
        Me.bpixel.ResumeLayout(False)
        Me.bpixel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lpixel As System.Windows.Forms.GroupBox
    Friend WithEvents ltext As System.Windows.Forms.TextBox
    Friend WithEvents tpixel As System.Windows.Forms.GroupBox
    Friend WithEvents ttext As System.Windows.Forms.TextBox
    Friend WithEvents rpixel As System.Windows.Forms.GroupBox
    Friend WithEvents rtext As System.Windows.Forms.TextBox
    Friend WithEvents bpixel As System.Windows.Forms.GroupBox
    Friend WithEvents btext As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
