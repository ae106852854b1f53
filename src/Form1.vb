' Declares the main window's controls as fields: a menu strip with nested items, two tool strips
' holding buttons, drop-down buttons, labels and combo boxes, a status strip with labels and a
' progress bar, two context menus, an image list, a panel and one ordinary button. Almost all are
' declared WithEvents, so any method whose Handles clause names one of these fields receives its
' events. Two private fields hold the browser and click state described at their declarations. Two
' Declare statements import Windows functions for reading INI values and opening the favorites
' organizer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Not declared WithEvents, so no Handles clause can name it, and it is typed as the IContainer
    ''' interface rather than a concrete container class.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents binds handlers to the field rather than to one object: assigning a new MenuStrip
    ''' here detaches Handles-bound handlers from the old instance and attaches them to the new one,
    ''' and the same holds for every WithEvents field below.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menustart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menufav As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Identifiers containing Chinese characters are legal VB names; renaming one means renaming
    ''' every Handles clause and reference that uses it.
    ''' </summary>
    Friend WithEvents 删除浏览器记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线办公ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleDocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleNoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新闻阅读ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Google新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新浪新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新华新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国际新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国内新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 互联网国内ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 互联网国际ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线娱乐ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线音乐ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度mp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线影音ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PpstreamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PpliveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线游戏ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ＱＱToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我的相册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PicasaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线空间ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GbaopanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 永硕ＥToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 网址ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新浪ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogspotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sohu博客ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LivespaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加到收藏夹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 整理收藏夹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ＤＢToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Internet设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSlstatue As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A ToolStripProgressBar is a ToolStripItem, so it shows only when placed in a
    ''' ToolStrip-derived container such as a StatusStrip.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents VDISKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An ImageList draws nothing itself; controls show its images by index or key.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A ContextMenuStrip appears only when assigned to a control's ContextMenuStrip property or
    ''' shown explicitly; the two items declared next are typed for such a menu.
    ''' </summary>
    Friend WithEvents cmsearch As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BaidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents button1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' ToolStripComboBox hosts a ComboBox inside a tool strip, and its entries and typed text are
    ''' read through its Items and Text properties.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents button2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 查找ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents button3 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Button4 is a plain Windows Forms Button, not a ToolStrip item, so it must sit in a control
    ''' container such as the form or Panel1 rather than on a strip.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Despite its name, ToolStripButton1 is a ToolStripDropDownButton, so a click opens its
    ''' drop-down items as well as raising Click.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Like cmsearch, this menu shows only when assigned to a control or opened explicitly.
    ''' </summary>
    Friend WithEvents historylistmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' 1 while webbrowser1_unload disposes the browser of the only tab, so that
    ''' WebBrowser1_Disposed puts a new one in its place.
    ''' </summary>
    Private wbcl As Integer
    ''' <summary>
    ''' The time a middle-click last opened a link; Date's minimum value until then.
    ''' </summary>
    Private t As Date

    ''' <summary>
    ''' Win32 ANSI INI reader: it copies the value of key lpKeyName in section lpApplicationName of
    ''' file lpFileName into lpReturnedString, or copies lpDefault when the key is absent, and
    ''' returns the character count without the terminating null. The caller must pass a string
    ''' already at least nSize characters long, for example Space(255) with nSize 255, and cut it to
    ''' the returned length; a result of 254 with that buffer means the value was truncated.
    ''' </summary>
    Public Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Shell export that opens the Organize Favorites dialog, owned by the window hWnd and rooted
    ''' at the folder path lpszRootFolder.
    ''' </summary>
    Public Declare Function DoOrganizeFavDlg Lib "shdocvw" (ByVal hWnd As IntPtr, ByVal lpszRootFolder As String) As Integer
End Class
