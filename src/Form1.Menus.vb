' Handlers for the menus, toolbar and tab strip of a tabbed browser form. Most menu items pass a
' fixed address to brows, and the address box and search button pass typed text to brows and
' search. Tab handlers find the clicked tab by testing each GetTabRect rectangle, then select it
' and call closetab. Switching tabs repoints the shared WebBrowser1 field, the window title and
' the address box. The Favorites menu is rebuilt by refreshfav, which re-adds the fixed items and
' then calls fav; fav and the recursive fav1 walk the user's Favorites folder and read each .url
' shortcut's address and icon through geturl and geticon.
Imports System.Reflection
Imports SHDocVw 'dll com添加引用，COM,找到shdocvw.dll,添加引用，在项目的引用添加shdocvw
Imports System.IO
Imports System.Net
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "搜索引擎"
    Private Sub GoogleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem1.Click
        brows("http://www.google.com")
    End Sub

    Private Sub 百度ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度ToolStripMenuItem.Click
        brows("http://www.baidu.com")
    End Sub

    Private Sub 雅虎ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 雅虎ToolStripMenuItem.Click
        brows("http://www.yahoo.com")
    End Sub

    Private Sub 奇虎ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 奇虎ToolStripMenuItem.Click
        brows("http://www.qihoo.com")
    End Sub

    Private Sub 搜搜ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 搜搜ToolStripMenuItem.Click
        brows("http://www.soso.com")
    End Sub

    Private Sub LivesearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LivesearchToolStripMenuItem.Click
        brows("http://search.live.com")
    End Sub

#End Region

#Region "新闻"
    Private Sub 百度新闻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度新闻ToolStripMenuItem.Click
        brows("http://news.baidu.com")
    End Sub

    Private Sub Google新闻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Google新闻ToolStripMenuItem.Click
        brows("http://news.google.com/")

    End Sub

    Private Sub 新浪新闻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新浪新闻ToolStripMenuItem.Click
        brows("http://news.sina.com.cn/")
    End Sub
    Private Sub 新华新闻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新华新闻ToolStripMenuItem.Click
        brows("http://www.xinhuanet.com/")
    End Sub
