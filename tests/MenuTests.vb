''' <summary>
''' Tests that drive the main window's menus with PerformClick and check what each one causes. Each
''' site shortcut must put its address in the address box and leave one tab per shortcut. The two
''' system-settings items are checked through lines appended to rundll32.log, which Logged polls
''' until they appear. Each way of leaving must show a prompt titled 退出 that keeps the window open
''' when answered No. The clear dialog must return OK or Cancel from its two buttons and from
''' Escape.
''' </summary>
Public Class MenuTests
    Inherits WindowTest

    <Test>
    Public Sub SiteShortcutsOpenTheirAddresses()
        ' Maps each menu item to the exact address it must produce; the final check expects
        ' exactly one tab per entry, so adding an item here also raises the expected tab count.
        Dim shortcuts As New Dictionary(Of ToolStripMenuItem, String) From {
            {form.GoogleDocToolStripMenuItem, "http://doc.google.com/"},
            {form.GoogleNoteToolStripMenuItem, "http://www.google.com/notebook/?hl=zh-CN"},
            {form.GoogleCalendarToolStripMenuItem, "http://www.google.com/calendar/render"},
            {form.GmailToolStripMenuItem, "http://mail.google.com/"},
            {form.百度mp3ToolStripMenuItem, "http://mp3.baidu.com/"},
            {form.PpstreamToolStripMenuItem, "http://www.ppstream.com/tv_online.php"},
            {form.PpliveToolStripMenuItem, "http://www.pplive.com/zh-cn/play.html"},
            {form.ＱＱToolStripMenuItem, "http://qqgame.qq.com/"},
            {form.PicasaToolStripMenuItem, "http://picasa.google.com/intl/zh-CN/"},
            {form.GbaopanToolStripMenuItem, "http://www.gbaopan.com/"},
            {form.永硕ＥToolStripMenuItem, "http://www.ys168.com/"},
            {form.百度新闻ToolStripMenuItem, "http://news.baidu.com/"},
            {form.Google新闻ToolStripMenuItem, "http://news.google.com/"},
            {form.新浪新闻ToolStripMenuItem, "http://news.sina.com.cn/"},
            {form.新华新闻ToolStripMenuItem, "http://www.xinhuanet.com/"},
            {form.新浪ToolStripMenuItem, "http://blog.sina.com/"},
            {form.BlogspotToolStripMenuItem, "https://www.blogger.com/"},
            {form.Sohu博客ToolStripMenuItem, "http://blog.sohu.com/"},
            {form.LivespaceToolStripMenuItem, "http://spaces.live.com/"},
            {form.Google搜索ToolStripMenuItem, "http://www.google.com/"},
            {form.百度搜索ToolStripMenuItem, "http://www.baidu.com/"},
            {form.官方博客ToolStripMenuItem, "http://blog.example/official"},
            {form.ToolStripMenuItem8, "http://down1.tech.sina.com.cn/download/down_contents/1191686400/37038.shtml"},
            {form.GPLToolStripMenuItem, "http://blog.example/gpl"}}
        For Each shortcut In shortcuts
            shortcut.Key.PerformClick()
            ' The item's own text is the failure message, so a mismatch names the menu entry that
            ' broke.
            Assert.AreEqual(shortcut.Value, form.ComboBox1.Text, shortcut.Key.Text)
        Next
        ' Runs only after every click, so it checks the total, not that each click opened its own
        ' tab.
        Assert.AreEqual(shortcuts.Count, form.TabControl1.TabCount)
    End Sub

    ''' <summary>
    ''' Polls because the launched process writes the log on its own schedule.
    ''' </summary>
    Private Shared Function Logged(ByVal lines As Integer) As String()
        Dim log As String() = {}
        ' Up to 100 reads 100 ms apart, about ten seconds in all, re-reading the whole file each
        ' time.
        For tries As Integer = 1 To 100
            If File.Exists("rundll32.log") Then log = File.ReadAllLines("rundll32.log")
            ' Stops as soon as the log holds at least the wanted number of lines; after a timeout
            ' the shorter log, or an empty array if the file never appeared, is returned so the
            ' assertion shows what was written.
            If log.Length >= lines Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return log
    End Function

    <Test>
    Public Sub InternetSettingsAndHistoryCleanerRunRundll32()
        ' Starts from no log so the line counts passed to Logged refer only to this test's two
        ' clicks.
        File.Delete("rundll32.log")
        form.Internet设置ToolStripMenuItem.PerformClick()
        Assert.AreEqual({"shell32.dll,Control_RunDLL inetcpl.cpl,,0"}, Logged(1))
        form.删除浏览器记录ToolStripMenuItem.PerformClick()
        ' The second click must append a second line; the path is built from the current
        ' directory, so the test depends on the working directory.
        Assert.AreEqual(Environment.CurrentDirectory & "\AssistPurge.dll,RemoveHistoryDialog", Logged(2).Last())
    End Sub

    <Test>
    Public Sub LeavingAsksAndNoKeepsTheWindowOpen()
        ' The toolbar button, the menu item and a direct Close call must all go through the same
        ' prompt.
        Dim leave As Action() = {Sub() form.ToolStripButton7.PerformClick(), Sub() form.退出ToolStripMenuItem.PerformClick(), Sub() form.Close()}
        For Each way As Action In leave
            Dim prompt As Form = WithDialog(way, Sub(d) d.DialogResult = DialogResult.No)
            Assert.AreEqual("退出", prompt.Text)
            ' The window staying visible after No is what shows the close was cancelled each time.
            Assert.IsTrue(form.Visible)
        Next
    End Sub

    <TestCase("立即清理记录", DialogResult.OK)>
    <TestCase("取消", DialogResult.Cancel)>
    <TestCase("Escape", DialogResult.Cancel)>
    Public Sub ClearDialogAnswers(ByVal key As String, ByVal answer As DialogResult)
        Using clear As New cleardlg
            Dim result As DialogResult
            ' ShowDialog blocks, so the key is pressed in the callback while the dialog is open,
            ' and the result is captured for the check below.
            WithDialog(Sub() result = clear.ShowDialog(form),
                       Sub(d)
                           Select Case key
                               Case "立即清理记录" : clear.OK_Button.PerformClick()
                               Case "取消" : clear.Cancel_Button.PerformClick()
                               ' Escape goes through Form's non-public ProcessDialogKey by
                               ' reflection, the path a real key press takes, and the case expects
                               ' Cancel from it.
                               Case Else : GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(clear, New Object() {Keys.Escape})
                           End Select
                       End Sub)
            Assert.AreEqual(answer, result)
        End Using
    End Sub
End Class
