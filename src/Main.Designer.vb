<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.lock = New System.Windows.Forms.Button()
        Me.recent = New System.Windows.Forms.Button()
        Me.back = New System.Windows.Forms.Button()
        Me.home = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.fb = New System.Windows.Forms.Button()
        Me.Reboot = New System.Windows.Forms.Button()
        Me.rec = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.terminal = New System.Windows.Forms.Button()
        Me.pushSC = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.toolSettings = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.sysinfo = New System.Windows.Forms.TextBox()
        Me.screenshotTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        GroupBox1 = New System.Windows.Forms.GroupBox()
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox5 As System.Windows.Forms.GroupBox
        Dim GroupBox6 As System.Windows.Forms.GroupBox
        Dim GroupBox7 As System.Windows.Forms.GroupBox
        Dim GroupBox8 As System.Windows.Forms.GroupBox
        Dim GroupBox9 As System.Windows.Forms.GroupBox
        GroupBox3 = New System.Windows.Forms.GroupBox()
        GroupBox4 = New System.Windows.Forms.GroupBox()
        GroupBox5 = New System.Windows.Forms.GroupBox()
        GroupBox6 = New System.Windows.Forms.GroupBox()
        GroupBox7 = New System.Windows.Forms.GroupBox()
        GroupBox8 = New System.Windows.Forms.GroupBox()
        GroupBox9 = New System.Windows.Forms.GroupBox()
        GroupBox1.SuspendLayout()
        GroupBox3.SuspendLayout()
        GroupBox4.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBox6.SuspendLayout()
        GroupBox7.SuspendLayout()
        GroupBox8.SuspendLayout()
        GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.lock)
        GroupBox1.Controls.Add(Me.recent)
        GroupBox1.Controls.Add(Me.back)
        GroupBox1.Controls.Add(Me.home)
        GroupBox1.Controls.Add(Me.Button2)
        GroupBox1.Controls.Add(Me.fb)
        GroupBox1.Controls.Add(Me.Reboot)
        GroupBox1.Controls.Add(Me.rec)
        GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox1.Location = New System.Drawing.Point(8, 320)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(248, 128)
        GroupBox1.TabIndex = 2
        GroupBox1.TabStop = False
        GroupBox1.Text = "快捷功能"
        '
        'lock
        '
        Me.lock.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.lock.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.lock.FlatAppearance.BorderSize = 0
        Me.lock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lock.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lock.Image = CType(resources.GetObject("lock.Image"), System.Drawing.Image)
        Me.lock.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lock.Location = New System.Drawing.Point(200, 16)
        Me.lock.Name = "lock"
        Me.lock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lock.Size = New System.Drawing.Size(40, 48)
        Me.lock.TabIndex = 27
        Me.lock.Text = "锁屏"
        Me.lock.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lock.UseVisualStyleBackColor = False
        '
        'recent
        '
        Me.recent.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.recent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.recent.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.recent.FlatAppearance.BorderSize = 0
        Me.recent.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.recent.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.recent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recent.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.recent.Image = CType(resources.GetObject("recent.Image"), System.Drawing.Image)
        Me.recent.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.recent.Location = New System.Drawing.Point(136, 16)
        Me.recent.Name = "recent"
        Me.recent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.recent.Size = New System.Drawing.Size(40, 48)
        Me.recent.TabIndex = 26
        Me.recent.Text = "后台"
        Me.recent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.recent.UseVisualStyleBackColor = False
        '
        'back
        '
        Me.back.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.back.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.back.FlatAppearance.BorderSize = 0
        Me.back.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.back.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.back.Image = CType(resources.GetObject("back.Image"), System.Drawing.Image)
        Me.back.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.back.Location = New System.Drawing.Point(8, 16)
        Me.back.Name = "back"
        Me.back.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.back.Size = New System.Drawing.Size(40, 48)
        Me.back.TabIndex = 25
        Me.back.Text = "返回"
        Me.back.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.back.UseVisualStyleBackColor = False
        '
        'home
        '
        Me.home.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.home.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.home.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.home.FlatAppearance.BorderSize = 0
        Me.home.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.home.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.home.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.home.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.home.Image = CType(resources.GetObject("home.Image"), System.Drawing.Image)
        Me.home.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.home.Location = New System.Drawing.Point(72, 16)
        Me.home.Name = "home"
        Me.home.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.home.Size = New System.Drawing.Size(40, 48)
        Me.home.TabIndex = 24
        Me.home.Text = "主页"
        Me.home.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.home.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(200, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(40, 48)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "关机"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'fb
        '
        Me.fb.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.fb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.fb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.fb.FlatAppearance.BorderSize = 0
        Me.fb.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.fb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fb.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.fb.Image = CType(resources.GetObject("fb.Image"), System.Drawing.Image)
        Me.fb.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.fb.Location = New System.Drawing.Point(120, 72)
        Me.fb.Name = "fb"
        Me.fb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fb.Size = New System.Drawing.Size(72, 48)
        Me.fb.TabIndex = 18
        Me.fb.Text = "Fastboot"
        Me.fb.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.fb.UseVisualStyleBackColor = False
        '
        'Reboot
        '
        Me.Reboot.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Reboot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Reboot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Reboot.FlatAppearance.BorderSize = 0
        Me.Reboot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Reboot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Reboot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reboot.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Reboot.Image = CType(resources.GetObject("Reboot.Image"), System.Drawing.Image)
        Me.Reboot.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Reboot.Location = New System.Drawing.Point(8, 72)
        Me.Reboot.Name = "Reboot"
        Me.Reboot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot.Size = New System.Drawing.Size(40, 48)
        Me.Reboot.TabIndex = 17
        Me.Reboot.Text = "重启"
        Me.Reboot.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Reboot.UseVisualStyleBackColor = False
        '
        'rec
        '
        Me.rec.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rec.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.rec.FlatAppearance.BorderSize = 0
        Me.rec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.rec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rec.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rec.Image = CType(resources.GetObject("rec.Image"), System.Drawing.Image)
        Me.rec.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rec.Location = New System.Drawing.Point(56, 72)
        Me.rec.Name = "rec"
        Me.rec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rec.Size = New System.Drawing.Size(72, 48)
        Me.rec.TabIndex = 16
        Me.rec.Text = "Recovery"
        Me.rec.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rec.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.Button20)
        GroupBox3.Controls.Add(Me.terminal)
        GroupBox3.Controls.Add(Me.pushSC)
        GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox3.Location = New System.Drawing.Point(8, 8)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(248, 96)
        GroupBox3.TabIndex = 4
        GroupBox3.TabStop = False
        GroupBox3.Text = "快捷功能"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button20.Location = New System.Drawing.Point(88, 16)
        Me.Button20.Name = "Button20"
        Me.Button20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button20.Size = New System.Drawing.Size(72, 72)
        Me.Button20.TabIndex = 1
        Me.Button20.Text = "自动控机"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button20.UseVisualStyleBackColor = False
        '
        'terminal
        '
        Me.terminal.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.terminal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.terminal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.terminal.FlatAppearance.BorderSize = 0
        Me.terminal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.terminal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.terminal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.terminal.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.terminal.Image = CType(resources.GetObject("terminal.Image"), System.Drawing.Image)
        Me.terminal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.terminal.Location = New System.Drawing.Point(8, 16)
        Me.terminal.Name = "terminal"
        Me.terminal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.terminal.Size = New System.Drawing.Size(72, 72)
        Me.terminal.TabIndex = 0
        Me.terminal.Text = "ADB终端"
        Me.terminal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.terminal.UseVisualStyleBackColor = False
        '
        'pushSC
        '
        Me.pushSC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pushSC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pushSC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.pushSC.FlatAppearance.BorderSize = 0
        Me.pushSC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pushSC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pushSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pushSC.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.pushSC.Image = CType(resources.GetObject("pushSC.Image"), System.Drawing.Image)
        Me.pushSC.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pushSC.Location = New System.Drawing.Point(168, 16)
        Me.pushSC.Name = "pushSC"
        Me.pushSC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pushSC.Size = New System.Drawing.Size(72, 72)
        Me.pushSC.TabIndex = 2
        Me.pushSC.Text = "截屏推送"
        Me.pushSC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pushSC.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.Button3)
        GroupBox4.Controls.Add(Me.Button9)
        GroupBox4.Controls.Add(Me.Button10)
        GroupBox4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox4.Location = New System.Drawing.Point(8, 112)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(248, 96)
        GroupBox4.TabIndex = 5
        GroupBox4.TabStop = False
        GroupBox4.Text = "软件管理"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(8, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(72, 72)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "安装软件"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.Location = New System.Drawing.Point(88, 16)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(72, 72)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "发送文件"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button10.Location = New System.Drawing.Point(168, 16)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button10.Size = New System.Drawing.Size(72, 72)
        Me.Button10.TabIndex = 8
        Me.Button10.Text = "高级管理"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button10.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Me.Button11)
        GroupBox5.Controls.Add(Me.Button12)
        GroupBox5.Controls.Add(Me.Button13)
        GroupBox5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox5.Location = New System.Drawing.Point(264, 112)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(248, 96)
        GroupBox5.TabIndex = 6
        GroupBox5.TabStop = False
        GroupBox5.Text = "状态栏管理"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.Location = New System.Drawing.Point(8, 16)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(72, 72)
        Me.Button11.TabIndex = 9
        Me.Button11.Text = "图标设置"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button12.Location = New System.Drawing.Point(88, 16)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(72, 72)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "隐藏双栏"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.Location = New System.Drawing.Point(168, 16)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(72, 72)
        Me.Button13.TabIndex = 11
        Me.Button13.Text = "模拟电池"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button13.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Me.Button14)
        GroupBox6.Controls.Add(Me.Button15)
        GroupBox6.Controls.Add(Me.Button16)
        GroupBox6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox6.Location = New System.Drawing.Point(264, 8)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(248, 96)
        GroupBox6.TabIndex = 7
        GroupBox6.TabStop = False
        GroupBox6.Text = "屏幕调节"
        AddHandler GroupBox6.Enter, AddressOf Me.GroupBox6_Enter
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.Location = New System.Drawing.Point(8, 16)
        Me.Button14.Name = "Button14"
        Me.Button14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button14.Size = New System.Drawing.Size(72, 72)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "分辨率"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = False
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
        Me.Button15.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button15.Location = New System.Drawing.Point(88, 16)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(72, 72)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "显示密度"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.Location = New System.Drawing.Point(168, 16)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button16.Size = New System.Drawing.Size(72, 72)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "移动边界"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button16.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(Me.Button17)
        GroupBox7.Controls.Add(Me.Button18)
        GroupBox7.Controls.Add(Me.Button19)
        GroupBox7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox7.Location = New System.Drawing.Point(8, 216)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(248, 96)
        GroupBox7.TabIndex = 8
        GroupBox7.TabStop = False
        GroupBox7.Text = "无级调节"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button17.Location = New System.Drawing.Point(88, 16)
        Me.Button17.Name = "Button17"
        Me.Button17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button17.Size = New System.Drawing.Size(72, 72)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "动画速度"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.Location = New System.Drawing.Point(8, 16)
        Me.Button18.Name = "Button18"
        Me.Button18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button18.Size = New System.Drawing.Size(72, 72)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "字体大小"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button19.Location = New System.Drawing.Point(168, 16)
        Me.Button19.Name = "Button19"
        Me.Button19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button19.Size = New System.Drawing.Size(72, 72)
        Me.Button19.TabIndex = 14
        Me.Button19.Text = "锁屏时间"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button19.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        GroupBox8.Controls.Add(Me.Button4)
        GroupBox8.Controls.Add(Me.Button1)
        GroupBox8.Controls.Add(Me.toolSettings)
        GroupBox8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox8.Location = New System.Drawing.Point(264, 216)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(248, 96)
        GroupBox8.TabIndex = 9
        GroupBox8.TabStop = False
        GroupBox8.Text = "其它功能"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(168, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(72, 72)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "更多软件"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(88, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(72, 72)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "软件教程"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'toolSettings
        '
        Me.toolSettings.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.toolSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.toolSettings.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.toolSettings.FlatAppearance.BorderSize = 0
        Me.toolSettings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.toolSettings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.toolSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.toolSettings.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.toolSettings.Image = CType(resources.GetObject("toolSettings.Image"), System.Drawing.Image)
        Me.toolSettings.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.toolSettings.Location = New System.Drawing.Point(8, 16)
        Me.toolSettings.Name = "toolSettings"
        Me.toolSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.toolSettings.Size = New System.Drawing.Size(72, 72)
        Me.toolSettings.TabIndex = 15
        Me.toolSettings.Text = "设置中心"
        Me.toolSettings.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.toolSettings.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        GroupBox9.Controls.Add(Me.Label2)
        GroupBox9.Controls.Add(Me.Label1)
        GroupBox9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox9.Location = New System.Drawing.Point(264, 320)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(248, 72)
        GroupBox9.TabIndex = 10
        GroupBox9.TabStop = False
        GroupBox9.Text = "关于"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "B站@晨钟酱Official  酷安@dallario"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 17)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "永久免费，严禁倒卖！官网：evmevio.example "
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.sysinfo)
        Me.GroupBox10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(528, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(272, 384)
        Me.GroupBox10.TabIndex = 14
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "设备信息"
        '
        'sysinfo
        '
        Me.sysinfo.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysinfo.Location = New System.Drawing.Point(8, 16)
        Me.sysinfo.Multiline = True
        Me.sysinfo.Name = "sysinfo"
        Me.sysinfo.ReadOnly = True
        Me.sysinfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sysinfo.Size = New System.Drawing.Size(256, 360)
        Me.sysinfo.TabIndex = 16
        '
        'screenshotTimer
        '
        Me.screenshotTimer.Interval = 1000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "未选择"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(519, 456)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(GroupBox9)
        Me.Controls.Add(GroupBox8)
        Me.Controls.Add(GroupBox7)
        Me.Controls.Add(GroupBox6)
        Me.Controls.Add(GroupBox5)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "搞机工具箱 v8.31 - 全安卓通用玩机神器"
        GroupBox1.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        GroupBox8.ResumeLayout(False)
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents battinfo2 As TextBox
    Friend WithEvents sysinfo As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents fb As Button
    Friend WithEvents Reboot As Button
    Friend WithEvents rec As Button
    Friend WithEvents terminal As Button
    Friend WithEvents pushSC As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents screenshotTimer As Timer
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button20 As Button
    Friend WithEvents toolSettings As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lock As Button
    Friend WithEvents recent As Button
    Friend WithEvents back As Button
    Friend WithEvents home As Button
End Class