#End Region

    Private Sub 新浪ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新浪ToolStripMenuItem.Click
        brows("http://blog.sina.com")
    End Sub
    Private Sub BlogspotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogspotToolStripMenuItem.Click
        brows("https://www.blogger.com/")
    End Sub
    Private Sub Sohu博客ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sohu博客ToolStripMenuItem.Click
        brows("http://blog.sohu.com/")
    End Sub

    Private Sub LivespaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LivespaceToolStripMenuItem.Click
        brows("http://spaces.live.com/")
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 刷新ToolStripMenuItem.Click
        defbrowser()
        WebBrowser1.Refresh()
    End Sub
    '全部刷新

    Private Sub 全部刷新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全部刷新ToolStripMenuItem.Click
        ' This visits every tab page and assumes the first control on each page is a WebBrowser;
        ' DirectCast throws InvalidCastException if it is anything else.
        For i As Integer = 0 To TabControl1.TabCount - 1
            Dim web As System.Windows.Forms.WebBrowser = DirectCast(TabControl1.TabPages(i).Controls(0), System.Windows.Forms.WebBrowser)
            web.Refresh()
        Next


    End Sub

    Private Sub 新建标签页ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建标签页ToolStripMenuItem1.Click

        newpage()
    End Sub

    Private Sub 官方博客ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 官方博客ToolStripMenuItem.Click


        brows("http://blog.example/official")

    End Sub

    Private Sub GPLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GPLToolStripMenuItem.Click
        brows("http://blog.example/gpl")

    End Sub

    ''' <summary>
    ''' Only the tab whose header rectangle contains the click point is closed. Selecting it first
    ''' raises SelectedIndexChanged when it was not already selected, which repoints WebBrowser1
    ''' before closetab runs.
    ''' </summary>
    Private Sub TabControl1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDoubleClick

        For i As Integer = 0 To TabControl1.TabPages.Count - 1
            Dim r As Rectangle = TabControl1.GetTabRect(i)
            If r.Contains(e.X, e.Y) Then
                Dim tp As TabPage = TabControl1.TabPages(i)
                TabControl1.SelectedTab = tp
                closetab(tp)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' This uses the same hit test as the double-click handler but only for the middle button, so a
    ''' middle click on a tab header closes that tab.
    ''' </summary>
    Private Sub TabControl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            For i As Integer = 0 To TabControl1.TabPages.Count - 1
                Dim r As Rectangle = TabControl1.GetTabRect(i)
                If r.Contains(e.X, e.Y) Then
                    Dim tp As TabPage = TabControl1.TabPages(i)
                    TabControl1.SelectedTab = tp
                    closetab(tp)
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        '当窗体标题没有时，显示默认标题

        If Not TabControl1.SelectedTab.Text = "" Then
            ' A tab titled "News" gives the window title "News-NorvaRen alpha版本"; a tab with empty
            ' text gets the bare suffix.
            Me.Text = TabControl1.SelectedTab.Text & "-NorvaRen alpha版本"
        Else
            Me.Text = "NorvaRen alpha版本"
        End If
        '改变选定窗体的tab时，改变要使用的webbrowser
        WebBrowser1 = TabControl1.SelectedTab.Controls(0)

        '改变选定窗体的tab时，改变地址栏的地址为当前地址
        If Not WebBrowser1.Document.Url.ToString = "" Then
            ' The address box follows the newly selected tab's document address.
            ComboBox1.Text = WebBrowser1.Document.Url.ToString
        Else
            ComboBox1.Text = ""
        End If
        ''解决当一个tab都没有时当前web为空
        If TabControl1.TabCount < 1 Then
            newpage()
        End If
        ' This final assignment replaces the browser taken from the selected tab with whatever
        ' defbrowser returns, so defbrowser decides which browser later commands act on.
        WebBrowser1 = defbrowser()
    End Sub
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub


#Region "设置字体大小"
    ''' <summary>
    ''' The five size items map largest to smallest onto zoom levels 4 down to 0, and each item
    ''' refreshes the page after the change.
    ''' </summary>
    Private Sub largest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles largest.Click
        fontsize(4)
        WebBrowser1.Refresh()
    End Sub
    Private Sub larger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles larger.Click

        fontsize(3)
        WebBrowser1.Refresh()
    End Sub
    Private Sub middle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles middle.Click
        fontsize(2)
        WebBrowser1.Refresh()
    End Sub

    Private Sub smaller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smaller.Click
        fontsize(1)
        WebBrowser1.Refresh()
    End Sub

    Private Sub smallest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smallest.Click
        fontsize(0)
        WebBrowser1.Refresh()
    End Sub

    ''' <summary>
    ''' This sends the OLE zoom command through the browser's underlying COM object. It passes the
    ''' level as both the input and output argument, and DONTPROMPTUSER applies it without a dialog.
    ''' </summary>
    Private Sub fontsize(ByRef a As Integer)


        Dim p As SHDocVw.WebBrowser = WebBrowser1.ActiveXInstance
        p.ExecWB(SHDocVw.OLECMDID.OLECMDID_ZOOM, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_DONTPROMPTUSER, a, a)
    End Sub
#End Region

    Private Sub Google搜索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Google搜索ToolStripMenuItem.Click
        brows("http://www.google.com")

    End Sub

    Private Sub 百度搜索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度搜索ToolStripMenuItem.Click
        brows("http://www.baidu.com")

    End Sub

    Private Sub 整理收藏夹ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整理收藏夹ToolStripMenuItem.Click
        ' The organize dialog can rename, move or delete shortcuts, so the menu is rebuilt
        ' afterwards to match the folder.
        orderfav()
        refreshfav()
    End Sub
    '重新刷新收藏夹菜单
    Private Sub refreshfav()
        ' Clear removes the fixed items too, so "add", "organize" and the separator are put back
        ' in that order before the folder entries are appended.
        menufav.DropDownItems.Clear()
        menufav.DropDownItems.Add(添加到收藏夹ToolStripMenuItem)
        menufav.DropDownItems.Add(整理收藏夹ToolStripMenuItem)
        menufav.DropDownItems.Add(ToolStripSeparator3)
        fav()
    End Sub
    '读取收藏夹到菜单
    Private Sub fav()
        ' Subfolders are added before shortcut files, so folders appear above links in the menu.
        Dim mydir As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        For Each dir As String In Directory.GetDirectories(mydir)
            Dim mi As New ToolStripMenuItem
            ' The text after the last backslash becomes the label, so "...\Favorites\News" gives
            ' "News". The full path goes into Tag for fav1 to enumerate.
            Dim dn As String = dir.Substring(dir.LastIndexOf("\") + 1)
            mi.Text = dn
            mi.Tag = dir
            menufav.DropDownItems.Add(mi)
            Dim thisExe2 As Assembly
            Dim file2 As String
            Dim img As System.Drawing.Image
            ' The embedded folder image is loaded again from the assembly for every top-level
            ' folder.
            thisExe2 = System.Reflection.Assembly.GetExecutingAssembly()
            file2 = "NorvaRen.sc.jpg"
            Dim stream2 As System.IO.Stream = thisExe2.GetManifestResourceStream(file2)
            img = System.Drawing.Image.FromStream(stream2)
            mi.Image = img
            ' This fills the folder item's submenu, including nested folders, before the next
            ' top-level folder is handled.
            fav1(mi)
        Next
        For Each fl As String In Directory.GetFiles(mydir)
            ' The text after the last dot is compared case-sensitively, so "Site.url" is listed
            ' but "Site.URL" is skipped.
            If fl.Substring(fl.LastIndexOf(".") + 1) = "url" Then
                Dim mi As New ToolStripMenuItem
                ' "Example.url" gives the label "Example". Replace removes every ".url" in the
                ' name, not only the trailing one.
                mi.Text = fl.Substring(fl.LastIndexOf("\") + 1).Replace(".url", "")
                mi.Tag = fl
                menufav.DropDownItems.Add(mi)
                Dim url As String = geturl(fl)
                ' The shortcut's address is kept in ToolTipText because mi_click reads it back
                ' from there to navigate.
                mi.ToolTipText = url
                mi.Name = mi.Text
                Dim ico As String = geticon(fl)
                ' An empty result from geticon means no usable cached icon, so the embedded file
                ' image is used instead.
                If ico = "" Then
                    Dim thisExe As System.Reflection.Assembly
                    Dim file As String
                    Dim img As System.Drawing.Image
                    thisExe = System.Reflection.Assembly.GetExecutingAssembly()
                    file = "NorvaRen.wj.jpg"
                    Dim stream As System.IO.Stream = thisExe.GetManifestResourceStream(file)
                    img = System.Drawing.Image.FromStream(stream)
                    mi.Image = img
                Else : mi.Image = Image.FromFile(ico)
                End If

                ' Only shortcut items get a click handler; folder items just open their submenus.
                AddHandler mi.Click, AddressOf mi_click
            End If

        Next

    End Sub

    ''' <summary>
    ''' This mirrors fav for one submenu: mi1.Tag holds the folder path, and each subfolder
    ''' recurses, so the depth follows the folder nesting. Subfolder items here get no image.
    ''' </summary>
    Private Sub fav1(ByVal mi1 As ToolStripMenuItem)
        For Each dir As String In Directory.GetDirectories(mi1.Tag.ToString)
            Dim mi As New ToolStripMenuItem
            Dim dn As String = dir.Substring(dir.LastIndexOf("\") + 1)
            mi.Text = dn
            mi.Tag = dir
            mi1.DropDownItems.Add(mi)
            fav1(mi)
        Next
        For Each fl As String In Directory.GetFiles(mi1.Tag.ToString)
            If fl.Substring(fl.LastIndexOf(".") + 1) = "url" Then
                Dim mi As New ToolStripMenuItem
                mi.Text = fl.Substring(fl.LastIndexOf("\") + 1).Replace(".url", "")
                mi.Tag = fl
                mi1.DropDownItems.Add(mi)
                Dim ico As String = geticon(fl)
                If ico = "" Then
                    Dim thisExe As System.Reflection.Assembly
                    Dim file As String
                    Dim img As System.Drawing.Image
                    thisExe = System.Reflection.Assembly.GetExecutingAssembly()
                    file = "NorvaRen.wj.jpg"
                    Dim stream As System.IO.Stream = thisExe.GetManifestResourceStream(file)
                    img = System.Drawing.Image.FromStream(stream)
                    mi.Image = img
                Else
                    mi.Image = Image.FromFile(ico)

                End If
                mi.ToolTipText = geturl(fl)
                mi.Name = mi.Text

                AddHandler mi.Click, AddressOf mi_click
            End If

        Next
    End Sub
    ''' <summary>
    ''' The sender is the clicked shortcut item, and its tooltip holds the address that geturl
    ''' filled in.
    ''' </summary>
    Private Sub mi_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        brows(mi.ToolTipText)
    End Sub
    ''' <summary>
    ''' A .url shortcut is an INI-style file, so the url key of its [InternetShortcut] section is
    ''' read with the Win32 profile-string API.
    ''' </summary>
    Private Function geturl(ByVal a As String) As String
        Dim url As String = New String(ControlChars.NullChar, 255)
        GetPrivateProfileString("InternetShortcut", "url", "", url, 255, a)
        ' GetPrivateProfileString writes a null-terminated value into the 255-character buffer of
        ' nulls, so cutting before the first null leaves just the value. An 11-character URL
        ' puts the first null at position 12, and Left keeps 11. A missing key writes the ""
        ' default, so the first null is at position 1 and the result is "".
        url = Microsoft.VisualBasic.Left(url, InStr(url, ControlChars.NullChar) - 1)
        Return url
    End Function

    Private Function geticon(ByVal a As String) As String
        Dim b As String = ""
        Dim c As String = ""
        Dim iconfile As String = New String(ControlChars.NullChar, 255)
        GetPrivateProfileString("InternetShortcut", "IconFile", "", iconfile, 255, a)
        ' This trims the same way as geturl: the IconFile value ends at the first null, and a
        ' missing key yields "".
        iconfile = Microsoft.VisualBasic.Left(iconfile, InStr(iconfile, ControlChars.NullChar) - 1)
        b = iconfile

        Dim iconUri As Uri
        If Not b = "" Then iconUri = New Uri(b)
        ' The icon cache folder is created whenever this runs, even when the shortcut has no
        ' IconFile.
        If Directory.Exists(Environment.CurrentDirectory & "\icon\") = False Then
            Directory.CreateDirectory(Environment.CurrentDirectory & "\icon\")
        End If
        If Not b = "" Then
            Dim h As String = iconUri.Host
            Dim t As String = h & ".ico"
            c = Environment.CurrentDirectory & "\icon\" & t

            If System.IO.File.Exists(c) = False Then

                ' A local icon path gives a file request, not an HTTP one.
                Dim request As WebRequest = WebRequest.Create(b)

                Dim response As WebResponse
                Try

                    response = request.GetResponse()
                Catch

                    ' If the request fails, "" is returned, so the caller shows the embedded
                    ' image.
                    Return ""
                End Try
                Dim stream As IO.Stream = response.GetResponseStream()
                ' Only image content types are decoded and saved in icon format. Any other
                ' response leaves no cache file, and "" is returned.
                If response.ContentType.StartsWith("image") Then
                    Dim img As Image = Image.FromStream(stream)
                    img.Save(c, System.Drawing.Imaging.ImageFormat.Icon)
                    stream.Close()
                    img.Dispose()

                Else : c = ""
                End If
                response.Close()
            End If
        Else : c = ""
        End If
        Return c

    End Function
    ''' <summary>
    ''' The current page's address and title go to the shell's Add Favorite call; a blank page is
    ''' never offered.
    ''' </summary>
    Private Sub addtofav()
        Dim favobj As New SHDocVw.ShellUIHelper()

        If WebBrowser1.Url.ToString <> "about:blank" Then
            favobj.AddFavorite(WebBrowser1.Url.ToString, WebBrowser1.Document.Title)
        End If
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub 添加到收藏夹ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加到收藏夹ToolStripMenuItem.Click

        addtofav()
        ' The menu is rebuilt so that a newly saved shortcut shows up at once.
        refreshfav()
    End Sub

    Private Sub orderfav()

        Dim selectDirectory As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.Favorites))

        ' The organize-favorites dialog is opened with the form's handle as owner and the
        ' Favorites folder path as the root.
        DoOrganizeFavDlg(Me.Handle, selectDirectory.ToString)

    End Sub

    Private Sub VDISKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VDISKToolStripMenuItem.Click
        brows("http://www.vdisk.cn/www/")
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        brows("http://down1.tech.sina.com.cn/download/down_contents/1191686400/37038.shtml")
    End Sub

    Private Sub BaidToolStripMenuItem_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaidToolStripMenuItem.CheckStateChanged
        ' Checking Baidu unchecks every other item in cmsearch, so the search menu acts like a
        ' radio group. button2's image and tooltip change to show the chosen engine. Unchecking
        ' the others raises their handlers too, but those do nothing because their items are no
        ' longer checked.
        If BaidToolStripMenuItem.Checked = True Then
            For i As Integer = 0 To cmsearch.Items.Count - 1
                If Not i = cmsearch.Items.IndexOf(BaidToolStripMenuItem) Then
                    Dim mi As ToolStripMenuItem = CType(cmsearch.Items(i), ToolStripMenuItem)
                    mi.Checked = False
                    button2.Image = BaidToolStripMenuItem.Image
                    button2.ToolTipText = "用百度搜索"
                End If

            Next
        End If
    End Sub

    Private Sub GoogleToolStripMenuItem2_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem2.CheckStateChanged
        ' This is the same exclusive-check pattern for Google.
        If GoogleToolStripMenuItem2.Checked = True Then
            For i As Integer = 0 To cmsearch.Items.Count - 1
                If Not i = cmsearch.Items.IndexOf(GoogleToolStripMenuItem2) Then
                    Dim mi As ToolStripMenuItem = CType(cmsearch.Items(i), ToolStripMenuItem)
                    mi.Checked = False
                    button2.Image = GoogleToolStripMenuItem2.Image
                    button2.ToolTipText = "用google搜索"
                End If

            Next
        End If
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Pressing Enter in the address box passes the typed text to brows.
        If e.KeyCode = Keys.Enter Then

            brows(ComboBox1.Text)


        End If
    End Sub

    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        ' The search box text goes to search; the checked engine in cmsearch is shown on button2.
        search(ComboBox2.Text)
    End Sub

    Private Sub GoogleToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem2.Click
        ' Setting Checked raises CheckStateChanged, and that handler unchecks the other engines.
        GoogleToolStripMenuItem2.Checked = True
    End Sub

    Private Sub BaidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaidToolStripMenuItem.Click
        ' Setting Checked raises CheckStateChanged, and that handler unchecks the other engines.
        BaidToolStripMenuItem.Checked = True
    End Sub

    Private Sub Panel1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick

        ' Double-clicking the empty panel opens a new tab.
        newpage()

    End Sub

    Private Sub 关闭ToolStripMenuItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 关闭ToolStripMenuItem.MouseDown
        For i As Integer = 0 To TabControl1.TabPages.Count - 1
            Dim r As Rectangle = TabControl1.GetTabRect(i)
            ' e is relative to the menu item; the menu opened where the tab strip was clicked.
            If r.Contains(TabControl1.PointToClient(CtMStab.Bounds.Location)) Then
                Dim tp As TabPage = TabControl1.TabPages(i)
                TabControl1.SelectedTab = tp
                closetab(tp)
                Exit Sub
            End If
        Next
        ' If the menu's position lies over no tab header, the selected tab is closed instead.
        closetab(TabControl1.SelectedTab)

    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            ' Middle-clicking the panel also opens a new tab, the same as a double click.
            newpage()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Choosing an address from the drop-down list loads it without pressing Enter.
        brows(ComboBox1.SelectedItem)

    End Sub
End Class
