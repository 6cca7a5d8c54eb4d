Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.sosuotxt = New System.Windows.Forms.TextBox()
        Me.有道 = New System.Windows.Forms.Button()
        Me.必应 = New System.Windows.Forms.Button()
        Me.好搜 = New System.Windows.Forms.Button()
        Me.百度 = New System.Windows.Forms.Button()
        Me.网页 = New System.Windows.Forms.Label()
        Me.图像 = New System.Windows.Forms.Label()
        Me.图库 = New System.Windows.Forms.Label()
        Me.灵感 = New System.Windows.Forms.Label()
        Me.图标 = New System.Windows.Forms.Label()
        Me.网页模板 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.提取网站图标 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.高清截屏 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.屏幕取色 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.屏幕涂鸦 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.字体浏览器 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.便签 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.色彩搭配 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.notes = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.模型3D = New System.Windows.Forms.Label()
        Me.影视模板 = New System.Windows.Forms.Label()
        Me.名博微信 = New System.Windows.Forms.Label()
        Me.网盘 = New System.Windows.Forms.Label()
        Me.文库 = New System.Windows.Forms.Label()
        Me.翻译 = New System.Windows.Forms.Label()
        Me.材质贴图 = New System.Windows.Forms.Label()
        Me.sheguino = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.frmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.设鬼素材导航 = New System.Windows.Forms.ToolStripMenuItem()
        Me.设鬼收藏夹 = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统桌面文件夹 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.开机启动设置MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于设鬼MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.试试鼠标中键ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出设鬼 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mini = New System.Windows.Forms.Button()
        Me.toolMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.常用工具 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Adobe配色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线配色网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线记事本ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度脑图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.微软在线办公ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sway在线PPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线图表创建ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.网址提交 = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到百度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到好搜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到搜狗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到必应ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.站长小工具 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ico图标生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Banner在线制作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTF8代码转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.二维码生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.香港国外空间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国内免费空间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度代码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度短网址ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度分享代码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度地图生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度站长平台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.短网址生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.点击统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信图文编辑器 = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信编辑器ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.易企微编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.I排版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.H5无码在线制作 = New System.Windows.Forms.ToolStripMenuItem()
        Me.H5特效全鉴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.点点客海报ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.秀米秀制作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.易企秀ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.意派epud360ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.易传单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vxplo互动大师ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.搜狐快站ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FroontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.云来ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最酷网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.兔展ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片在线处理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线美图秀秀ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片快速处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片美化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.照片特效ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线PSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片处理PSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量图片处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片加水印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量加水印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.照片变卡通ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片去背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.人脸拼图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.艺术字生成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线书法字生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.各种字体生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线书法字转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.字体下载大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.涂鸦画板 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线涂鸦国内ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线PS作图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线涂鸦国外ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线绘画神器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.白板讨论工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.暴走漫画DIYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线背景生成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.图案背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.布纹背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.条纹背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.多边形图片生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.多边形背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.各种字典辞典 = New System.Windows.Forms.ToolStripMenuItem()
        Me.爱词霸ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.汉典网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.综合辞典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新华字典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成语词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.格式转换及单位转换 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF转换1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF转换2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片格式转换2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.全能格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.简繁体转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.尺寸单位转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.sosuoClick = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.link1 = New System.Windows.Forms.Label()
        Me.link2 = New System.Windows.Forms.Label()
        Me.link3 = New System.Windows.Forms.Label()
        Me.link4 = New System.Windows.Forms.Label()
        Me.link8 = New System.Windows.Forms.Label()
        Me.link7 = New System.Windows.Forms.Label()
        Me.link6 = New System.Windows.Forms.Label()
        Me.link5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.资源大全 = New System.Windows.Forms.Label()
        Me.在线工具 = New System.Windows.Forms.Label()
        Me.网址收藏 = New System.Windows.Forms.Label()
        Me.bgno = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.frmenu.SuspendLayout()
        Me.toolMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(96, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(93, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "设 计 路 上    相 伴 成 长"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(34, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 46)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'sosuotxt
        '
        Me.sosuotxt.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.sosuotxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.sosuotxt.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.sosuotxt.Location = New System.Drawing.Point(37, 122)
        Me.sosuotxt.Margin = New System.Windows.Forms.Padding(0)
        Me.sosuotxt.Name = "sosuotxt"
        Me.sosuotxt.Size = New System.Drawing.Size(262, 27)
        Me.sosuotxt.TabIndex = 94
        Me.sosuotxt.WordWrap = False
        '
        '有道
        '
        Me.有道.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.有道.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.有道.FlatAppearance.BorderSize = 0
        Me.有道.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.有道.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.有道.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.有道.Location = New System.Drawing.Point(543, 122)
        Me.有道.Margin = New System.Windows.Forms.Padding(0)
        Me.有道.Name = "有道"
        Me.有道.Size = New System.Drawing.Size(80, 27)
        Me.有道.TabIndex = 93
        Me.有道.Text = "有道"
        Me.有道.UseVisualStyleBackColor = False
        '
        '必应
        '
        Me.必应.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.必应.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.必应.FlatAppearance.BorderSize = 0
        Me.必应.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.必应.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.必应.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.必应.Location = New System.Drawing.Point(462, 122)
        Me.必应.Margin = New System.Windows.Forms.Padding(0)
        Me.必应.Name = "必应"
        Me.必应.Size = New System.Drawing.Size(80, 27)
        Me.必应.TabIndex = 92
        Me.必应.Text = "必应"
        Me.必应.UseVisualStyleBackColor = False
        '
        '好搜
        '
        Me.好搜.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.好搜.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.好搜.FlatAppearance.BorderSize = 0
        Me.好搜.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.好搜.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.好搜.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.好搜.Location = New System.Drawing.Point(381, 122)
        Me.好搜.Margin = New System.Windows.Forms.Padding(0)
        Me.好搜.Name = "好搜"
        Me.好搜.Size = New System.Drawing.Size(80, 27)
        Me.好搜.TabIndex = 91
        Me.好搜.Text = "好搜"
        Me.好搜.UseVisualStyleBackColor = False
        '
        '百度
        '
        Me.百度.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.百度.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.百度.FlatAppearance.BorderSize = 0
        Me.百度.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.百度.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.百度.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.百度.Location = New System.Drawing.Point(300, 122)
        Me.百度.Margin = New System.Windows.Forms.Padding(0)
        Me.百度.Name = "百度"
        Me.百度.Size = New System.Drawing.Size(80, 27)
        Me.百度.TabIndex = 90
        Me.百度.Text = "百度"
        Me.百度.UseVisualStyleBackColor = False
        '
        '网页
        '
        Me.网页.AutoSize = True
        Me.网页.BackColor = System.Drawing.Color.Transparent
        Me.网页.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网页.ForeColor = System.Drawing.Color.Gold
        Me.网页.Location = New System.Drawing.Point(34, 97)
        Me.网页.Name = "网页"
        Me.网页.Size = New System.Drawing.Size(37, 20)
        Me.网页.TabIndex = 1
        Me.网页.Text = "网页"
        Me.网页.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图像
        '
        Me.图像.AutoSize = True
        Me.图像.BackColor = System.Drawing.Color.Transparent
        Me.图像.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图像.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图像.Location = New System.Drawing.Point(69, 97)
        Me.图像.Name = "图像"
        Me.图像.Size = New System.Drawing.Size(37, 20)
        Me.图像.TabIndex = 1
        Me.图像.Text = "图像"
        Me.图像.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图库
        '
        Me.图库.AutoSize = True
        Me.图库.BackColor = System.Drawing.Color.Transparent
        Me.图库.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图库.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图库.Location = New System.Drawing.Point(104, 97)
        Me.图库.Name = "图库"
        Me.图库.Size = New System.Drawing.Size(37, 20)
        Me.图库.TabIndex = 1
        Me.图库.Text = "图库"
        Me.图库.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '灵感
        '
        Me.灵感.AutoSize = True
        Me.灵感.BackColor = System.Drawing.Color.Transparent
        Me.灵感.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.灵感.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.灵感.Location = New System.Drawing.Point(138, 97)
        Me.灵感.Name = "灵感"
        Me.灵感.Size = New System.Drawing.Size(37, 20)
        Me.灵感.TabIndex = 1
        Me.灵感.Text = "灵感"
        Me.灵感.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图标
        '
        Me.图标.AutoSize = True
        Me.图标.BackColor = System.Drawing.Color.Transparent
        Me.图标.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图标.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图标.Location = New System.Drawing.Point(173, 97)
        Me.图标.Name = "图标"
        Me.图标.Size = New System.Drawing.Size(37, 20)
        Me.图标.TabIndex = 1
        Me.图标.Text = "图标"
        Me.图标.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '网页模板
        '
        Me.网页模板.AutoSize = True
        Me.网页模板.BackColor = System.Drawing.Color.Transparent
        Me.网页模板.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网页模板.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网页模板.Location = New System.Drawing.Point(209, 97)
        Me.网页模板.Name = "网页模板"
        Me.网页模板.Size = New System.Drawing.Size(65, 20)
        Me.网页模板.TabIndex = 1
        Me.网页模板.Text = "网页模板"
        Me.网页模板.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.提取网站图标)
        Me.Panel13.Location = New System.Drawing.Point(220, 301)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(30, 30)
        Me.Panel13.TabIndex = 107
        '
        '提取网站图标
        '
        Me.提取网站图标.BackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.提取网站图标.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.提取网站图标.FlatAppearance.BorderSize = 0
        Me.提取网站图标.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.提取网站图标.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.提取网站图标.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.提取网站图标.Location = New System.Drawing.Point(-3, -7)
        Me.提取网站图标.Name = "提取网站图标"
        Me.提取网站图标.Size = New System.Drawing.Size(38, 38)
        Me.提取网站图标.TabIndex = 82
        Me.提取网站图标.Text = "v"
        Me.提取网站图标.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.高清截屏)
        Me.Panel12.Location = New System.Drawing.Point(189, 301)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(30, 30)
        Me.Panel12.TabIndex = 108
        '
        '高清截屏
        '
        Me.高清截屏.BackColor = System.Drawing.Color.Transparent
        Me.高清截屏.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.高清截屏.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.高清截屏.FlatAppearance.BorderSize = 0
        Me.高清截屏.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.高清截屏.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.高清截屏.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.高清截屏.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.高清截屏.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.高清截屏.Location = New System.Drawing.Point(-5, -6)
        Me.高清截屏.Name = "高清截屏"
        Me.高清截屏.Size = New System.Drawing.Size(38, 38)
        Me.高清截屏.TabIndex = 83
        Me.高清截屏.Text = "u"
        Me.高清截屏.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.屏幕取色)
        Me.Panel8.Location = New System.Drawing.Point(96, 301)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(30, 30)
        Me.Panel8.TabIndex = 109
        '
        '屏幕取色
        '
        Me.屏幕取色.BackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.屏幕取色.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.屏幕取色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.屏幕取色.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.屏幕取色.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.屏幕取色.Location = New System.Drawing.Point(-1, -8)
        Me.屏幕取色.Name = "屏幕取色"
        Me.屏幕取色.Size = New System.Drawing.Size(38, 38)
        Me.屏幕取色.TabIndex = 87
        Me.屏幕取色.Text = "w"
        Me.屏幕取色.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.屏幕涂鸦)
        Me.Panel11.Location = New System.Drawing.Point(158, 301)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(30, 30)
        Me.Panel11.TabIndex = 110
        '
        '屏幕涂鸦
        '
        Me.屏幕涂鸦.BackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.屏幕涂鸦.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.屏幕涂鸦.FlatAppearance.BorderSize = 0
        Me.屏幕涂鸦.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.屏幕涂鸦.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.屏幕涂鸦.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.屏幕涂鸦.Location = New System.Drawing.Point(-6, -8)
        Me.屏幕涂鸦.Name = "屏幕涂鸦"
        Me.屏幕涂鸦.Size = New System.Drawing.Size(38, 38)
        Me.屏幕涂鸦.TabIndex = 85
        Me.屏幕涂鸦.Text = "s"
        Me.屏幕涂鸦.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.字体浏览器)
        Me.Panel7.Location = New System.Drawing.Point(34, 301)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(30, 30)
        Me.Panel7.TabIndex = 111
        '
        '字体浏览器
        '
        Me.字体浏览器.BackColor = System.Drawing.Color.Transparent
        Me.字体浏览器.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.字体浏览器.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.字体浏览器.FlatAppearance.BorderSize = 0
        Me.字体浏览器.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.字体浏览器.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.字体浏览器.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.字体浏览器.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.字体浏览器.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.字体浏览器.Location = New System.Drawing.Point(-5, -7)
        Me.字体浏览器.Name = "字体浏览器"
        Me.字体浏览器.Size = New System.Drawing.Size(38, 38)
        Me.字体浏览器.TabIndex = 89
        Me.字体浏览器.Text = "q"
        Me.字体浏览器.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.便签)
        Me.Panel6.Location = New System.Drawing.Point(65, 301)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(30, 28)
        Me.Panel6.TabIndex = 113
        '
        '便签
        '
        Me.便签.BackColor = System.Drawing.Color.Transparent
        Me.便签.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.便签.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.便签.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.便签.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.便签.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.便签.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.便签.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.便签.Location = New System.Drawing.Point(-6, -7)
        Me.便签.Name = "便签"
        Me.便签.Size = New System.Drawing.Size(38, 38)
        Me.便签.TabIndex = 88
        Me.便签.Text = "r"
        Me.便签.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.色彩搭配)
        Me.Panel9.Location = New System.Drawing.Point(127, 301)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(30, 30)
        Me.Panel9.TabIndex = 114
        '
        '色彩搭配
        '
        Me.色彩搭配.BackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.BackgroundImage = CType(resources.GetObject("色彩搭配.BackgroundImage"), System.Drawing.Image)
        Me.色彩搭配.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.色彩搭配.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.色彩搭配.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.色彩搭配.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!)
        Me.色彩搭配.Location = New System.Drawing.Point(7, 4)
        Me.色彩搭配.Name = "色彩搭配"
        Me.色彩搭配.Size = New System.Drawing.Size(18, 18)
        Me.色彩搭配.TabIndex = 86
        Me.色彩搭配.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(0, 329)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 1)
        Me.Panel1.TabIndex = 115
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.ForeColor = System.Drawing.Color.Transparent
        Me.Panel2.Location = New System.Drawing.Point(586, 329)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(375, 1)
        Me.Panel2.TabIndex = 116
        '
        'notes
        '
        Me.notes.AutoSize = True
        Me.notes.BackColor = System.Drawing.Color.Transparent
        Me.notes.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.notes.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.notes.Location = New System.Drawing.Point(35, 332)
        Me.notes.Name = "notes"
        Me.notes.Size = New System.Drawing.Size(176, 17)
        Me.notes.TabIndex = 117
        Me.notes.Text = "以上为常用快捷工具，点击打开"
        Me.notes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(337, 318)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 23)
        Me.Button1.TabIndex = 118
        Me.Button1.UseVisualStyleBackColor = False
        '
        '模型3D
        '
        Me.模型3D.AutoSize = True
        Me.模型3D.BackColor = System.Drawing.Color.Transparent
        Me.模型3D.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.模型3D.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.模型3D.Location = New System.Drawing.Point(272, 97)
        Me.模型3D.Name = "模型3D"
        Me.模型3D.Size = New System.Drawing.Size(56, 20)
        Me.模型3D.TabIndex = 1
        Me.模型3D.Text = "3D模型"
        Me.模型3D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '影视模板
        '
        Me.影视模板.AutoSize = True
        Me.影视模板.BackColor = System.Drawing.Color.Transparent
        Me.影视模板.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.影视模板.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.影视模板.Location = New System.Drawing.Point(390, 97)
        Me.影视模板.Name = "影视模板"
        Me.影视模板.Size = New System.Drawing.Size(65, 20)
        Me.影视模板.TabIndex = 1
        Me.影视模板.Text = "影视素材"
        Me.影视模板.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '名博微信
        '
        Me.名博微信.AutoSize = True
        Me.名博微信.BackColor = System.Drawing.Color.Transparent
        Me.名博微信.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.名博微信.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.名博微信.Location = New System.Drawing.Point(453, 97)
        Me.名博微信.Name = "名博微信"
        Me.名博微信.Size = New System.Drawing.Size(65, 20)
        Me.名博微信.TabIndex = 1
        Me.名博微信.Text = "名博微信"
        Me.名博微信.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '网盘
        '
        Me.网盘.AutoSize = True
        Me.网盘.BackColor = System.Drawing.Color.Transparent
        Me.网盘.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网盘.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网盘.Location = New System.Drawing.Point(516, 97)
        Me.网盘.Name = "网盘"
        Me.网盘.Size = New System.Drawing.Size(37, 20)
        Me.网盘.TabIndex = 1
        Me.网盘.Text = "网盘"
        Me.网盘.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '文库
        '
        Me.文库.AutoSize = True
        Me.文库.BackColor = System.Drawing.Color.Transparent
        Me.文库.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.文库.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.文库.Location = New System.Drawing.Point(552, 97)
        Me.文库.Name = "文库"
        Me.文库.Size = New System.Drawing.Size(37, 20)
        Me.文库.TabIndex = 1
        Me.文库.Text = "文库"
        Me.文库.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '翻译
        '
        Me.翻译.AutoSize = True
        Me.翻译.BackColor = System.Drawing.Color.Transparent
        Me.翻译.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.翻译.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.翻译.Location = New System.Drawing.Point(589, 97)
        Me.翻译.Name = "翻译"
        Me.翻译.Size = New System.Drawing.Size(37, 20)
        Me.翻译.TabIndex = 1
        Me.翻译.Text = "翻译"
        Me.翻译.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '材质贴图
        '
        Me.材质贴图.AutoSize = True
        Me.材质贴图.BackColor = System.Drawing.Color.Transparent
        Me.材质贴图.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.材质贴图.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.材质贴图.Location = New System.Drawing.Point(326, 97)
        Me.材质贴图.Name = "材质贴图"
        Me.材质贴图.Size = New System.Drawing.Size(65, 20)
        Me.材质贴图.TabIndex = 1
        Me.材质贴图.Text = "材质贴图"
        Me.材质贴图.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sheguino
        '
        Me.sheguino.AutoSize = True
        Me.sheguino.BackColor = System.Drawing.Color.Transparent
        Me.sheguino.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.sheguino.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.sheguino.Location = New System.Drawing.Point(234, 36)
        Me.sheguino.Name = "sheguino"
        Me.sheguino.Size = New System.Drawing.Size(32, 17)
        Me.sheguino.TabIndex = 119
        Me.sheguino.Text = "1.35"
        Me.sheguino.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(419, 318)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 23)
        Me.Button2.TabIndex = 118
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(500, 318)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 118
        Me.Button3.UseVisualStyleBackColor = False
        '
        'frmenu
        '
        Me.frmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.设鬼素材导航, Me.设鬼收藏夹, Me.系统桌面文件夹, Me.ToolStripSeparator16, Me.开机启动设置MenuItem1, Me.关于设鬼MenuItem1, Me.ToolStripSeparator15, Me.试试鼠标中键ToolStripMenuItem, Me.退出设鬼})
        Me.frmenu.Name = "frmenu"
        Me.frmenu.ShowItemToolTips = False
        Me.frmenu.Size = New System.Drawing.Size(250, 170)
        '
        '设鬼素材导航
        '
        Me.设鬼素材导航.Name = "设鬼素材导航"
        Me.设鬼素材导航.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.设鬼素材导航.Size = New System.Drawing.Size(249, 22)
        Me.设鬼素材导航.Text = "素材资源大全"
        '
        '设鬼收藏夹
        '
        Me.设鬼收藏夹.Name = "设鬼收藏夹"
        Me.设鬼收藏夹.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.设鬼收藏夹.Size = New System.Drawing.Size(249, 22)
        Me.设鬼收藏夹.Text = "网址收藏夹"
        '
        '系统桌面文件夹
        '
        Me.系统桌面文件夹.Name = "系统桌面文件夹"
        Me.系统桌面文件夹.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.系统桌面文件夹.Size = New System.Drawing.Size(249, 22)
        Me.系统桌面文件夹.Text = "系统桌面（空白处双击）"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(246, 6)
        '
        '开机启动设置MenuItem1
        '
        Me.开机启动设置MenuItem1.Name = "开机启动设置MenuItem1"
        Me.开机启动设置MenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.开机启动设置MenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.开机启动设置MenuItem1.Text = "开机启动设置"
        '
        '关于设鬼MenuItem1
        '
        Me.关于设鬼MenuItem1.Name = "关于设鬼MenuItem1"
        Me.关于设鬼MenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.关于设鬼MenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.关于设鬼MenuItem1.Text = "关于我们"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(246, 6)
        '
        '试试鼠标中键ToolStripMenuItem
        '
        Me.试试鼠标中键ToolStripMenuItem.Name = "试试鼠标中键ToolStripMenuItem"
        Me.试试鼠标中键ToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.试试鼠标中键ToolStripMenuItem.Text = "最小化（按鼠标中键）       Esc"
        Me.试试鼠标中键ToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '退出设鬼
        '
        Me.退出设鬼.Name = "退出设鬼"
        Me.退出设鬼.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.退出设鬼.Size = New System.Drawing.Size(249, 22)
        Me.退出设鬼.Text = "退出设鬼"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'mini
        '
        Me.mini.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.mini.Location = New System.Drawing.Point(885, -30)
        Me.mini.Name = "mini"
        Me.mini.Size = New System.Drawing.Size(63, 23)
        Me.mini.TabIndex = 120
        Me.mini.Text = "最小化"
        Me.mini.UseVisualStyleBackColor = True
        '
        'toolMenu
        '
        Me.toolMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.常用工具, Me.ToolStripSeparator12, Me.网址提交, Me.站长小工具, Me.百度代码, Me.微信图文编辑器, Me.H5无码在线制作, Me.ToolStripSeparator13, Me.图片在线处理, Me.艺术字生成, Me.涂鸦画板, Me.在线背景生成, Me.ToolStripSeparator14, Me.各种字典辞典, Me.格式转换及单位转换})
        Me.toolMenu.Name = "toolMenu"
        Me.toolMenu.Size = New System.Drawing.Size(185, 286)
        '
        '常用工具
        '
        Me.常用工具.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Adobe配色ToolStripMenuItem, Me.在线配色网ToolStripMenuItem, Me.在线记事本ToolStripMenuItem, Me.百度脑图ToolStripMenuItem, Me.ToolStripSeparator4, Me.微软在线办公ToolStripMenuItem, Me.Sway在线PPTToolStripMenuItem, Me.在线图表创建ToolStripMenuItem})
        Me.常用工具.Name = "常用工具"
        Me.常用工具.Size = New System.Drawing.Size(184, 22)
        Me.常用工具.Text = "常用工具"
        '
        'Adobe配色ToolStripMenuItem
        '
        Me.Adobe配色ToolStripMenuItem.Name = "Adobe配色ToolStripMenuItem"
        Me.Adobe配色ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.Adobe配色ToolStripMenuItem.Text = "Adobe配色"
        '
        '在线配色网ToolStripMenuItem
        '
        Me.在线配色网ToolStripMenuItem.Name = "在线配色网ToolStripMenuItem"
        Me.在线配色网ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.在线配色网ToolStripMenuItem.Text = "在线配色网"
        '
        '在线记事本ToolStripMenuItem
        '
        Me.在线记事本ToolStripMenuItem.Name = "在线记事本ToolStripMenuItem"
        Me.在线记事本ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.在线记事本ToolStripMenuItem.Text = "在线记事本"
        '
        '百度脑图ToolStripMenuItem
        '
        Me.百度脑图ToolStripMenuItem.Name = "百度脑图ToolStripMenuItem"
        Me.百度脑图ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.百度脑图ToolStripMenuItem.Text = "百度脑图"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(147, 6)
        '
        '微软在线办公ToolStripMenuItem
        '
        Me.微软在线办公ToolStripMenuItem.Name = "微软在线办公ToolStripMenuItem"
        Me.微软在线办公ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.微软在线办公ToolStripMenuItem.Text = "微软在线办公"
        '
        'Sway在线PPTToolStripMenuItem
        '
        Me.Sway在线PPTToolStripMenuItem.Name = "Sway在线PPTToolStripMenuItem"
        Me.Sway在线PPTToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.Sway在线PPTToolStripMenuItem.Text = "Sway在线PPT"
        '
        '在线图表创建ToolStripMenuItem
        '
        Me.在线图表创建ToolStripMenuItem.Name = "在线图表创建ToolStripMenuItem"
        Me.在线图表创建ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.在线图表创建ToolStripMenuItem.Text = "在线图表创建"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        '网址提交
        '
        Me.网址提交.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.提交网址到百度ToolStripMenuItem, Me.提交网址到好搜ToolStripMenuItem, Me.提交网址到搜狗ToolStripMenuItem, Me.提交网址到必应ToolStripMenuItem})
        Me.网址提交.Name = "网址提交"
        Me.网址提交.Size = New System.Drawing.Size(184, 22)
        Me.网址提交.Text = "网址提交"
        '
        '提交网址到百度ToolStripMenuItem
        '
        Me.提交网址到百度ToolStripMenuItem.Name = "提交网址到百度ToolStripMenuItem"
        Me.提交网址到百度ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到百度ToolStripMenuItem.Text = "提交网址到百度"
        '
        '提交网址到好搜ToolStripMenuItem
        '
        Me.提交网址到好搜ToolStripMenuItem.Name = "提交网址到好搜ToolStripMenuItem"
        Me.提交网址到好搜ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到好搜ToolStripMenuItem.Text = "提交网址到好搜"
        '
        '提交网址到搜狗ToolStripMenuItem
        '
        Me.提交网址到搜狗ToolStripMenuItem.Name = "提交网址到搜狗ToolStripMenuItem"
        Me.提交网址到搜狗ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到搜狗ToolStripMenuItem.Text = "提交网址到搜狗"
        '
        '提交网址到必应ToolStripMenuItem
        '
        Me.提交网址到必应ToolStripMenuItem.Name = "提交网址到必应ToolStripMenuItem"
        Me.提交网址到必应ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到必应ToolStripMenuItem.Text = "提交网址到必应"
        '
        '站长小工具
        '
        Me.站长小工具.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ico图标生成ToolStripMenuItem, Me.Banner在线制作ToolStripMenuItem, Me.GIFToolStripMenuItem, Me.UTF8代码转换ToolStripMenuItem, Me.ToolStripSeparator2, Me.二维码生成ToolStripMenuItem, Me.ToolStripSeparator3, Me.香港国外空间ToolStripMenuItem, Me.国内免费空间ToolStripMenuItem})
        Me.站长小工具.Name = "站长小工具"
        Me.站长小工具.Size = New System.Drawing.Size(184, 22)
        Me.站长小工具.Text = "站长小工具"
        '
        'Ico图标生成ToolStripMenuItem
        '
        Me.Ico图标生成ToolStripMenuItem.Name = "Ico图标生成ToolStripMenuItem"
        Me.Ico图标生成ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.Ico图标生成ToolStripMenuItem.Text = "ico图标生成"
        '
        'Banner在线制作ToolStripMenuItem
        '
        Me.Banner在线制作ToolStripMenuItem.Name = "Banner在线制作ToolStripMenuItem"
        Me.Banner在线制作ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.Banner在线制作ToolStripMenuItem.Text = "Banner在线制作"
        '
        'GIFToolStripMenuItem
        '
        Me.GIFToolStripMenuItem.Name = "GIFToolStripMenuItem"
        Me.GIFToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.GIFToolStripMenuItem.Text = "GIF在线制作"
        '
        'UTF8代码转换ToolStripMenuItem
        '
        Me.UTF8代码转换ToolStripMenuItem.Name = "UTF8代码转换ToolStripMenuItem"
        Me.UTF8代码转换ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.UTF8代码转换ToolStripMenuItem.Text = "UTF-8代码转换"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        '二维码生成ToolStripMenuItem
        '
        Me.二维码生成ToolStripMenuItem.Name = "二维码生成ToolStripMenuItem"
        Me.二维码生成ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.二维码生成ToolStripMenuItem.Text = "二维码生成"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(162, 6)
        '
        '香港国外空间ToolStripMenuItem
        '
        Me.香港国外空间ToolStripMenuItem.Name = "香港国外空间ToolStripMenuItem"
        Me.香港国外空间ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.香港国外空间ToolStripMenuItem.Text = "香港国外空间"
        '
        '国内免费空间ToolStripMenuItem
        '
        Me.国内免费空间ToolStripMenuItem.Name = "国内免费空间ToolStripMenuItem"
        Me.国内免费空间ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.国内免费空间ToolStripMenuItem.Text = "国内免费空间"
        '
        '百度代码
        '
        Me.百度代码.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百度短网址ToolStripMenuItem, Me.百度统计ToolStripMenuItem, Me.百度分享代码ToolStripMenuItem, Me.百度地图生成ToolStripMenuItem, Me.百度站长平台ToolStripMenuItem, Me.ToolStripSeparator1, Me.短网址生成ToolStripMenuItem, Me.点击统计ToolStripMenuItem})
        Me.百度代码.Name = "百度代码"
        Me.百度代码.Size = New System.Drawing.Size(184, 22)
        Me.百度代码.Text = "百度代码"
        '
        '百度短网址ToolStripMenuItem
        '
        Me.百度短网址ToolStripMenuItem.Name = "百度短网址ToolStripMenuItem"
        Me.百度短网址ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.百度短网址ToolStripMenuItem.Text = "百度短网址"
        '
        '百度统计ToolStripMenuItem
        '
        Me.百度统计ToolStripMenuItem.Name = "百度统计ToolStripMenuItem"
        Me.百度统计ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.百度统计ToolStripMenuItem.Text = "百度统计"
        '
        '百度分享代码ToolStripMenuItem
        '
        Me.百度分享代码ToolStripMenuItem.Name = "百度分享代码ToolStripMenuItem"
        Me.百度分享代码ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.百度分享代码ToolStripMenuItem.Text = "百度分享代码"
        '
        '百度地图生成ToolStripMenuItem
        '
        Me.百度地图生成ToolStripMenuItem.Name = "百度地图生成ToolStripMenuItem"
        Me.百度地图生成ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.百度地图生成ToolStripMenuItem.Text = "百度地图生成"
        '
        '百度站长平台ToolStripMenuItem
        '
        Me.百度站长平台ToolStripMenuItem.Name = "百度站长平台ToolStripMenuItem"
        Me.百度站长平台ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.百度站长平台ToolStripMenuItem.Text = "百度站长平台"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        '短网址生成ToolStripMenuItem
        '
        Me.短网址生成ToolStripMenuItem.Name = "短网址生成ToolStripMenuItem"
        Me.短网址生成ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.短网址生成ToolStripMenuItem.Text = "短网址生成"
        '
        '点击统计ToolStripMenuItem
        '
        Me.点击统计ToolStripMenuItem.Name = "点击统计ToolStripMenuItem"
        Me.点击统计ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.点击统计ToolStripMenuItem.Text = "点击统计"
        '
        '微信图文编辑器
        '
        Me.微信图文编辑器.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.微信编辑器ToolStripMenuItem, Me.编辑器ToolStripMenuItem, Me.微信编辑器ToolStripMenuItem1, Me.易企微编辑器ToolStripMenuItem, Me.I排版ToolStripMenuItem})
        Me.微信图文编辑器.Name = "微信图文编辑器"
        Me.微信图文编辑器.Size = New System.Drawing.Size(184, 22)
        Me.微信图文编辑器.Text = "微信图文编辑器"
        '
        '微信编辑器ToolStripMenuItem
        '
        Me.微信编辑器ToolStripMenuItem.Name = "微信编辑器ToolStripMenuItem"
        Me.微信编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.微信编辑器ToolStripMenuItem.Text = "96微信编辑器"
        '
        '编辑器ToolStripMenuItem
        '
        Me.编辑器ToolStripMenuItem.Name = "编辑器ToolStripMenuItem"
        Me.编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.编辑器ToolStripMenuItem.Text = "135编辑器"
        '
        '微信编辑器ToolStripMenuItem1
        '
        Me.微信编辑器ToolStripMenuItem1.Name = "微信编辑器ToolStripMenuItem1"
        Me.微信编辑器ToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.微信编辑器ToolStripMenuItem1.Text = "微信-编辑器"
        '
        '易企微编辑器ToolStripMenuItem
        '
        Me.易企微编辑器ToolStripMenuItem.Name = "易企微编辑器ToolStripMenuItem"
        Me.易企微编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.易企微编辑器ToolStripMenuItem.Text = "易企微编辑器"
        '
        'I排版ToolStripMenuItem
        '
        Me.I排版ToolStripMenuItem.Name = "I排版ToolStripMenuItem"
        Me.I排版ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.I排版ToolStripMenuItem.Text = "i排版"
        '
        'H5无码在线制作
        '
        Me.H5无码在线制作.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.H5特效全鉴ToolStripMenuItem, Me.ToolStripSeparator5, Me.点点客海报ToolStripMenuItem, Me.初页ToolStripMenuItem, Me.秀米秀制作ToolStripMenuItem, Me.易企秀ToolStripMenuItem, Me.意派epud360ToolStripMenuItem, Me.易传单ToolStripMenuItem, Me.Vxplo互动大师ToolStripMenuItem, Me.搜狐快站ToolStripMenuItem, Me.WixToolStripMenuItem, Me.MAKAToolStripMenuItem, Me.FroontToolStripMenuItem, Me.云来ToolStripMenuItem, Me.最酷网ToolStripMenuItem, Me.兔展ToolStripMenuItem})
        Me.H5无码在线制作.Name = "H5无码在线制作"
        Me.H5无码在线制作.Size = New System.Drawing.Size(184, 22)
        Me.H5无码在线制作.Text = "H5无码在线制作"
        '
        'H5特效全鉴ToolStripMenuItem
        '
        Me.H5特效全鉴ToolStripMenuItem.Name = "H5特效全鉴ToolStripMenuItem"
        Me.H5特效全鉴ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.H5特效全鉴ToolStripMenuItem.Text = "H5特效全览"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(148, 6)
        '
        '点点客海报ToolStripMenuItem
        '
        Me.点点客海报ToolStripMenuItem.Name = "点点客海报ToolStripMenuItem"
        Me.点点客海报ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.点点客海报ToolStripMenuItem.Text = "点点客海报"
        '
        '初页ToolStripMenuItem
        '
        Me.初页ToolStripMenuItem.Name = "初页ToolStripMenuItem"
        Me.初页ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.初页ToolStripMenuItem.Text = "初页"
        '
        '秀米秀制作ToolStripMenuItem
        '
        Me.秀米秀制作ToolStripMenuItem.Name = "秀米秀制作ToolStripMenuItem"
        Me.秀米秀制作ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.秀米秀制作ToolStripMenuItem.Text = "秀米秀制作"
        '
        '易企秀ToolStripMenuItem
        '
        Me.易企秀ToolStripMenuItem.Name = "易企秀ToolStripMenuItem"
        Me.易企秀ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.易企秀ToolStripMenuItem.Text = "易企秀"
        '
        '意派epud360ToolStripMenuItem
        '
        Me.意派epud360ToolStripMenuItem.Name = "意派epud360ToolStripMenuItem"
        Me.意派epud360ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.意派epud360ToolStripMenuItem.Text = "意派epud360"
        '
        '易传单ToolStripMenuItem
        '
        Me.易传单ToolStripMenuItem.Name = "易传单ToolStripMenuItem"
        Me.易传单ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.易传单ToolStripMenuItem.Text = "易传单"
        '
        'Vxplo互动大师ToolStripMenuItem
        '
        Me.Vxplo互动大师ToolStripMenuItem.Name = "Vxplo互动大师ToolStripMenuItem"
        Me.Vxplo互动大师ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Vxplo互动大师ToolStripMenuItem.Text = "iH5"
        '
        '搜狐快站ToolStripMenuItem
        '
        Me.搜狐快站ToolStripMenuItem.Name = "搜狐快站ToolStripMenuItem"
        Me.搜狐快站ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.搜狐快站ToolStripMenuItem.Text = "搜狐快站"
        '
        'WixToolStripMenuItem
        '
        Me.WixToolStripMenuItem.Name = "WixToolStripMenuItem"
        Me.WixToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.WixToolStripMenuItem.Text = "Wix"
        '
        'MAKAToolStripMenuItem
        '
        Me.MAKAToolStripMenuItem.Name = "MAKAToolStripMenuItem"
        Me.MAKAToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.MAKAToolStripMenuItem.Text = "MAKA"
        '
        'FroontToolStripMenuItem
        '
        Me.FroontToolStripMenuItem.Name = "FroontToolStripMenuItem"
        Me.FroontToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.FroontToolStripMenuItem.Text = "Froont"
        '
        '云来ToolStripMenuItem
        '
        Me.云来ToolStripMenuItem.Name = "云来ToolStripMenuItem"
        Me.云来ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.云来ToolStripMenuItem.Text = "云来"
        '
        '最酷网ToolStripMenuItem
        '
        Me.最酷网ToolStripMenuItem.Name = "最酷网ToolStripMenuItem"
        Me.最酷网ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.最酷网ToolStripMenuItem.Text = "最酷网"
        '
        '兔展ToolStripMenuItem
        '
        Me.兔展ToolStripMenuItem.Name = "兔展ToolStripMenuItem"
        Me.兔展ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.兔展ToolStripMenuItem.Text = "兔展"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(181, 6)
        '
        '图片在线处理
        '
        Me.图片在线处理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线美图秀秀ToolStripMenuItem, Me.图片快速处理ToolStripMenuItem, Me.图片美化ToolStripMenuItem, Me.照片特效ToolStripMenuItem, Me.在线PSToolStripMenuItem, Me.图片处理PSToolStripMenuItem, Me.批量图片处理ToolStripMenuItem, Me.ToolStripSeparator6, Me.图片加水印ToolStripMenuItem, Me.批量加水印ToolStripMenuItem, Me.ToolStripSeparator7, Me.照片变卡通ToolStripMenuItem, Me.图片去背景ToolStripMenuItem, Me.ToolStripSeparator8, Me.图片格式转换ToolStripMenuItem, Me.人脸拼图ToolStripMenuItem})
        Me.图片在线处理.Name = "图片在线处理"
        Me.图片在线处理.Size = New System.Drawing.Size(184, 22)
        Me.图片在线处理.Text = "图片在线处理"
        '
        '在线美图秀秀ToolStripMenuItem
        '
        Me.在线美图秀秀ToolStripMenuItem.Name = "在线美图秀秀ToolStripMenuItem"
        Me.在线美图秀秀ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.在线美图秀秀ToolStripMenuItem.Text = "在线美图秀秀"
        '
        '图片快速处理ToolStripMenuItem
        '
        Me.图片快速处理ToolStripMenuItem.Name = "图片快速处理ToolStripMenuItem"
        Me.图片快速处理ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片快速处理ToolStripMenuItem.Text = "图片快速处理"
        '
        '图片美化ToolStripMenuItem
        '
        Me.图片美化ToolStripMenuItem.Name = "图片美化ToolStripMenuItem"
        Me.图片美化ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片美化ToolStripMenuItem.Text = "图片美化"
        '
        '照片特效ToolStripMenuItem
        '
        Me.照片特效ToolStripMenuItem.Name = "照片特效ToolStripMenuItem"
        Me.照片特效ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.照片特效ToolStripMenuItem.Text = "照片特效"
        '
        '在线PSToolStripMenuItem
        '
        Me.在线PSToolStripMenuItem.Name = "在线PSToolStripMenuItem"
        Me.在线PSToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.在线PSToolStripMenuItem.Text = "在线PS编辑"
        '
        '图片处理PSToolStripMenuItem
        '
        Me.图片处理PSToolStripMenuItem.Name = "图片处理PSToolStripMenuItem"
        Me.图片处理PSToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片处理PSToolStripMenuItem.Text = "图片处理PS"
        '
        '批量图片处理ToolStripMenuItem
        '
        Me.批量图片处理ToolStripMenuItem.Name = "批量图片处理ToolStripMenuItem"
        Me.批量图片处理ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.批量图片处理ToolStripMenuItem.Text = "批量图片处理"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(145, 6)
        '
        '图片加水印ToolStripMenuItem
        '
        Me.图片加水印ToolStripMenuItem.Name = "图片加水印ToolStripMenuItem"
        Me.图片加水印ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片加水印ToolStripMenuItem.Text = "图片加水印"
        '
        '批量加水印ToolStripMenuItem
        '
        Me.批量加水印ToolStripMenuItem.Name = "批量加水印ToolStripMenuItem"
        Me.批量加水印ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.批量加水印ToolStripMenuItem.Text = "批量加水印"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(145, 6)
        '
        '照片变卡通ToolStripMenuItem
        '
        Me.照片变卡通ToolStripMenuItem.Name = "照片变卡通ToolStripMenuItem"
        Me.照片变卡通ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.照片变卡通ToolStripMenuItem.Text = "照片变卡通"
        '
        '图片去背景ToolStripMenuItem
        '
        Me.图片去背景ToolStripMenuItem.Name = "图片去背景ToolStripMenuItem"
        Me.图片去背景ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片去背景ToolStripMenuItem.Text = "图片去背景"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(145, 6)
        '
        '图片格式转换ToolStripMenuItem
        '
        Me.图片格式转换ToolStripMenuItem.Name = "图片格式转换ToolStripMenuItem"
        Me.图片格式转换ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图片格式转换ToolStripMenuItem.Text = "图片格式转换"
        '
        '人脸拼图ToolStripMenuItem
        '
        Me.人脸拼图ToolStripMenuItem.Name = "人脸拼图ToolStripMenuItem"
        Me.人脸拼图ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.人脸拼图ToolStripMenuItem.Text = "人脸拼图"
        '
        '艺术字生成
        '
        Me.艺术字生成.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线书法字生成ToolStripMenuItem, Me.各种字体生成ToolStripMenuItem, Me.在线书法字转换ToolStripMenuItem, Me.字体下载大全ToolStripMenuItem})
        Me.艺术字生成.Name = "艺术字生成"
        Me.艺术字生成.Size = New System.Drawing.Size(184, 22)
        Me.艺术字生成.Text = "艺术字生成"
        '
        '在线书法字生成ToolStripMenuItem
        '
        Me.在线书法字生成ToolStripMenuItem.Name = "在线书法字生成ToolStripMenuItem"
        Me.在线书法字生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.在线书法字生成ToolStripMenuItem.Text = "在线书法字生成"
        '
        '各种字体生成ToolStripMenuItem
        '
        Me.各种字体生成ToolStripMenuItem.Name = "各种字体生成ToolStripMenuItem"
        Me.各种字体生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.各种字体生成ToolStripMenuItem.Text = "各种字体生成"
        '
        '在线书法字转换ToolStripMenuItem
        '
        Me.在线书法字转换ToolStripMenuItem.Name = "在线书法字转换ToolStripMenuItem"
        Me.在线书法字转换ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.在线书法字转换ToolStripMenuItem.Text = "在线书法字转换"
        '
        '字体下载大全ToolStripMenuItem
        '
        Me.字体下载大全ToolStripMenuItem.Name = "字体下载大全ToolStripMenuItem"
        Me.字体下载大全ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.字体下载大全ToolStripMenuItem.Text = "字体下载大全"
        '
        '涂鸦画板
        '
        Me.涂鸦画板.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线涂鸦国内ToolStripMenuItem, Me.在线PS作图ToolStripMenuItem, Me.在线涂鸦国外ToolStripMenuItem, Me.在线绘画神器ToolStripMenuItem, Me.白板讨论工具ToolStripMenuItem, Me.ToolStripSeparator9, Me.暴走漫画DIYToolStripMenuItem})
        Me.涂鸦画板.Name = "涂鸦画板"
        Me.涂鸦画板.Size = New System.Drawing.Size(184, 22)
        Me.涂鸦画板.Text = "涂鸦画板"
        '
        '在线涂鸦国内ToolStripMenuItem
        '
        Me.在线涂鸦国内ToolStripMenuItem.Name = "在线涂鸦国内ToolStripMenuItem"
        Me.在线涂鸦国内ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.在线涂鸦国内ToolStripMenuItem.Text = "在线涂鸦（国内）"
        '
        '在线PS作图ToolStripMenuItem
        '
        Me.在线PS作图ToolStripMenuItem.Name = "在线PS作图ToolStripMenuItem"
        Me.在线PS作图ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.在线PS作图ToolStripMenuItem.Text = "在线PS作图"
        '
        '在线涂鸦国外ToolStripMenuItem
        '
        Me.在线涂鸦国外ToolStripMenuItem.Name = "在线涂鸦国外ToolStripMenuItem"
        Me.在线涂鸦国外ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.在线涂鸦国外ToolStripMenuItem.Text = "在线涂鸦（国外）"
        '
        '在线绘画神器ToolStripMenuItem
        '
        Me.在线绘画神器ToolStripMenuItem.Name = "在线绘画神器ToolStripMenuItem"
        Me.在线绘画神器ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.在线绘画神器ToolStripMenuItem.Text = "在线绘画神器"
        '
        '白板讨论工具ToolStripMenuItem
        '
        Me.白板讨论工具ToolStripMenuItem.Name = "白板讨论工具ToolStripMenuItem"
        Me.白板讨论工具ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.白板讨论工具ToolStripMenuItem.Text = "白板讨论工具"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(169, 6)
        '
        '暴走漫画DIYToolStripMenuItem
        '
        Me.暴走漫画DIYToolStripMenuItem.Name = "暴走漫画DIYToolStripMenuItem"
        Me.暴走漫画DIYToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.暴走漫画DIYToolStripMenuItem.Text = "暴走漫画DIY"
        '
        '在线背景生成
        '
        Me.在线背景生成.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图案背景生成ToolStripMenuItem, Me.布纹背景生成ToolStripMenuItem, Me.条纹背景生成ToolStripMenuItem, Me.ToolStripSeparator10, Me.多边形图片生成ToolStripMenuItem, Me.多边形背景生成ToolStripMenuItem})
        Me.在线背景生成.Name = "在线背景生成"
        Me.在线背景生成.Size = New System.Drawing.Size(184, 22)
        Me.在线背景生成.Text = "在线背景生成"
        '
        '图案背景生成ToolStripMenuItem
        '
        Me.图案背景生成ToolStripMenuItem.Name = "图案背景生成ToolStripMenuItem"
        Me.图案背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.图案背景生成ToolStripMenuItem.Text = "图案背景生成"
        '
        '布纹背景生成ToolStripMenuItem
        '
        Me.布纹背景生成ToolStripMenuItem.Name = "布纹背景生成ToolStripMenuItem"
        Me.布纹背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.布纹背景生成ToolStripMenuItem.Text = "布纹背景生成"
        '
        '条纹背景生成ToolStripMenuItem
        '
        Me.条纹背景生成ToolStripMenuItem.Name = "条纹背景生成ToolStripMenuItem"
        Me.条纹背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.条纹背景生成ToolStripMenuItem.Text = "条纹背景生成"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(157, 6)
        '
        '多边形图片生成ToolStripMenuItem
        '
        Me.多边形图片生成ToolStripMenuItem.Name = "多边形图片生成ToolStripMenuItem"
        Me.多边形图片生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.多边形图片生成ToolStripMenuItem.Text = "多边形图片生成"
        '
        '多边形背景生成ToolStripMenuItem
        '
        Me.多边形背景生成ToolStripMenuItem.Name = "多边形背景生成ToolStripMenuItem"
        Me.多边形背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.多边形背景生成ToolStripMenuItem.Text = "多边形背景生成"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(181, 6)
        '
        '各种字典辞典
        '
        Me.各种字典辞典.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.爱词霸ToolStripMenuItem, Me.ToolStripSeparator11, Me.汉典网ToolStripMenuItem, Me.综合辞典ToolStripMenuItem, Me.新华字典ToolStripMenuItem, Me.成语词典ToolStripMenuItem})
        Me.各种字典辞典.Name = "各种字典辞典"
        Me.各种字典辞典.Size = New System.Drawing.Size(184, 22)
        Me.各种字典辞典.Text = "各种字典辞典"
        '
        '爱词霸ToolStripMenuItem
        '
        Me.爱词霸ToolStripMenuItem.Name = "爱词霸ToolStripMenuItem"
        Me.爱词霸ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.爱词霸ToolStripMenuItem.Text = "爱词霸"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(145, 6)
        '
        '汉典网ToolStripMenuItem
        '
        Me.汉典网ToolStripMenuItem.Name = "汉典网ToolStripMenuItem"
        Me.汉典网ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.汉典网ToolStripMenuItem.Text = "汉典网"
        '
        '综合辞典ToolStripMenuItem
        '
        Me.综合辞典ToolStripMenuItem.Name = "综合辞典ToolStripMenuItem"
        Me.综合辞典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.综合辞典ToolStripMenuItem.Text = "中华在线词典"
        '
        '新华字典ToolStripMenuItem
        '
        Me.新华字典ToolStripMenuItem.Name = "新华字典ToolStripMenuItem"
        Me.新华字典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.新华字典ToolStripMenuItem.Text = "新华字典"
        '
        '成语词典ToolStripMenuItem
        '
        Me.成语词典ToolStripMenuItem.Name = "成语词典ToolStripMenuItem"
        Me.成语词典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.成语词典ToolStripMenuItem.Text = "成语词典"
        '
        '格式转换及单位转换
        '
        Me.格式转换及单位转换.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PDF转换1ToolStripMenuItem, Me.PDF转换2ToolStripMenuItem1, Me.图片格式转换2ToolStripMenuItem1, Me.全能格式转换ToolStripMenuItem, Me.简繁体转换ToolStripMenuItem, Me.尺寸单位转换ToolStripMenuItem})
        Me.格式转换及单位转换.Name = "格式转换及单位转换"
        Me.格式转换及单位转换.Size = New System.Drawing.Size(184, 22)
        Me.格式转换及单位转换.Text = "格式转换及单位转换"
        '
        'PDF转换1ToolStripMenuItem
        '
        Me.PDF转换1ToolStripMenuItem.Name = "PDF转换1ToolStripMenuItem"
        Me.PDF转换1ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PDF转换1ToolStripMenuItem.Text = "PDF格式转换1"
        '
        'PDF转换2ToolStripMenuItem1
        '
        Me.PDF转换2ToolStripMenuItem1.Name = "PDF转换2ToolStripMenuItem1"
        Me.PDF转换2ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.PDF转换2ToolStripMenuItem1.Text = "PDF全能"
        '
        '图片格式转换2ToolStripMenuItem1
        '
        Me.图片格式转换2ToolStripMenuItem1.Name = "图片格式转换2ToolStripMenuItem1"
        Me.图片格式转换2ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.图片格式转换2ToolStripMenuItem1.Text = "图片格式转换"
        '
        '全能格式转换ToolStripMenuItem
        '
        Me.全能格式转换ToolStripMenuItem.Name = "全能格式转换ToolStripMenuItem"
        Me.全能格式转换ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.全能格式转换ToolStripMenuItem.Text = "全能格式转换"
        '
        '简繁体转换ToolStripMenuItem
        '
        Me.简繁体转换ToolStripMenuItem.Name = "简繁体转换ToolStripMenuItem"
        Me.简繁体转换ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.简繁体转换ToolStripMenuItem.Text = "简繁体转换"
        '
        '尺寸单位转换ToolStripMenuItem
        '
        Me.尺寸单位转换ToolStripMenuItem.Name = "尺寸单位转换ToolStripMenuItem"
        Me.尺寸单位转换ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.尺寸单位转换ToolStripMenuItem.Text = "尺寸单位转换"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(920, 12)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(30, 27)
        Me.WebBrowser1.TabIndex = 122
        Me.WebBrowser1.Url = New System.Uri("http://www.softportal.example/sgsearch/softhome/index.html", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'sosuoClick
        '
        Me.sosuoClick.AutoSize = True
        Me.sosuoClick.Location = New System.Drawing.Point(873, 62)
        Me.sosuoClick.Name = "sosuoClick"
        Me.sosuoClick.Size = New System.Drawing.Size(65, 12)
        Me.sosuoClick.TabIndex = 123
        Me.sosuoClick.Text = "sosuoClick"
        Me.sosuoClick.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(873, 45)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(65, 14)
        Me.Button4.TabIndex = 124
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'link1
        '
        Me.link1.AutoSize = True
        Me.link1.BackColor = System.Drawing.Color.Transparent
        Me.link1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link1.Location = New System.Drawing.Point(31, 227)
        Me.link1.Name = "link1"
        Me.link1.Size = New System.Drawing.Size(100, 20)
        Me.link1.TabIndex = 127
        Me.link1.Text = "● hao123导航"
        Me.link1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link2
        '
        Me.link2.AutoSize = True
        Me.link2.BackColor = System.Drawing.Color.Transparent
        Me.link2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link2.Location = New System.Drawing.Point(148, 227)
        Me.link2.Name = "link2"
        Me.link2.Size = New System.Drawing.Size(102, 20)
        Me.link2.TabIndex = 128
        Me.link2.Text = "● 360网址导航"
        Me.link2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link3
        '
        Me.link3.AutoSize = True
        Me.link3.BackColor = System.Drawing.Color.Transparent
        Me.link3.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link3.Location = New System.Drawing.Point(267, 227)
        Me.link3.Name = "link3"
        Me.link3.Size = New System.Drawing.Size(64, 20)
        Me.link3.TabIndex = 129
        Me.link3.Text = "● 昵图网"
        Me.link3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link4
        '
        Me.link4.AutoSize = True
        Me.link4.BackColor = System.Drawing.Color.Transparent
        Me.link4.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link4.Location = New System.Drawing.Point(384, 227)
        Me.link4.Name = "link4"
        Me.link4.Size = New System.Drawing.Size(64, 20)
        Me.link4.TabIndex = 130
        Me.link4.Text = "● 千图网"
        Me.link4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link8
        '
        Me.link8.AutoSize = True
        Me.link8.BackColor = System.Drawing.Color.Transparent
        Me.link8.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link8.Location = New System.Drawing.Point(384, 256)
        Me.link8.Name = "link8"
        Me.link8.Size = New System.Drawing.Size(81, 20)
        Me.link8.TabIndex = 134
        Me.link8.Text = "● Pinterest"
        Me.link8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link7
        '
        Me.link7.AutoSize = True
        Me.link7.BackColor = System.Drawing.Color.Transparent
        Me.link7.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link7.Location = New System.Drawing.Point(267, 256)
        Me.link7.Name = "link7"
        Me.link7.Size = New System.Drawing.Size(80, 20)
        Me.link7.TabIndex = 133
        Me.link7.Text = "● behance"
        Me.link7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link6
        '
        Me.link6.AutoSize = True
        Me.link6.BackColor = System.Drawing.Color.Transparent
        Me.link6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link6.Location = New System.Drawing.Point(148, 256)
        Me.link6.Name = "link6"
        Me.link6.Size = New System.Drawing.Size(78, 20)
        Me.link6.TabIndex = 132
        Me.link6.Text = "● 红动中国"
        Me.link6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link5
        '
        Me.link5.AutoSize = True
        Me.link5.BackColor = System.Drawing.Color.Transparent
        Me.link5.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.link5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link5.Location = New System.Drawing.Point(31, 256)
        Me.link5.Name = "link5"
        Me.link5.Size = New System.Drawing.Size(78, 20)
        Me.link5.TabIndex = 131
        Me.link5.Text = "● 视觉中国"
        Me.link5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.Menu
        Me.Label6.Location = New System.Drawing.Point(613, 329)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(323, 23)
        Me.Label6.TabIndex = 135
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '资源大全
        '
        Me.资源大全.AutoSize = True
        Me.资源大全.BackColor = System.Drawing.Color.Transparent
        Me.资源大全.Font = New System.Drawing.Font("微软雅黑", 9.5!)
        Me.资源大全.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.资源大全.Location = New System.Drawing.Point(359, 319)
        Me.资源大全.Name = "资源大全"
        Me.资源大全.Size = New System.Drawing.Size(61, 19)
        Me.资源大全.TabIndex = 136
        Me.资源大全.Text = "资源大全"
        '
        '在线工具
        '
        Me.在线工具.AutoSize = True
        Me.在线工具.BackColor = System.Drawing.Color.Transparent
        Me.在线工具.Font = New System.Drawing.Font("微软雅黑", 9.5!)
        Me.在线工具.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线工具.Location = New System.Drawing.Point(440, 319)
        Me.在线工具.Name = "在线工具"
        Me.在线工具.Size = New System.Drawing.Size(61, 19)
        Me.在线工具.TabIndex = 137
        Me.在线工具.Text = "在线工具"
        '
        '网址收藏
        '
        Me.网址收藏.AutoSize = True
        Me.网址收藏.BackColor = System.Drawing.Color.Transparent
        Me.网址收藏.Font = New System.Drawing.Font("微软雅黑", 9.5!)
        Me.网址收藏.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网址收藏.Location = New System.Drawing.Point(521, 319)
        Me.网址收藏.Name = "网址收藏"
        Me.网址收藏.Size = New System.Drawing.Size(61, 19)
        Me.网址收藏.TabIndex = 138
        Me.网址收藏.Text = "网址收藏"
        '
        'bgno
        '
        Me.bgno.AutoSize = True
        Me.bgno.ForeColor = System.Drawing.SystemColors.Control
        Me.bgno.Location = New System.Drawing.Point(880, 95)
        Me.bgno.Name = "bgno"
        Me.bgno.Size = New System.Drawing.Size(11, 12)
        Me.bgno.TabIndex = 139
        Me.bgno.Text = "0"
        Me.bgno.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(566, 3)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(337, 9)
        Me.ProgressBar1.TabIndex = 140
        Me.ProgressBar1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.mini
        Me.ClientSize = New System.Drawing.Size(948, 354)
        Me.ContextMenuStrip = Me.frmenu
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.bgno)
        Me.Controls.Add(Me.link8)
        Me.Controls.Add(Me.link7)
        Me.Controls.Add(Me.link6)
        Me.Controls.Add(Me.link5)
        Me.Controls.Add(Me.link4)
        Me.Controls.Add(Me.link3)
        Me.Controls.Add(Me.link2)
        Me.Controls.Add(Me.link1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.sosuoClick)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.mini)
        Me.Controls.Add(Me.sheguino)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.sosuotxt)
        Me.Controls.Add(Me.有道)
        Me.Controls.Add(Me.必应)
        Me.Controls.Add(Me.好搜)
        Me.Controls.Add(Me.百度)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.翻译)
        Me.Controls.Add(Me.文库)
        Me.Controls.Add(Me.网盘)
        Me.Controls.Add(Me.名博微信)
        Me.Controls.Add(Me.影视模板)
        Me.Controls.Add(Me.模型3D)
        Me.Controls.Add(Me.网页模板)
        Me.Controls.Add(Me.灵感)
        Me.Controls.Add(Me.图像)
        Me.Controls.Add(Me.材质贴图)
        Me.Controls.Add(Me.图标)
        Me.Controls.Add(Me.图库)
        Me.Controls.Add(Me.网页)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.notes)
        Me.Controls.Add(Me.网址收藏)
        Me.Controls.Add(Me.在线工具)
        Me.Controls.Add(Me.资源大全)
        Me.Controls.Add(Me.Label6)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.frmenu.ResumeLayout(False)
        Me.toolMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
