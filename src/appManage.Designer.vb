<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appManage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appManage))
        Me.pkg = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.store = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ytb = New System.Windows.Forms.CheckBox()
        Me.all = New System.Windows.Forms.CheckBox()
        Me.one = New System.Windows.Forms.CheckBox()
        Me.dri = New System.Windows.Forms.CheckBox()
        Me.dy = New System.Windows.Forms.CheckBox()
        Me.map = New System.Windows.Forms.CheckBox()
        Me.yy = New System.Windows.Forms.CheckBox()
        Me.bk = New System.Windows.Forms.CheckBox()
        Me.xc = New System.Windows.Forms.CheckBox()
        Me.duo = New System.Windows.Forms.CheckBox()
        Me.gb = New System.Windows.Forms.CheckBox()
        Me.pay = New System.Windows.Forms.CheckBox()
        Me.gsf = New System.Windows.Forms.CheckBox()
        Me.bt = New System.Windows.Forms.CheckBox()
        Me.chm = New System.Windows.Forms.CheckBox()
        Me.yx = New System.Windows.Forms.CheckBox()
        Me.sousuo = New System.Windows.Forms.CheckBox()
        Me.gms = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.act = New System.Windows.Forms.TextBox()
        Me.Timerpkg = New System.Windows.Forms.Timer(Me.components)
        Me.Timeract = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pkg
        '
        Me.pkg.Font = New System.Drawing.Font("Consolas", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pkg.Location = New System.Drawing.Point(16, 16)
        Me.pkg.Name = "pkg"
        Me.pkg.Size = New System.Drawing.Size(368, 24)
        Me.pkg.TabIndex = 0
        Me.pkg.Text = "填写软件包名"
        Me.pkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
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
        Me.Button15.Location = New System.Drawing.Point(16, 48)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(72, 32)
        Me.Button15.TabIndex = 13
        Me.Button15.Text = "禁用"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = False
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
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(88, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(72, 32)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "启用"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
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
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(16, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(66, 32)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "卸载"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(264, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(128, 32)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "保留数据卸载"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(192, 80)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(98, 32)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "强行停止"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'store
        '
        Me.store.AutoSize = True
        Me.store.Location = New System.Drawing.Point(16, 24)
        Me.store.Name = "store"
        Me.store.Size = New System.Drawing.Size(78, 21)
        Me.store.TabIndex = 19
        Me.store.Text = "Play 商店"
        Me.store.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.ytb)
        Me.GroupBox1.Controls.Add(Me.all)
        Me.GroupBox1.Controls.Add(Me.one)
        Me.GroupBox1.Controls.Add(Me.dri)
        Me.GroupBox1.Controls.Add(Me.dy)
        Me.GroupBox1.Controls.Add(Me.map)
        Me.GroupBox1.Controls.Add(Me.yy)
        Me.GroupBox1.Controls.Add(Me.bk)
        Me.GroupBox1.Controls.Add(Me.xc)
        Me.GroupBox1.Controls.Add(Me.duo)
        Me.GroupBox1.Controls.Add(Me.gb)
        Me.GroupBox1.Controls.Add(Me.pay)
        Me.GroupBox1.Controls.Add(Me.gsf)
        Me.GroupBox1.Controls.Add(Me.bt)
        Me.GroupBox1.Controls.Add(Me.chm)
        Me.GroupBox1.Controls.Add(Me.yx)
        Me.GroupBox1.Controls.Add(Me.sousuo)
        Me.GroupBox1.Controls.Add(Me.gms)
        Me.GroupBox1.Controls.Add(Me.store)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 256)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 160)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "禁用Google"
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
        Me.Button7.Location = New System.Drawing.Point(208, 120)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(96, 32)
        Me.Button7.TabIndex = 39
        Me.Button7.Text = "启用所选"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(64, 120)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(96, 32)
        Me.Button6.TabIndex = 38
        Me.Button6.Text = "禁用所选"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ytb
        '
        Me.ytb.AutoSize = True
        Me.ytb.Location = New System.Drawing.Point(16, 96)
        Me.ytb.Name = "ytb"
        Me.ytb.Size = New System.Drawing.Size(75, 21)
        Me.ytb.TabIndex = 37
        Me.ytb.Text = "Youtube"
        Me.ytb.UseVisualStyleBackColor = True
        '
        'all
        '
        Me.all.AutoSize = True
        Me.all.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.all.Location = New System.Drawing.Point(224, 96)
        Me.all.Name = "all"
        Me.all.Size = New System.Drawing.Size(51, 21)
        Me.all.TabIndex = 36
        Me.all.Text = "全选"
        Me.all.UseVisualStyleBackColor = True
        '
        'one
        '
        Me.one.AutoSize = True
        Me.one.Location = New System.Drawing.Point(104, 96)
        Me.one.Name = "one"
        Me.one.Size = New System.Drawing.Size(51, 21)
        Me.one.TabIndex = 35
        Me.one.Text = "One"
        Me.one.UseVisualStyleBackColor = True
        '
        'dri
        '
        Me.dri.AutoSize = True
        Me.dri.Location = New System.Drawing.Point(224, 72)
        Me.dri.Name = "dri"
        Me.dri.Size = New System.Drawing.Size(51, 21)
        Me.dri.TabIndex = 34
        Me.dri.Text = "云盘"
        Me.dri.UseVisualStyleBackColor = True
        '
        'dy
        '
        Me.dy.AutoSize = True
        Me.dy.Location = New System.Drawing.Point(288, 72)
        Me.dy.Name = "dy"
        Me.dy.Size = New System.Drawing.Size(51, 21)
        Me.dy.TabIndex = 33
        Me.dy.Text = "电影"
        Me.dy.UseVisualStyleBackColor = True
        '
        'map
        '
        Me.map.AutoSize = True
        Me.map.Location = New System.Drawing.Point(224, 48)
        Me.map.Name = "map"
        Me.map.Size = New System.Drawing.Size(51, 21)
        Me.map.TabIndex = 32
        Me.map.Text = "地图"
        Me.map.UseVisualStyleBackColor = True
        '
        'yy
        '
        Me.yy.AutoSize = True
        Me.yy.Location = New System.Drawing.Point(288, 48)
        Me.yy.Name = "yy"
        Me.yy.Size = New System.Drawing.Size(51, 21)
        Me.yy.TabIndex = 31
        Me.yy.Text = "音乐"
        Me.yy.UseVisualStyleBackColor = True
        '
        'bk
        '
        Me.bk.AutoSize = True
        Me.bk.Location = New System.Drawing.Point(168, 24)
        Me.bk.Name = "bk"
        Me.bk.Size = New System.Drawing.Size(51, 21)
        Me.bk.TabIndex = 30
        Me.bk.Text = "播客"
        Me.bk.UseVisualStyleBackColor = True
        '
        'xc
        '
        Me.xc.AutoSize = True
        Me.xc.Location = New System.Drawing.Point(168, 48)
        Me.xc.Name = "xc"
        Me.xc.Size = New System.Drawing.Size(51, 21)
        Me.xc.TabIndex = 29
        Me.xc.Text = "相册"
        Me.xc.UseVisualStyleBackColor = True
        '
        'duo
        '
        Me.duo.AutoSize = True
        Me.duo.Location = New System.Drawing.Point(168, 72)
        Me.duo.Name = "duo"
        Me.duo.Size = New System.Drawing.Size(51, 21)
        Me.duo.TabIndex = 28
        Me.duo.Text = "Duo"
        Me.duo.UseVisualStyleBackColor = True
        '
        'gb
        '
        Me.gb.AutoSize = True
        Me.gb.Location = New System.Drawing.Point(104, 72)
        Me.gb.Name = "gb"
        Me.gb.Size = New System.Drawing.Size(51, 21)
        Me.gb.TabIndex = 27
        Me.gb.Text = "键盘"
        Me.gb.UseVisualStyleBackColor = True
        '
        'pay
        '
        Me.pay.AutoSize = True
        Me.pay.Location = New System.Drawing.Point(168, 96)
        Me.pay.Name = "pay"
        Me.pay.Size = New System.Drawing.Size(47, 21)
        Me.pay.TabIndex = 26
        Me.pay.Text = "Pay"
        Me.pay.UseVisualStyleBackColor = True
        '
        'gsf
        '
        Me.gsf.AutoSize = True
        Me.gsf.Location = New System.Drawing.Point(224, 24)
        Me.gsf.Name = "gsf"
        Me.gsf.Size = New System.Drawing.Size(51, 21)
        Me.gsf.TabIndex = 25
        Me.gsf.Text = "框架"
        Me.gsf.UseVisualStyleBackColor = True
        '
        'bt
        '
        Me.bt.AutoSize = True
        Me.bt.Location = New System.Drawing.Point(288, 24)
        Me.bt.Name = "bt"
        Me.bt.Size = New System.Drawing.Size(75, 21)
        Me.bt.TabIndex = 24
        Me.bt.Text = "备份传输"
        Me.bt.UseVisualStyleBackColor = True
        '
        'chm
        '
        Me.chm.AutoSize = True
        Me.chm.Location = New System.Drawing.Point(16, 72)
        Me.chm.Name = "chm"
        Me.chm.Size = New System.Drawing.Size(73, 21)
        Me.chm.TabIndex = 23
        Me.chm.Text = "Chrome"
        Me.chm.UseVisualStyleBackColor = True
        '
        'yx
        '
        Me.yx.AutoSize = True
        Me.yx.Location = New System.Drawing.Point(104, 24)
        Me.yx.Name = "yx"
        Me.yx.Size = New System.Drawing.Size(51, 21)
        Me.yx.TabIndex = 22
        Me.yx.Text = "邮箱"
        Me.yx.UseVisualStyleBackColor = True
        '
        'sousuo
        '
        Me.sousuo.AutoSize = True
        Me.sousuo.Location = New System.Drawing.Point(104, 48)
        Me.sousuo.Name = "sousuo"
        Me.sousuo.Size = New System.Drawing.Size(51, 21)
        Me.sousuo.TabIndex = 21
        Me.sousuo.Text = "搜索"
        Me.sousuo.UseVisualStyleBackColor = True
        '
        'gms
        '
        Me.gms.AutoSize = True
        Me.gms.Location = New System.Drawing.Point(16, 48)
        Me.gms.Name = "gms"
        Me.gms.Size = New System.Drawing.Size(78, 21)
        Me.gms.TabIndex = 20
        Me.gms.Text = "Play 服务"
        Me.gms.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 56)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "实时获取包名"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 24)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(272, 23)
        Me.TextBox2.TabIndex = 79
        Me.TextBox2.Text = "/sdcard/"
        '
        'Button8
        '
        Me.Button8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(288, 16)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(72, 32)
        Me.Button8.TabIndex = 78
        Me.Button8.Text = "填充"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.act)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(16, 184)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 56)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "实时获取活动"
        '
        'act
        '
        Me.act.Location = New System.Drawing.Point(8, 24)
        Me.act.Name = "act"
        Me.act.Size = New System.Drawing.Size(352, 23)
        Me.act.TabIndex = 1
        Me.act.Text = "/sdcard/"
        '
        'Timerpkg
        '
        Me.Timerpkg.Interval = 300
        '
        'Timeract
        '
        Me.Timeract.Interval = 300
        '
        'Button5
        '
        Me.Button5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(88, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(98, 32)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "提取APK"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(288, 80)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(98, 32)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "启动软件"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(160, 48)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button10.Size = New System.Drawing.Size(98, 32)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "清除数据"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'appManage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(395, 428)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.pkg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "appManage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "高级应用管理"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pkg As System.Windows.Forms.TextBox
    Protected WithEvents Button15 As System.Windows.Forms.Button
    Protected WithEvents Button1 As System.Windows.Forms.Button
    Protected WithEvents Button2 As System.Windows.Forms.Button
    Protected WithEvents Button3 As System.Windows.Forms.Button
    Protected WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents store As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ytb As System.Windows.Forms.CheckBox
    Friend WithEvents all As System.Windows.Forms.CheckBox
    Friend WithEvents one As System.Windows.Forms.CheckBox
    Friend WithEvents dri As System.Windows.Forms.CheckBox
    Friend WithEvents dy As System.Windows.Forms.CheckBox
    Friend WithEvents map As System.Windows.Forms.CheckBox
    Friend WithEvents yy As System.Windows.Forms.CheckBox
    Friend WithEvents bk As System.Windows.Forms.CheckBox
    Friend WithEvents xc As System.Windows.Forms.CheckBox
    Friend WithEvents duo As System.Windows.Forms.CheckBox
    Friend WithEvents gb As System.Windows.Forms.CheckBox
    Friend WithEvents pay As System.Windows.Forms.CheckBox
    Friend WithEvents gsf As System.Windows.Forms.CheckBox
    Friend WithEvents bt As System.Windows.Forms.CheckBox
    Friend WithEvents chm As System.Windows.Forms.CheckBox
    Friend WithEvents yx As System.Windows.Forms.CheckBox
    Friend WithEvents sousuo As System.Windows.Forms.CheckBox
    Friend WithEvents gms As System.Windows.Forms.CheckBox
    Protected WithEvents Button6 As System.Windows.Forms.Button
    Protected WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Protected WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents act As System.Windows.Forms.TextBox
    Friend WithEvents Timerpkg As System.Windows.Forms.Timer
    Friend WithEvents Timeract As System.Windows.Forms.Timer
    Protected WithEvents Button5 As System.Windows.Forms.Button
    Protected WithEvents Button9 As System.Windows.Forms.Button
    Protected WithEvents Button10 As System.Windows.Forms.Button
End Class
