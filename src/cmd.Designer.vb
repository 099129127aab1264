<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class cmd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cmd))
        Me.commandText = New System.Windows.Forms.TextBox()
        Me.resultArea = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'commandText
        '
        Me.commandText.Font = New System.Drawing.Font("Consolas", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandText.Location = New System.Drawing.Point(16, 16)
        Me.commandText.Name = "commandText"
        Me.commandText.Size = New System.Drawing.Size(768, 24)
        Me.commandText.TabIndex = 0
        '
        'resultArea
        '
        Me.resultArea.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.resultArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.resultArea.Font = New System.Drawing.Font("Consolas", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultArea.ForeColor = System.Drawing.Color.Lime
        Me.resultArea.Location = New System.Drawing.Point(16, 56)
        Me.resultArea.Multiline = True
        Me.resultArea.Name = "resultArea"
        Me.resultArea.ReadOnly = True
        Me.resultArea.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.resultArea.Size = New System.Drawing.Size(768, 376)
        Me.resultArea.TabIndex = 1
        '
        'cmd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.resultArea)
        Me.Controls.Add(Me.commandText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "cmd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "终端"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents commandText As System.Windows.Forms.TextBox
    Friend WithEvents resultArea As System.Windows.Forms.TextBox
End Class
