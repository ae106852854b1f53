Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menustart = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线办公ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleDocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微软ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LivemailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.其他电邮ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sina邮件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网易邮箱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线娱乐ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线音乐ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度mp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线影音ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PpstreamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PpliveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线游戏ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ＱＱToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.我的相册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PicasaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.安全卫士ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.safe主页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.访问论坛ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全能助手windows优化王ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.访问主页ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.在线病毒扫描ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.金山ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.瑞星ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.卡巴斯基ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiveoncareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线文件安全校验ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JottisMalwareScanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线网络安全检查ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ＰＣToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SymantecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.系统更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftupdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeupdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线空间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GbaopanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.永硕ＥToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VDISKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ＱＱToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEBQQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QQ主页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ＷＥＢToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.主页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.雅虎ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.奇虎ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.搜搜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LivesearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新闻阅读ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Google新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新浪新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新华新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.国际新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国内新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.互联网国内ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.互联网国际ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网址ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新浪ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogspotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sohu博客ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LivespaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.添加到程序ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.整理程序ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.文字大小ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.largest = New System.Windows.Forms.ToolStripMenuItem()
        Me.larger = New System.Windows.Forms.ToolStripMenuItem()
        Me.middle = New System.Windows.Forms.ToolStripMenuItem()
        Me.smaller = New System.Windows.Forms.ToolStripMenuItem()
        Me.smallest = New System.Windows.Forms.ToolStripMenuItem()
        Me.编码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.页面元素ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示图像ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示视频ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.播放背景声音ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.充许ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.允许执行ＪａｖａToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.不使用flashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menufav = New System.Windows.Forms.ToolStripMenuItem()
        Me.添加到收藏夹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.整理收藏夹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除浏览器记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.弹出广告拦截ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.浮动广告拦截ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.页面元素黑名单过滤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.广告过滤设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ＤＢToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Internet设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插件管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插件免疫ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插件管理ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.快捷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Google搜索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度搜索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.添加到快捷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.整理快速启动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.官方博客ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GPLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CtMStab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.关闭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全部刷新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.新建标签页ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsearch = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BaidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.button2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.historylistmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSlstatue = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.button1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.button3 = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.CtMStab.SuspendLayout()
        Me.cmsearch.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menustart, Me.快捷ToolStripMenuItem, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(854, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menustart
        '
        Me.menustart.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem9, Me.menufav, Me.ToolStripMenuItem1, Me.ToolStripSeparator13, Me.退出ToolStripMenuItem})
        Me.menustart.Image = CType(resources.GetObject("menustart.Image"), System.Drawing.Image)
        Me.menustart.Name = "menustart"
        Me.menustart.Size = New System.Drawing.Size(73, 20)
        Me.menustart.Text = "开始(&S)"
        Me.menustart.ToolTipText = "用DB开始网络世界"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线办公ToolStripMenuItem, Me.在线娱乐ToolStripMenuItem, Me.我的相册ToolStripMenuItem, Me.ToolStripMenuItem5, Me.在线空间ToolStripMenuItem, Me.ToolStripMenuItem7, Me.ToolStripMenuItem6, Me.新闻阅读ToolStripMenuItem, Me.网址ToolStripMenuItem, Me.ToolStripSeparator1, Me.添加到程序ToolStripMenuItem, Me.整理程序ToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "所有程序(&P)"
        '
        '在线办公ToolStripMenuItem
        '
        Me.在线办公ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleToolStripMenuItem, Me.微软ToolStripMenuItem, Me.其他电邮ToolStripMenuItem})
        Me.在线办公ToolStripMenuItem.Name = "在线办公ToolStripMenuItem"
        Me.在线办公ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.在线办公ToolStripMenuItem.Text = "在线办公"
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleDocToolStripMenuItem, Me.GoogleNoteToolStripMenuItem, Me.GoogleCalendarToolStripMenuItem, Me.GmailToolStripMenuItem})
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        Me.GoogleToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.GoogleToolStripMenuItem.Text = "google"
        '
        'GoogleDocToolStripMenuItem
        '
        Me.GoogleDocToolStripMenuItem.Name = "GoogleDocToolStripMenuItem"
        Me.GoogleDocToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.GoogleDocToolStripMenuItem.Text = "google doc"
        '
        'GoogleNoteToolStripMenuItem
        '
        Me.GoogleNoteToolStripMenuItem.Name = "GoogleNoteToolStripMenuItem"
        Me.GoogleNoteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.GoogleNoteToolStripMenuItem.Text = "google note"
        '
        'GoogleCalendarToolStripMenuItem
        '
        Me.GoogleCalendarToolStripMenuItem.Name = "GoogleCalendarToolStripMenuItem"
        Me.GoogleCalendarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.GoogleCalendarToolStripMenuItem.Text = "google calendar"
        '
        'GmailToolStripMenuItem
        '
        Me.GmailToolStripMenuItem.Name = "GmailToolStripMenuItem"
        Me.GmailToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.GmailToolStripMenuItem.Text = "gmail"
        '
        '微软ToolStripMenuItem
        '
        Me.微软ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LivemailToolStripMenuItem})
        Me.微软ToolStripMenuItem.Name = "微软ToolStripMenuItem"
        Me.微软ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.微软ToolStripMenuItem.Text = "微软"
        '
        'LivemailToolStripMenuItem
        '
        Me.LivemailToolStripMenuItem.Name = "LivemailToolStripMenuItem"
        Me.LivemailToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.LivemailToolStripMenuItem.Text = "livemail"
        '
        '其他电邮ToolStripMenuItem
        '
        Me.其他电邮ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sina邮件ToolStripMenuItem, Me.网易邮箱ToolStripMenuItem})
        Me.其他电邮ToolStripMenuItem.Name = "其他电邮ToolStripMenuItem"
        Me.其他电邮ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.其他电邮ToolStripMenuItem.Text = "其他电邮"
        '
        'Sina邮件ToolStripMenuItem
        '
        Me.Sina邮件ToolStripMenuItem.Name = "Sina邮件ToolStripMenuItem"
        Me.Sina邮件ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.Sina邮件ToolStripMenuItem.Text = "sina邮件"
        '
        '网易邮箱ToolStripMenuItem
        '
        Me.网易邮箱ToolStripMenuItem.Name = "网易邮箱ToolStripMenuItem"
        Me.网易邮箱ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.网易邮箱ToolStripMenuItem.Text = "网易邮箱"
        '
        '在线娱乐ToolStripMenuItem
        '
        Me.在线娱乐ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线音乐ToolStripMenuItem, Me.在线影音ToolStripMenuItem, Me.在线游戏ToolStripMenuItem})
        Me.在线娱乐ToolStripMenuItem.Name = "在线娱乐ToolStripMenuItem"
        Me.在线娱乐ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.在线娱乐ToolStripMenuItem.Text = "在线娱乐"
        '
        '在线音乐ToolStripMenuItem
        '
        Me.在线音乐ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百度mp3ToolStripMenuItem})
        Me.在线音乐ToolStripMenuItem.Name = "在线音乐ToolStripMenuItem"
        Me.在线音乐ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.在线音乐ToolStripMenuItem.Text = "在线音乐"
        '
        '百度mp3ToolStripMenuItem
        '
        Me.百度mp3ToolStripMenuItem.Name = "百度mp3ToolStripMenuItem"
        Me.百度mp3ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.百度mp3ToolStripMenuItem.Text = "百度mp3"
        '
        '在线影音ToolStripMenuItem
        '
        Me.在线影音ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PpstreamToolStripMenuItem, Me.PpliveToolStripMenuItem})
        Me.在线影音ToolStripMenuItem.Name = "在线影音ToolStripMenuItem"
        Me.在线影音ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.在线影音ToolStripMenuItem.Text = "在线影音"
        '
        'PpstreamToolStripMenuItem
        '
        Me.PpstreamToolStripMenuItem.Name = "PpstreamToolStripMenuItem"
        Me.PpstreamToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.PpstreamToolStripMenuItem.Text = "ppstream"
        '
        'PpliveToolStripMenuItem
        '
        Me.PpliveToolStripMenuItem.Name = "PpliveToolStripMenuItem"
        Me.PpliveToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.PpliveToolStripMenuItem.Text = "pplive"
        '
        '在线游戏ToolStripMenuItem
        '
        Me.在线游戏ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ＱＱToolStripMenuItem})
        Me.在线游戏ToolStripMenuItem.Name = "在线游戏ToolStripMenuItem"
        Me.在线游戏ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.在线游戏ToolStripMenuItem.Text = "在线游戏"
        '
        'ＱＱToolStripMenuItem
        '
        Me.ＱＱToolStripMenuItem.Name = "ＱＱToolStripMenuItem"
        Me.ＱＱToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.ＱＱToolStripMenuItem.Text = "QQ游戏"
        '
        '我的相册ToolStripMenuItem
        '
        Me.我的相册ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PicasaToolStripMenuItem})
        Me.我的相册ToolStripMenuItem.Name = "我的相册ToolStripMenuItem"
        Me.我的相册ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.我的相册ToolStripMenuItem.Text = "我的相册"
        '
        'PicasaToolStripMenuItem
        '
        Me.PicasaToolStripMenuItem.Name = "PicasaToolStripMenuItem"
        Me.PicasaToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.PicasaToolStripMenuItem.Text = "picasa"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.安全卫士ToolStripMenuItem, Me.全能助手windows优化王ToolStripMenuItem, Me.ToolStripSeparator6, Me.在线病毒扫描ToolStripMenuItem, Me.在线文件安全校验ToolStripMenuItem, Me.在线网络安全检查ToolStripMenuItem, Me.ToolStripSeparator8, Me.系统更新ToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem5.Text = "在线安全"
        '
        '安全卫士ToolStripMenuItem
        '
        Me.安全卫士ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.safe主页ToolStripMenuItem, Me.访问论坛ToolStripMenuItem, Me.在线帮助ToolStripMenuItem})
        Me.安全卫士ToolStripMenuItem.Name = "安全卫士ToolStripMenuItem"
        Me.安全卫士ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.安全卫士ToolStripMenuItem.Text = "　360安全卫士"
        '
        'safe主页ToolStripMenuItem
        '
        Me.safe主页ToolStripMenuItem.Name = "safe主页ToolStripMenuItem"
        Me.safe主页ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.safe主页ToolStripMenuItem.Text = "访问主页"
        '
        '访问论坛ToolStripMenuItem
        '
        Me.访问论坛ToolStripMenuItem.Name = "访问论坛ToolStripMenuItem"
        Me.访问论坛ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.访问论坛ToolStripMenuItem.Text = "访问论坛"
        '
        '在线帮助ToolStripMenuItem
        '
        Me.在线帮助ToolStripMenuItem.Name = "在线帮助ToolStripMenuItem"
        Me.在线帮助ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.在线帮助ToolStripMenuItem.Text = "在线帮助"
        '
        '全能助手windows优化王ToolStripMenuItem
        '
        Me.全能助手windows优化王ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.访问主页ToolStripMenuItem1})
        Me.全能助手windows优化王ToolStripMenuItem.Name = "全能助手windows优化王ToolStripMenuItem"
        Me.全能助手windows优化王ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.全能助手windows优化王ToolStripMenuItem.Text = "全能助手windows优化王"
        '
        '访问主页ToolStripMenuItem1
        '
        Me.访问主页ToolStripMenuItem1.Name = "访问主页ToolStripMenuItem1"
        Me.访问主页ToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.访问主页ToolStripMenuItem1.Text = "访问主页"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(196, 6)
        '
        '在线病毒扫描ToolStripMenuItem
        '
        Me.在线病毒扫描ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.金山ToolStripMenuItem, Me.瑞星ToolStripMenuItem, Me.卡巴斯基ToolStripMenuItem, Me.LiveoncareToolStripMenuItem})
        Me.在线病毒扫描ToolStripMenuItem.Name = "在线病毒扫描ToolStripMenuItem"
        Me.在线病毒扫描ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.在线病毒扫描ToolStripMenuItem.Text = "在线病毒扫描"
        '
        '金山ToolStripMenuItem
        '
        Me.金山ToolStripMenuItem.Name = "金山ToolStripMenuItem"
        Me.金山ToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.金山ToolStripMenuItem.Text = "金山"
        '
        '瑞星ToolStripMenuItem
        '
        Me.瑞星ToolStripMenuItem.Name = "瑞星ToolStripMenuItem"
        Me.瑞星ToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.瑞星ToolStripMenuItem.Text = "瑞星"
        '
        '卡巴斯基ToolStripMenuItem
        '
        Me.卡巴斯基ToolStripMenuItem.Name = "卡巴斯基ToolStripMenuItem"
        Me.卡巴斯基ToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.卡巴斯基ToolStripMenuItem.Text = "卡巴斯基"
        '
        'LiveoncareToolStripMenuItem
        '
        Me.LiveoncareToolStripMenuItem.Name = "LiveoncareToolStripMenuItem"
        Me.LiveoncareToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.LiveoncareToolStripMenuItem.Text = "liveonecare"
        '
        '在线文件安全校验ToolStripMenuItem
        '
        Me.在线文件安全校验ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JottisMalwareScanToolStripMenuItem})
        Me.在线文件安全校验ToolStripMenuItem.Name = "在线文件安全校验ToolStripMenuItem"
        Me.在线文件安全校验ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.在线文件安全校验ToolStripMenuItem.Text = "在线文件安全扫描"
        '
        'JottisMalwareScanToolStripMenuItem
        '
        Me.JottisMalwareScanToolStripMenuItem.Name = "JottisMalwareScanToolStripMenuItem"
        Me.JottisMalwareScanToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.JottisMalwareScanToolStripMenuItem.Text = "Jotti's malware scan "
        '
        '在线网络安全检查ToolStripMenuItem
        '
        Me.在线网络安全检查ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ＰＣToolStripMenuItem, Me.SymantecToolStripMenuItem})
        Me.在线网络安全检查ToolStripMenuItem.Name = "在线网络安全检查ToolStripMenuItem"
        Me.在线网络安全检查ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.在线网络安全检查ToolStripMenuItem.Text = "在线网络安全检查"
        '
        'ＰＣToolStripMenuItem
        '
        Me.ＰＣToolStripMenuItem.Name = "ＰＣToolStripMenuItem"
        Me.ＰＣToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ＰＣToolStripMenuItem.Text = "PC Flank"
        '
        'SymantecToolStripMenuItem
        '
        Me.SymantecToolStripMenuItem.Name = "SymantecToolStripMenuItem"
        Me.SymantecToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SymantecToolStripMenuItem.Text = "symantec"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(196, 6)
        '
        '系统更新ToolStripMenuItem
        '
        Me.系统更新ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftupdateToolStripMenuItem, Me.OfficeupdateToolStripMenuItem})
        Me.系统更新ToolStripMenuItem.Name = "系统更新ToolStripMenuItem"
        Me.系统更新ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.系统更新ToolStripMenuItem.Text = "系统更新"
        '
        'MicrosoftupdateToolStripMenuItem
        '
        Me.MicrosoftupdateToolStripMenuItem.Name = "MicrosoftupdateToolStripMenuItem"
        Me.MicrosoftupdateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MicrosoftupdateToolStripMenuItem.Text = "microsoftupdate"
        '
        'OfficeupdateToolStripMenuItem
        '
        Me.OfficeupdateToolStripMenuItem.Name = "OfficeupdateToolStripMenuItem"
        Me.OfficeupdateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OfficeupdateToolStripMenuItem.Text = "officeupdate"
        '
        '在线空间ToolStripMenuItem
        '
        Me.在线空间ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GbaopanToolStripMenuItem, Me.永硕ＥToolStripMenuItem, Me.VDISKToolStripMenuItem})
        Me.在线空间ToolStripMenuItem.Name = "在线空间ToolStripMenuItem"
        Me.在线空间ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.在线空间ToolStripMenuItem.Text = "在线空间"
        '
        'GbaopanToolStripMenuItem
        '
        Me.GbaopanToolStripMenuItem.Name = "GbaopanToolStripMenuItem"
        Me.GbaopanToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.GbaopanToolStripMenuItem.Text = "G宝盘"
        '
        '永硕ＥToolStripMenuItem
        '
        Me.永硕ＥToolStripMenuItem.Name = "永硕ＥToolStripMenuItem"
        Me.永硕ＥToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.永硕ＥToolStripMenuItem.Text = "永硕E盘"
        '
        'VDISKToolStripMenuItem
        '
        Me.VDISKToolStripMenuItem.Name = "VDISKToolStripMenuItem"
        Me.VDISKToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.VDISKToolStripMenuItem.Text = "VDISK"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ＱＱToolStripMenuItem1, Me.MSNToolStripMenuItem})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem7.Text = "即时通讯"
        '
        'ＱＱToolStripMenuItem1
        '
        Me.ＱＱToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WEBQQToolStripMenuItem, Me.QQ主页ToolStripMenuItem})
        Me.ＱＱToolStripMenuItem1.Name = "ＱＱToolStripMenuItem1"
        Me.ＱＱToolStripMenuItem1.Size = New System.Drawing.Size(95, 22)
        Me.ＱＱToolStripMenuItem1.Text = "QQ"
        '
        'WEBQQToolStripMenuItem
        '
        Me.WEBQQToolStripMenuItem.Name = "WEBQQToolStripMenuItem"
        Me.WEBQQToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.WEBQQToolStripMenuItem.Text = "WEBQQ"
        '
        'QQ主页ToolStripMenuItem
        '
        Me.QQ主页ToolStripMenuItem.Name = "QQ主页ToolStripMenuItem"
        Me.QQ主页ToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.QQ主页ToolStripMenuItem.Text = "QQ主页"
        '
        'MSNToolStripMenuItem
        '
        Me.MSNToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ＷＥＢToolStripMenuItem, Me.主页ToolStripMenuItem})
        Me.MSNToolStripMenuItem.Name = "MSNToolStripMenuItem"
        Me.MSNToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.MSNToolStripMenuItem.Text = "MSN"
        '
        'ＷＥＢToolStripMenuItem
        '
        Me.ＷＥＢToolStripMenuItem.Name = "ＷＥＢToolStripMenuItem"
        Me.ＷＥＢToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ＷＥＢToolStripMenuItem.Text = "WEBMSN"
        '
        '主页ToolStripMenuItem
        '
        Me.主页ToolStripMenuItem.Name = "主页ToolStripMenuItem"
        Me.主页ToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.主页ToolStripMenuItem.Text = "主页"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleToolStripMenuItem1, Me.百度ToolStripMenuItem, Me.雅虎ToolStripMenuItem, Me.奇虎ToolStripMenuItem, Me.搜搜ToolStripMenuItem, Me.LivesearchToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem6.Text = "搜索引擎"
        '
        'GoogleToolStripMenuItem1
        '
        Me.GoogleToolStripMenuItem1.Name = "GoogleToolStripMenuItem1"
        Me.GoogleToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.GoogleToolStripMenuItem1.Text = "google"
        '
        '百度ToolStripMenuItem
        '
        Me.百度ToolStripMenuItem.Name = "百度ToolStripMenuItem"
        Me.百度ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.百度ToolStripMenuItem.Text = "百度"
        '
        '雅虎ToolStripMenuItem
        '
        Me.雅虎ToolStripMenuItem.Name = "雅虎ToolStripMenuItem"
        Me.雅虎ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.雅虎ToolStripMenuItem.Text = "雅虎"
        '
        '奇虎ToolStripMenuItem
        '
        Me.奇虎ToolStripMenuItem.Name = "奇虎ToolStripMenuItem"
        Me.奇虎ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.奇虎ToolStripMenuItem.Text = "奇虎"
        '
        '搜搜ToolStripMenuItem
        '
        Me.搜搜ToolStripMenuItem.Name = "搜搜ToolStripMenuItem"
        Me.搜搜ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.搜搜ToolStripMenuItem.Text = "搜搜"
        '
        'LivesearchToolStripMenuItem
        '
        Me.LivesearchToolStripMenuItem.Name = "LivesearchToolStripMenuItem"
        Me.LivesearchToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.LivesearchToolStripMenuItem.Text = "livesearch"
        '
        '新闻阅读ToolStripMenuItem
        '
        Me.新闻阅读ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百度新闻ToolStripMenuItem, Me.Google新闻ToolStripMenuItem, Me.新浪新闻ToolStripMenuItem, Me.新华新闻ToolStripMenuItem, Me.ToolStripSeparator4, Me.RSSToolStripMenuItem})
        Me.新闻阅读ToolStripMenuItem.Name = "新闻阅读ToolStripMenuItem"
        Me.新闻阅读ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.新闻阅读ToolStripMenuItem.Text = "新闻阅读"
        '
        '百度新闻ToolStripMenuItem
        '
        Me.百度新闻ToolStripMenuItem.Name = "百度新闻ToolStripMenuItem"
        Me.百度新闻ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.百度新闻ToolStripMenuItem.Text = "百度新闻"
        '
        'Google新闻ToolStripMenuItem
        '
        Me.Google新闻ToolStripMenuItem.Name = "Google新闻ToolStripMenuItem"
        Me.Google新闻ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.Google新闻ToolStripMenuItem.Text = "google新闻"
        '
        '新浪新闻ToolStripMenuItem
        '
        Me.新浪新闻ToolStripMenuItem.Name = "新浪新闻ToolStripMenuItem"
        Me.新浪新闻ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.新浪新闻ToolStripMenuItem.Text = "新浪新闻"
        '
        '新华新闻ToolStripMenuItem
        '
        Me.新华新闻ToolStripMenuItem.Name = "新华新闻ToolStripMenuItem"
        Me.新华新闻ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.新华新闻ToolStripMenuItem.Text = "新华新闻"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(127, 6)
        '
        'RSSToolStripMenuItem
        '
        Me.RSSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.国际新闻ToolStripMenuItem, Me.国内新闻ToolStripMenuItem, Me.ToolStripSeparator5, Me.互联网国内ToolStripMenuItem, Me.互联网国际ToolStripMenuItem})
        Me.RSSToolStripMenuItem.Enabled = False
        Me.RSSToolStripMenuItem.Name = "RSSToolStripMenuItem"
        Me.RSSToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.RSSToolStripMenuItem.Text = "RSS"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Enabled = False
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem3.Text = "综合新闻"
        '
        '国际新闻ToolStripMenuItem
        '
        Me.国际新闻ToolStripMenuItem.Enabled = False
        Me.国际新闻ToolStripMenuItem.Name = "国际新闻ToolStripMenuItem"
        Me.国际新闻ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.国际新闻ToolStripMenuItem.Text = "国际新闻"
        '
        '国内新闻ToolStripMenuItem
        '
        Me.国内新闻ToolStripMenuItem.Enabled = False
        Me.国内新闻ToolStripMenuItem.Name = "国内新闻ToolStripMenuItem"
        Me.国内新闻ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.国内新闻ToolStripMenuItem.Text = "国内新闻"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(141, 6)
        '
        '互联网国内ToolStripMenuItem
        '
        Me.互联网国内ToolStripMenuItem.Enabled = False
        Me.互联网国内ToolStripMenuItem.Name = "互联网国内ToolStripMenuItem"
        Me.互联网国内ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.互联网国内ToolStripMenuItem.Text = "互联网—国内"
        '
        '互联网国际ToolStripMenuItem
        '
        Me.互联网国际ToolStripMenuItem.Enabled = False
        Me.互联网国际ToolStripMenuItem.Name = "互联网国际ToolStripMenuItem"
        Me.互联网国际ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.互联网国际ToolStripMenuItem.Text = "互联网—国际"
        '
        '网址ToolStripMenuItem
        '
        Me.网址ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新浪ToolStripMenuItem, Me.BlogspotToolStripMenuItem, Me.Sohu博客ToolStripMenuItem, Me.LivespaceToolStripMenuItem})
        Me.网址ToolStripMenuItem.Name = "网址ToolStripMenuItem"
        Me.网址ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.网址ToolStripMenuItem.Text = "网志"
        '
        '新浪ToolStripMenuItem
        '
        Me.新浪ToolStripMenuItem.Name = "新浪ToolStripMenuItem"
        Me.新浪ToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.新浪ToolStripMenuItem.Text = "新浪blog"
        '
        'BlogspotToolStripMenuItem
        '
        Me.BlogspotToolStripMenuItem.Name = "BlogspotToolStripMenuItem"
        Me.BlogspotToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.BlogspotToolStripMenuItem.Text = "blogspot"
        '
        'Sohu博客ToolStripMenuItem
        '
        Me.Sohu博客ToolStripMenuItem.Name = "Sohu博客ToolStripMenuItem"
        Me.Sohu博客ToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.Sohu博客ToolStripMenuItem.Text = "sohu博客"
        '
        'LivespaceToolStripMenuItem
        '
        Me.LivespaceToolStripMenuItem.Name = "LivespaceToolStripMenuItem"
        Me.LivespaceToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.LivespaceToolStripMenuItem.Text = "livespace"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(164, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        '添加到程序ToolStripMenuItem
        '
        Me.添加到程序ToolStripMenuItem.Enabled = False
        Me.添加到程序ToolStripMenuItem.Name = "添加到程序ToolStripMenuItem"
        Me.添加到程序ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.添加到程序ToolStripMenuItem.Text = "添加到程序列表…"
        Me.添加到程序ToolStripMenuItem.Visible = False
        '
        '整理程序ToolStripMenuItem
        '
        Me.整理程序ToolStripMenuItem.Enabled = False
        Me.整理程序ToolStripMenuItem.Name = "整理程序ToolStripMenuItem"
        Me.整理程序ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.整理程序ToolStripMenuItem.Text = "整理程序列表…"
        Me.整理程序ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文字大小ToolStripMenuItem, Me.编码ToolStripMenuItem, Me.页面元素ToolStripMenuItem})
        Me.ToolStripMenuItem9.Enabled = False
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem9.Text = "查看"
        Me.ToolStripMenuItem9.Visible = False
        '
        '文字大小ToolStripMenuItem
        '
        Me.文字大小ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.largest, Me.larger, Me.middle, Me.smaller, Me.smallest})
        Me.文字大小ToolStripMenuItem.Name = "文字大小ToolStripMenuItem"
        Me.文字大小ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.文字大小ToolStripMenuItem.Text = "文字大小"
        '
        'largest
        '
        Me.largest.Name = "largest"
        Me.largest.Size = New System.Drawing.Size(98, 22)
        Me.largest.Text = "最大"
        '
        'larger
        '
        Me.larger.Name = "larger"
        Me.larger.Size = New System.Drawing.Size(98, 22)
        Me.larger.Text = "较大"
        '
        'middle
        '
        Me.middle.Name = "middle"
        Me.middle.Size = New System.Drawing.Size(98, 22)
        Me.middle.Text = "中等"
        '
        'smaller
        '
        Me.smaller.Name = "smaller"
        Me.smaller.Size = New System.Drawing.Size(98, 22)
        Me.smaller.Text = "较小"
        '
        'smallest
        '
        Me.smallest.Name = "smallest"
        Me.smallest.Size = New System.Drawing.Size(98, 22)
        Me.smallest.Text = "最小"
        '
        '编码ToolStripMenuItem
        '
        Me.编码ToolStripMenuItem.Name = "编码ToolStripMenuItem"
        Me.编码ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.编码ToolStripMenuItem.Text = "编码"
        '
        '页面元素ToolStripMenuItem
        '
        Me.页面元素ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示图像ToolStripMenuItem, Me.显示视频ToolStripMenuItem, Me.播放背景声音ToolStripMenuItem, Me.充许ToolStripMenuItem, Me.允许执行ＪａｖａToolStripMenuItem, Me.ToolStripSeparator12, Me.不使用flashToolStripMenuItem})
        Me.页面元素ToolStripMenuItem.Enabled = False
        Me.页面元素ToolStripMenuItem.Name = "页面元素ToolStripMenuItem"
        Me.页面元素ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.页面元素ToolStripMenuItem.Text = "页面元素"
        '
        '显示图像ToolStripMenuItem
        '
        Me.显示图像ToolStripMenuItem.Checked = True
        Me.显示图像ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.显示图像ToolStripMenuItem.Name = "显示图像ToolStripMenuItem"
        Me.显示图像ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.显示图像ToolStripMenuItem.Text = "显示图像"
        '
        '显示视频ToolStripMenuItem
        '
        Me.显示视频ToolStripMenuItem.Name = "显示视频ToolStripMenuItem"
        Me.显示视频ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.显示视频ToolStripMenuItem.Text = "显示视频"
        '
        '播放背景声音ToolStripMenuItem
        '
        Me.播放背景声音ToolStripMenuItem.Name = "播放背景声音ToolStripMenuItem"
        Me.播放背景声音ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.播放背景声音ToolStripMenuItem.Text = "播放背景声音"
        '
        '充许ToolStripMenuItem
        '
        Me.充许ToolStripMenuItem.Name = "充许ToolStripMenuItem"
        Me.充许ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.充许ToolStripMenuItem.Text = "允许执行脚本"
        '
        '允许执行ＪａｖａToolStripMenuItem
        '
        Me.允许执行ＪａｖａToolStripMenuItem.Name = "允许执行ＪａｖａToolStripMenuItem"
        Me.允许执行ＪａｖａToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.允许执行ＪａｖａToolStripMenuItem.Text = "允许执行java小程序"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(176, 6)
        '
        '不使用flashToolStripMenuItem
        '
        Me.不使用flashToolStripMenuItem.Name = "不使用flashToolStripMenuItem"
        Me.不使用flashToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.不使用flashToolStripMenuItem.Text = "不使用flash"
        '
        'menufav
        '
        Me.menufav.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加到收藏夹ToolStripMenuItem, Me.整理收藏夹ToolStripMenuItem, Me.ToolStripSeparator3})
        Me.menufav.Name = "menufav"
        Me.menufav.Size = New System.Drawing.Size(152, 22)
        Me.menufav.Text = "我的收藏夹"
        '
        '添加到收藏夹ToolStripMenuItem
        '
        Me.添加到收藏夹ToolStripMenuItem.Name = "添加到收藏夹ToolStripMenuItem"
        Me.添加到收藏夹ToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.添加到收藏夹ToolStripMenuItem.Text = "添加到收藏夹…"
        '
        '整理收藏夹ToolStripMenuItem
        '
        Me.整理收藏夹ToolStripMenuItem.Name = "整理收藏夹ToolStripMenuItem"
        Me.整理收藏夹ToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.整理收藏夹ToolStripMenuItem.Text = "整理收藏夹…"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(152, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除浏览器记录ToolStripMenuItem, Me.ToolStripMenuItem4, Me.设置ToolStripMenuItem, Me.插件管理ToolStripMenuItem, Me.查找ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "工具"
        '
        '删除浏览器记录ToolStripMenuItem
        '
        Me.删除浏览器记录ToolStripMenuItem.Name = "删除浏览器记录ToolStripMenuItem"
        Me.删除浏览器记录ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.删除浏览器记录ToolStripMenuItem.Text = "删除浏览器记录(&D)…"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.弹出广告拦截ToolStripMenuItem, Me.浮动广告拦截ToolStripMenuItem, Me.页面元素黑名单过滤ToolStripMenuItem, Me.ToolStripSeparator2, Me.广告过滤设置ToolStripMenuItem})
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem4.Text = "广告拦截"
        Me.ToolStripMenuItem4.Visible = False
        '
        '弹出广告拦截ToolStripMenuItem
        '
        Me.弹出广告拦截ToolStripMenuItem.Checked = True
        Me.弹出广告拦截ToolStripMenuItem.CheckOnClick = True
        Me.弹出广告拦截ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.弹出广告拦截ToolStripMenuItem.Enabled = False
        Me.弹出广告拦截ToolStripMenuItem.Name = "弹出广告拦截ToolStripMenuItem"
        Me.弹出广告拦截ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.弹出广告拦截ToolStripMenuItem.Text = "弹出广告拦截"
        '
        '浮动广告拦截ToolStripMenuItem
        '
        Me.浮动广告拦截ToolStripMenuItem.Checked = True
        Me.浮动广告拦截ToolStripMenuItem.CheckOnClick = True
        Me.浮动广告拦截ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.浮动广告拦截ToolStripMenuItem.Enabled = False
        Me.浮动广告拦截ToolStripMenuItem.Name = "浮动广告拦截ToolStripMenuItem"
        Me.浮动广告拦截ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.浮动广告拦截ToolStripMenuItem.Text = "浮动广告拦截"
        '
        '页面元素黑名单过滤ToolStripMenuItem
        '
        Me.页面元素黑名单过滤ToolStripMenuItem.CheckOnClick = True
        Me.页面元素黑名单过滤ToolStripMenuItem.Enabled = False
        Me.页面元素黑名单过滤ToolStripMenuItem.Name = "页面元素黑名单过滤ToolStripMenuItem"
        Me.页面元素黑名单过滤ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.页面元素黑名单过滤ToolStripMenuItem.Text = "页面元素黑名单过滤"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        '广告过滤设置ToolStripMenuItem
        '
        Me.广告过滤设置ToolStripMenuItem.Enabled = False
        Me.广告过滤设置ToolStripMenuItem.Name = "广告过滤设置ToolStripMenuItem"
        Me.广告过滤设置ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.广告过滤设置ToolStripMenuItem.Text = "广告过滤设置"
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ＤＢToolStripMenuItem, Me.Internet设置ToolStripMenuItem})
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        'ＤＢToolStripMenuItem
        '
        Me.ＤＢToolStripMenuItem.Enabled = False
        Me.ＤＢToolStripMenuItem.Name = "ＤＢToolStripMenuItem"
        Me.ＤＢToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ＤＢToolStripMenuItem.Text = "DB设置"
        Me.ＤＢToolStripMenuItem.Visible = False
        '
        'Internet设置ToolStripMenuItem
        '
        Me.Internet设置ToolStripMenuItem.Name = "Internet设置ToolStripMenuItem"
        Me.Internet设置ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.Internet设置ToolStripMenuItem.Text = "internet设置"
        '
        '插件管理ToolStripMenuItem
        '
        Me.插件管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.插件免疫ToolStripMenuItem, Me.插件管理ToolStripMenuItem1})
        Me.插件管理ToolStripMenuItem.Enabled = False
        Me.插件管理ToolStripMenuItem.Name = "插件管理ToolStripMenuItem"
        Me.插件管理ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.插件管理ToolStripMenuItem.Text = "插件管理"
        Me.插件管理ToolStripMenuItem.Visible = False
        '
        '插件免疫ToolStripMenuItem
        '
        Me.插件免疫ToolStripMenuItem.Name = "插件免疫ToolStripMenuItem"
        Me.插件免疫ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.插件免疫ToolStripMenuItem.Text = "插件免疫…"
        '
        '插件管理ToolStripMenuItem1
        '
        Me.插件管理ToolStripMenuItem1.Enabled = False
        Me.插件管理ToolStripMenuItem1.Name = "插件管理ToolStripMenuItem1"
        Me.插件管理ToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.插件管理ToolStripMenuItem1.Text = "插件管理…"
        '
        '查找ToolStripMenuItem
        '
        Me.查找ToolStripMenuItem.Name = "查找ToolStripMenuItem"
        Me.查找ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.查找ToolStripMenuItem.Text = "查找…"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(149, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.退出ToolStripMenuItem.Text = "退出(&X)"
        '
        '快捷ToolStripMenuItem
        '
        Me.快捷ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Google搜索ToolStripMenuItem, Me.百度搜索ToolStripMenuItem, Me.ToolStripSeparator7, Me.添加到快捷ToolStripMenuItem, Me.整理快速启动ToolStripMenuItem})
        Me.快捷ToolStripMenuItem.Name = "快捷ToolStripMenuItem"
        Me.快捷ToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.快捷ToolStripMenuItem.Text = "快速启动"
        '
        'Google搜索ToolStripMenuItem
        '
        Me.Google搜索ToolStripMenuItem.Name = "Google搜索ToolStripMenuItem"
        Me.Google搜索ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Google搜索ToolStripMenuItem.Text = "google搜索"
        '
        '百度搜索ToolStripMenuItem
        '
        Me.百度搜索ToolStripMenuItem.Name = "百度搜索ToolStripMenuItem"
        Me.百度搜索ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.百度搜索ToolStripMenuItem.Text = "百度搜索"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(173, 6)
        Me.ToolStripSeparator7.Visible = False
        '
        '添加到快捷ToolStripMenuItem
        '
        Me.添加到快捷ToolStripMenuItem.Enabled = False
        Me.添加到快捷ToolStripMenuItem.Name = "添加到快捷ToolStripMenuItem"
        Me.添加到快捷ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.添加到快捷ToolStripMenuItem.Text = "添加到快速启动……"
        Me.添加到快捷ToolStripMenuItem.Visible = False
        '
        '整理快速启动ToolStripMenuItem
        '
        Me.整理快速启动ToolStripMenuItem.Enabled = False
        Me.整理快速启动ToolStripMenuItem.Name = "整理快速启动ToolStripMenuItem"
        Me.整理快速启动ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.整理快速启动ToolStripMenuItem.Text = "整理快速启动……"
        Me.整理快速启动ToolStripMenuItem.Visible = False
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于ToolStripMenuItem, Me.ToolStripSeparator16, Me.官方博客ToolStripMenuItem, Me.ToolStripMenuItem8, Me.GPLToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.帮助ToolStripMenuItem.Text = "帮助(&H)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.关于ToolStripMenuItem.Text = "关于norvaren(&A)…"
        Me.关于ToolStripMenuItem.ToolTipText = "关于这个软件"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(170, 6)
        '
        '官方博客ToolStripMenuItem
        '
        Me.官方博客ToolStripMenuItem.Name = "官方博客ToolStripMenuItem"
        Me.官方博客ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.官方博客ToolStripMenuItem.Text = "官方博客"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(173, 22)
        Me.ToolStripMenuItem8.Text = "下载地址"
        '
        'GPLToolStripMenuItem
        '
        Me.GPLToolStripMenuItem.Name = "GPLToolStripMenuItem"
        Me.GPLToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.GPLToolStripMenuItem.Text = "About GPL"
        '
        'CtMStab
        '
        Me.CtMStab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关闭ToolStripMenuItem, Me.ToolStripSeparator15, Me.刷新ToolStripMenuItem, Me.全部刷新ToolStripMenuItem, Me.ToolStripMenuItem11, Me.新建标签页ToolStripMenuItem1})
        Me.CtMStab.Name = "CtMStab"
        Me.CtMStab.Size = New System.Drawing.Size(136, 104)
        '
        '关闭ToolStripMenuItem
        '
        Me.关闭ToolStripMenuItem.Name = "关闭ToolStripMenuItem"
        Me.关闭ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.关闭ToolStripMenuItem.Text = "关闭(&C)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(132, 6)
        '
        '刷新ToolStripMenuItem
        '
        Me.刷新ToolStripMenuItem.Name = "刷新ToolStripMenuItem"
        Me.刷新ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.刷新ToolStripMenuItem.Text = "刷新(&R)"
        '
        '全部刷新ToolStripMenuItem
        '
        Me.全部刷新ToolStripMenuItem.Name = "全部刷新ToolStripMenuItem"
        Me.全部刷新ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.全部刷新ToolStripMenuItem.Text = "全部刷新(&L)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(132, 6)
        '
        '新建标签页ToolStripMenuItem1
        '
        Me.新建标签页ToolStripMenuItem1.Name = "新建标签页ToolStripMenuItem1"
        Me.新建标签页ToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.新建标签页ToolStripMenuItem1.Text = "新建标签页"
        '
        'cmsearch
        '
        Me.cmsearch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaidToolStripMenuItem, Me.GoogleToolStripMenuItem2})
        Me.cmsearch.Name = "cmsearch"
        Me.cmsearch.OwnerItem = Me.button2
        Me.cmsearch.Size = New System.Drawing.Size(107, 48)
        '
        'BaidToolStripMenuItem
        '
        Me.BaidToolStripMenuItem.CheckOnClick = True
        Me.BaidToolStripMenuItem.Name = "BaidToolStripMenuItem"
        Me.BaidToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.BaidToolStripMenuItem.Text = "百度"
        '
        'GoogleToolStripMenuItem2
        '
        Me.GoogleToolStripMenuItem2.CheckOnClick = True
        Me.GoogleToolStripMenuItem2.Name = "GoogleToolStripMenuItem2"
        Me.GoogleToolStripMenuItem2.Size = New System.Drawing.Size(106, 22)
        Me.GoogleToolStripMenuItem2.Text = "google"
        '
        'button2
        '
        Me.button2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.button2.DropDown = Me.cmsearch
        Me.button2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(13, 22)
        Me.button2.Text = "ToolStripDropDownButton1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.ContextMenuStrip = Me.CtMStab
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(7, 104)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(847, 350)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(839, 323)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(833, 317)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("about:blank", System.UriKind.Absolute)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "sdlr.gif")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton2.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton2.Text = "后退"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton3.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton3.Text = "前进"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton4.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton4.Text = "刷新"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton8.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton8.Text = "停止"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton5.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton5.Text = "主页"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton7.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripButton7.Text = "退出"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator10, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator17, Me.ToolStripButton5, Me.ToolStripButton1, Me.ToolStripSeparator11, Me.ToolStripButton7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(854, 52)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDown = Me.historylistmenu
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ToolStripButton1.Size = New System.Drawing.Size(78, 49)
        Me.ToolStripButton1.Text = "历史记录"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.Visible = False
        '
        'historylistmenu
        '
        Me.historylistmenu.Name = "historylistmenu"
        Me.historylistmenu.OwnerItem = Me.ToolStripButton1
        Me.historylistmenu.Size = New System.Drawing.Size(61, 4)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 52)
        '
        'TSlstatue
        '
        Me.TSlstatue.AutoSize = False
        Me.TSlstatue.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TSlstatue.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.TSlstatue.Name = "TSlstatue"
        Me.TSlstatue.Size = New System.Drawing.Size(500, 17)
        Me.TSlstatue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSlstatue, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 453)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(854, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(20, 17)
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ComboBox1, Me.button1, Me.ToolStripSeparator9, Me.button2, Me.ComboBox2, Me.button3})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 76)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(854, 25)
        Me.ToolStrip2.TabIndex = 18
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("隶书", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripLabel1.Text = "地址"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(300, 25)
        '
        'button1
        '
        Me.button1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.button1.Image = CType(resources.GetObject("button1.Image"), System.Drawing.Image)
        Me.button1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(23, 22)
        Me.button1.Text = "转到"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ComboBox2
        '
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 25)
        '
        'button3
        '
        Me.button3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.button3.Image = CType(resources.GetObject("button3.Image"), System.Drawing.Image)
        Me.button3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(23, 22)
        Me.button3.Text = "搜索"
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Enabled = False
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(-4, 104)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(12, 347)
        Me.Button4.TabIndex = 20
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.ContextMenuStrip = Me.CtMStab
        Me.Panel1.Location = New System.Drawing.Point(12, 104)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(842, 20)
        Me.Panel1.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 475)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Form1"
        Me.Text = "NorvaRen 生日和圣诞专版"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.CtMStab.ResumeLayout(False)
        Me.cmsearch.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
