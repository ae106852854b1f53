' Runs navigation for a tabbed browser built on WinForms WebBrowser controls. WebBrowser1 is a
' shared WithEvents field that points at the browser of the tab being worked on. brows, search and
' closetab reset it through defbrowser before navigating, and they open a fresh tab through
' newpage when the current one already shows a page other than about:blank. DocumentCompleted
' fills in the window title, tab caption, address box and tab icon, and hooks the loaded
' document's mouse-down and unload events. Favicons are downloaded from the host's /favicon.ico
' once and then reused from an icon folder under the working directory.
Imports Microsoft.Win32
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the typed address through brows, so it loads in the current tab only if that tab is
    ''' blank, and otherwise in a new tab.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        brows(ComboBox1.Text)
    End Sub
    ''' <summary>
    ''' Because WebBrowser1 is WithEvents, reassigning it moves this Handles binding to the new
    ''' instance, so the Back button always tracks the browser WebBrowser1 currently holds.
    ''' </summary>
    Private Sub WebBrowser1_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.CanGoBackChanged

        If Not WebBrowser1.CanGoBack Then
            ToolStripButton2.Enabled = False
        Else
            ToolStripButton2.Enabled = True
        End If
    End Sub

    Private Sub WebBrowser1_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.CanGoForwardChanged

        If Not WebBrowser1.CanGoForward Then
            ToolStripButton3.Enabled = False
        Else
            ToolStripButton3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' wbcl is set to 1 only by webbrowser1_unload when the last remaining tab's browser is
    ''' disposed. That case rebuilds a browser through createwebbrowser and marks loading as
    ''' finished. Resetting to 0 makes any other disposal do nothing here.
    ''' </summary>
    Private Sub WebBrowser1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.Disposed
        If wbcl = 1 Then
            createwebbrowser()
            ToolStripProgressBar1.Visible = False
            TSlstatue.Text = "完成"
            wbcl = 0
        End If
    End Sub

    ''' <summary>
    ''' The handlers added below are attached to each newly completed document, since every
    ''' navigation replaces WebBrowser1.Document and its window.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim _tabpage As TabPage
        _tabpage = WebBrowser1.Parent
        Me.Text = WebBrowser1.DocumentTitle & "-NorvaRen alpha版本"
        ' Captions shorter than 20 characters are kept whole. Anything else is cut to its first 20
        ' characters plus "…", so a 20-character title also gets the ellipsis and a 25-character
        ' title loses its last 5.
        If WebBrowser1.DocumentTitle.Length < 20 Then
            WebBrowser1.Parent.Text = WebBrowser1.DocumentTitle
        Else
            WebBrowser1.Parent.Text = WebBrowser1.DocumentTitle.Substring(0, 20) & "…"
        End If
        AddHandler WebBrowser1.Document.MouseDown, AddressOf WebBrowser_mousedown
        ' With no title, the window caption set above falls back to the bare program name.
        If WebBrowser1.DocumentTitle = "" Then
            Me.Text = "NorvaRen alpha版本"
        End If
        ComboBox1.Text = WebBrowser1.Url.ToString
        ToolStripProgressBar1.Visible = False
        AddHandler WebBrowser1.Document.Window.Unload, AddressOf webbrowser1_unload
        ' A blank page takes image 0. Any other page gets its host's favicon, or image 0 when
        ' seticon receives "" from geturlicon.
        If ComboBox1.Text <> "about:blank" Then
            seticon(geturlicon(WebBrowser1.Url))
        Else
            _tabpage.ImageIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens the link under a middle click through brows. Only the element under the pointer and
    ''' its direct parent are checked for an A tag. t is a shared timestamp that is updated only
    ''' when a link is opened.
    ''' </summary>
    Private Sub WebBrowser_mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs)

        Dim span1 As TimeSpan, element As HtmlElement
        ' TimeSpan(1) is one tick (100 ns), so the gap test only rejects a second event at
        ' effectively the same instant as the last opened link.
        Dim span2 As New TimeSpan(1)
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Middle Then
            span1 = Now.Subtract(t)
            If span1 > span2 Then
                element = WebBrowser1.Document.GetElementFromPoint(e.ClientMousePosition)
                If element.TagName = "A" Then
                    brows(element.GetAttribute("href"))
                    t = Now
                ElseIf element.Parent.TagName = "A" Then
                    brows(element.Parent.GetAttribute("href"))
                    t = Now
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the local path of the favicon for url1's host, or "" when none can be had. A host H
    ''' is cached as H.ico in the icon folder, and any later page on H reuses that file without a
    ''' network request.
    ''' </summary>
    Private Function geturlicon(ByVal url1 As System.Uri) As String    '获取favicon
        Dim url As String = "http://" & url1.Host & "/favicon.ico"
        Dim icopath, filename As String
        Dim iconfile As String = ""
        Dim req As System.Net.HttpWebRequest
        Dim res As System.Net.HttpWebResponse
        Dim ico As System.Drawing.Image
        Dim reader As IO.Stream
        ' The folder must exist before ico.Save writes into it.
        If Not Directory.Exists(Environment.CurrentDirectory & "\icon\") Then
            Directory.CreateDirectory(Environment.CurrentDirectory & "\icon\")
        End If
        filename = url1.Host & ".ico"
        iconfile = Environment.CurrentDirectory & "\icon\" & filename
        If Not File.Exists(iconfile) Then     '没有此图标文件
            Try
                req = System.Net.WebRequest.Create(url)
                res = req.GetResponse
                ' A server that sends no length reports -1, which counts as no icon just like an
                ' empty body.
                If res.ContentLength > 0 Then
                    reader = res.GetResponseStream()
                    ' Image.FromStream throws ArgumentException when the body is not an image,
                    ' which lands in the ArgumentException branch and yields "".
                    ico = System.Drawing.Image.FromStream(reader)
                    ico.Save(iconfile, Imaging.ImageFormat.Icon)
                    reader.Close()
                    ico.Dispose()
                    icopath = iconfile
                Else
                    icopath = ""
                End If
            Catch ex As System.Net.WebException
                icopath = ""
            Catch ex As ArgumentException
                icopath = ""
            Catch ex As UriFormatException
                ' A page with no host, such as a local file, has no icon address.
                icopath = ""
            Finally
                If res IsNot Nothing Then res.Close()
            End Try
        Else
            icopath = iconfile
        End If
        Return icopath
    End Function
    ''' <summary>
    ''' Adds the icon file to ImageList1 and points the current browser's tab at it, using Count - 1
    ''' because the new image is always appended last. The Integer key 3 is converted to the string
    ''' key "3" for every image added.
    ''' </summary>
    Private Sub seticon(ByVal filename As String)
        If filename <> "" Then
            Dim key As Integer
            key = 3
            ImageList1.Images.Add(key, Image.FromFile(filename))
            TabControl1.TabPages(TabControl1.TabPages.IndexOf(WebBrowser1.Parent)).ImageIndex = ImageList1.Images.Count - 1
        Else
            TabControl1.TabPages(TabControl1.TabPages.IndexOf(WebBrowser1.Parent)).ImageIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Acts only once WebBrowser1 has no document. With more than one tab the tab is simply
    ''' removed. With the last tab, the browser is disposed with wbcl = 1 so WebBrowser1_Disposed
    ''' creates a replacement.
    ''' </summary>
    Private Sub webbrowser1_unload(ByVal sender As Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs)
        Dim tp As TabPage
        Dim tpc As Integer
        If (WebBrowser1.Document Is Nothing) Then
            tp = WebBrowser1.Parent
            ' tpc starts at 0 and becomes 1 only when another tab exists.
            If TabControl1.TabPages.Count > 1 Then tpc = 1
            If tpc <> 0 Then
                TabControl1.TabPages.Remove(tp)
            Else
                wbcl = 1
                WebBrowser1.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the progress bar for the load. DocumentCompleted hides it again.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) _
             Handles WebBrowser1.Navigating
        TSlstatue.Text = WebBrowser1.StatusText
        ToolStripProgressBar1.Visible = True
        WebBrowser1.ScrollBarsEnabled = True
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Only reachable while CanGoBackChanged has left this button enabled. The same holds for
        ' Forward below.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Close raises Form1_FormClosing, so the exit still goes through its confirmation.
        Me.Close()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        WebBrowser1.Stop()
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        WebBrowser1.GoHome()
    End Sub
    ''' <summary>
    ''' A Yes answer runs End, which terminates the whole process at once. A No answer cancels the
    ''' close and keeps the form open.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As Integer
        result = MsgBox("确定退出吗？", MsgBoxStyle.YesNo, "退出")
        If result = MsgBoxResult.Yes Then
            End
        Else
            e.Cancel = True
        End If

    End Sub
    Private Sub statuestextchange(ByVal text As String)
        TSlstatue.Text = text
    End Sub

    ''' <summary>
    ''' Opens a popup in a new tab. The new browser is registered as a browser and its automation
    ''' object is returned through the ByRef ppDisp, so the requested window loads there.
    ''' </summary>
    Private Sub newwindow2(ByRef ppDisp As Object, ByRef Cancel As Boolean)
        WebBrowser1 = newpage()
        DirectCast(WebBrowser1.ActiveXInstance, SHDocVw.IWebBrowser2).RegisterAsBrowser = True
        ppDisp = WebBrowser1.ActiveXInstance.Application
    End Sub
    Private Sub combobox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        ' Search runs on Enter, not on each keystroke.
        If e.KeyChar = ControlChars.Cr Then
            search(ComboBox2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Both tab-count branches do the same thing. A blank current tab is reused; otherwise newpage
    ''' runs first and defbrowser then reads whichever tab is selected. The query text is read from
    ''' ComboBox2 itself.
    ''' </summary>
    Private Sub search(ByVal a As String)
        Dim urlTemplate As String
        Dim searchUrl As String

        If TabControl1.TabCount > 1 Then
            If WebBrowser1.Url.ToString = "about:blank" Then
                WebBrowser1 = defbrowser()
            Else
                newpage()
                WebBrowser1 = defbrowser()
            End If
        Else
            If WebBrowser1.Url.ToString = "about:blank" Then
                WebBrowser1 = defbrowser()
            Else
                newpage()
                WebBrowser1 = defbrowser()
            End If
        End If

        ' When both engines are checked, the Google template wins because it is assigned last.
        If BaidToolStripMenuItem.Checked Then
            urlTemplate = "http://www.baidu.com/s?wd=%S"
        End If
        If GoogleToolStripMenuItem2.Checked Then
            urlTemplate = "http://www.google.com/search?hl=zh-CN&ie=gb2312&q=%S"
        End If
        ' Replace is case-sensitive, so only an upper-case %S is filled. The search text goes into
        ' the URL encoded in gb2312, the encoding the engines' addresses ask for.
        searchUrl = Replace(urlTemplate, "%S", Web.HttpUtility.UrlEncode(ComboBox2.Text, System.Text.Encoding.GetEncoding("gb2312")))
        WebBrowser1.Navigate(searchUrl)
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub Internet设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Internet设置ToolStripMenuItem.Click
        ' Opens the system Internet Options dialog on its first tab (index 0) through rundll32.
        Shell("rundll32.exe   shell32.dll,Control_RunDLL   inetcpl.cpl,,0", AppWinStyle.NormalFocus)
    End Sub

    Private Sub 删除浏览器记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除浏览器记录ToolStripMenuItem.Click
        Dim shelstring As String = "rundll32"
        ' Quoting the DLL path keeps a working directory containing spaces as one argument. The
        ' DLL is looked up in the current directory, not the program's folder.
        shelstring = shelstring & " " & """" & Environment.CurrentDirectory & "\AssistPurge.dll" & """" & ",RemoveHistoryDialog"
        Shell(shelstring, AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' The maximum is set before the value, so the bar's range is updated first.
        ToolStripProgressBar1.Maximum = e.MaximumProgress
        ' A download that is done reports -1, which is no value for the bar.
        If e.CurrentProgress >= 0 Then ToolStripProgressBar1.Value = e.CurrentProgress
    End Sub

    ''' <summary>
    ''' Assumes the browser is the first control on the selected tab. The implicit cast fails if any
    ''' other control comes first.
    ''' </summary>
    Private Function defbrowser() As WebBrowser
        Return TabControl1.SelectedTab.Controls(0)
    End Function

    ''' <summary>
    ''' Central entry for opening an address. A blank tab is reused; otherwise newpage opens another
    ''' tab, and the address goes to whatever WebBrowser1 holds after that call.
    ''' </summary>
    Private Sub brows(ByVal a As String)
        WebBrowser1 = defbrowser()
        If WebBrowser1.Url.ToString <> "about:blank" Then
            newpage()
        End If
        WebBrowser1.Navigate(a)
    End Sub
    ''' <summary>
    ''' Disposes the browser of the selected tab, then removes tab b. SelectedIndexChanged is then
    ''' run by hand. The last tab is never removed; it is blanked instead, so at least one tab
    ''' always stays open.
    ''' </summary>
    Private Sub closetab(ByVal b As TabPage)
        If TabControl1.TabCount > 1 Then
            Dim browser As WebBrowser = TabControl1.SelectedTab.Controls(0)
            browser.Dispose()
            TabControl1.TabPages.Remove(b)
            ' Mono raises no SelectedIndexChanged when the tab taking the closed one's place keeps
            ' its index, so the shown tab is followed here.
            TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
        Else
            WebBrowser1 = defbrowser()
            WebBrowser1.Navigate("about:blank")
        End If
    End Sub
    '********************************************************************************************
    '    google工具栏
    Private Sub GoogleDocToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleDocToolStripMenuItem.Click
        ' The shortcut menu items from here to the end each pass a fixed address to brows, so each
        ' follows the same reuse-or-new-tab rule.
        brows("http://doc.google.com")
    End Sub

    Private Sub GoogleNoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleNoteToolStripMenuItem.Click
        brows("http://www.google.com/notebook/?hl=zh-CN")
    End Sub

    Private Sub GoogleCalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleCalendarToolStripMenuItem.Click
        brows("http://www.google.com/calendar/render")
    End Sub

    Private Sub GmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GmailToolStripMenuItem.Click
        brows("http://mail.google.com")
    End Sub
    '——————————————————————————————————————————————————————————
    '郵箱     Begin
    Private Sub LivemailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LivemailToolStripMenuItem.Click
        ' Mail shortcuts: a blank current tab is reused, otherwise the site opens beside the
        ' existing pages.
        brows("http://mail.live.com")
    End Sub

    Private Sub Sina邮件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sina邮件ToolStripMenuItem.Click
        brows("http://mail.sina.com")
    End Sub

    Private Sub 网易邮箱ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 网易邮箱ToolStripMenuItem.Click
        brows("http://mail.163.com")
    End Sub
    '郵箱     End
    '————————————————————————————————————————————————————————––
    '聽音樂看頻道  Begin
    Private Sub 百度mp3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度mp3ToolStripMenuItem.Click
        ' Media and game shortcuts, routed through brows like the mail items.
        brows("http://mp3.baidu.com")
    End Sub


    Private Sub PpstreamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PpstreamToolStripMenuItem.Click
        brows("http://www.ppstream.com/tv_online.php")
    End Sub

    Private Sub PpliveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PpliveToolStripMenuItem.Click
        brows("http://www.pplive.com/zh-cn/play.html")
    End Sub
    Private Sub ＱＱToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ＱＱToolStripMenuItem.Click
        brows("http://qqgame.qq.com/")
    End Sub
    Private Sub PicasaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicasaToolStripMenuItem.Click
        brows("http://picasa.google.com/intl/zh-CN/")
    End Sub
    '聽音樂看頻道  end
    '————————————————————————————————————————————————————————––
    '维护  Begin
    Private Sub 访问主页ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles safe主页ToolStripMenuItem.Click
        ' Maintenance and security shortcuts start here. Note that this handler is bound to
        ' safe主页ToolStripMenuItem, not to the item its own name suggests.
        brows("http://www.360safe.com")
    End Sub

    Private Sub 访问论坛ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 访问论坛ToolStripMenuItem.Click
        brows("http://bbs.360safe.com/index.php")
    End Sub

    Private Sub 在线帮助ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线帮助ToolStripMenuItem.Click
        brows("http://www.360safe.com/help.html")
    End Sub

    Private Sub 金山ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 金山ToolStripMenuItem.Click
        brows("http://shadu.duba.net/")
    End Sub

    Private Sub 瑞星ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 瑞星ToolStripMenuItem.Click
        brows("http://online.rising.com.cn/free/index.htm")
    End Sub
    '在線掃描
    Private Sub 卡巴斯基ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 卡巴斯基ToolStripMenuItem.Click
        ' Online scanner and update pages, each opened through brows.
        brows("http://www.kaspersky.com.cn/webscanner/index.html")
    End Sub

    Private Sub LiveoncareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiveoncareToolStripMenuItem.Click
        brows("http://onecare.live.com/")
    End Sub

    Private Sub JottisMalwareScanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JottisMalwareScanToolStripMenuItem.Click
        brows("http://virusscan.jotti.org/")
    End Sub
    Private Sub ＰＣToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ＰＣToolStripMenuItem.Click
        brows("http://www.pcflank.com/")
    End Sub

    Private Sub MicrosoftupdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftupdateToolStripMenuItem.Click
        brows("http://update.microsoft.com/microsoftupdate/v6/muoptdefault.aspx?returnurl=http://update.microsoft.com/microsoftupdate&ln=zh-cn")
    End Sub

    Private Sub OfficeupdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeupdateToolStripMenuItem.Click
        brows("http://office.microsoft.com/search/redir.aspx?assetid=ES790020332052&CTT=96&Origin=CL100570422052")
    End Sub
    '在線網盤
    Private Sub GbaopanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GbaopanToolStripMenuItem.Click
        ' Online storage and web messenger shortcuts, ending the menu handlers.
        brows("http://www.gbaopan.com")
    End Sub

    Private Sub 永硕ＥToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 永硕ＥToolStripMenuItem.Click
        brows("http://www.ys168.com")
    End Sub

    Private Sub WEBQQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WEBQQToolStripMenuItem.Click
        brows("http://webqq.qq.com")
    End Sub

    Private Sub QQ主页ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QQ主页ToolStripMenuItem.Click
        brows("http://www.qq.com")
    End Sub

    Private Sub ＷＥＢToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ＷＥＢToolStripMenuItem.Click
        brows("http://webmessenger.msn.com/")
    End Sub

    Private Sub 主页ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 主页ToolStripMenuItem.Click
        brows("http://www.msn.com.cn")
    End Sub

End Class
