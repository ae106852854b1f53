Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LivemailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其他电邮ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sina邮件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 网易邮箱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiveoncareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LivesearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文字大小ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents largest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents larger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents middle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smaller As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smallest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 页面元素ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 显示图像ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 显示视频ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 播放背景声音ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 充许ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 允许执行ＪａｖａToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 不使用flashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents 插件管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插件免疫ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插件管理ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CtMStab As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 关闭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 刷新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全部刷新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 新建标签页ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents 奇虎ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 官方博客ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GPLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton

End Class
