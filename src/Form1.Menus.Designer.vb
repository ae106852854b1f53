Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 添加到程序ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 整理程序ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 弹出广告拦截ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 浮动广告拦截ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 页面元素黑名单过滤ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 广告过滤设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 安全卫士ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全能助手windows优化王ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 在线病毒扫描ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 金山ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 瑞星ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 卡巴斯基ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线文件安全校验ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents safe主页ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 访问论坛ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 访问主页ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JottisMalwareScanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线网络安全检查ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ＰＣToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymantecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 雅虎ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 搜搜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ＱＱToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEBQQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QQ主页ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ＷＥＢToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 主页ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 快捷ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Google搜索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度搜索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 添加到快捷ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 整理快速启动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftupdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeupdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 微软ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
