''' <summary>
''' Tests opening, closing, selecting and refreshing tabs, plus the search box. Header gives the
''' centre of a tab's header so that mouse events land on it, and TabTexts lists the tab titles in
''' order. Closing works by double-click, middle-click or the tab's context menu, but the last tab
''' is only reset to a blank page. Request counts from server tell a single-tab refresh apart from a
''' refresh of every tab.
''' </summary>
Public Class TabTests
    Inherits WindowTest

    Private Function Header(ByVal index As Integer) As Drawing.Point
        Dim r As Drawing.Rectangle = form.TabControl1.GetTabRect(index)
        ' Integer division picks the centre, so a header at X 10 with width 81 gives X 50.
        Return New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2)
    End Function

    Private Function TabTexts() As IEnumerable(Of String)
        Return form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text)
    End Function

    <Test>
    Public Sub NewTabFromMenuDoubleClickAndMiddleClick()
        form.新建标签页ToolStripMenuItem1.PerformClick()
        Raise(form.Panel1, "OnMouseDoubleClick", Click(MouseButtons.Left, New Drawing.Point(400, 5), 2))
        Raise(form.Panel1, "OnMouseDown", Click(MouseButtons.Middle, New Drawing.Point(400, 5)))
        ' Three ways of opening a tab bring the count to four, so the window started with a single
        ' tab.
        Assert.AreEqual(4, form.TabControl1.TabCount)
        Assert.AreEqual(3, form.TabControl1.SelectedIndex)
        ' WebBrowser1 must follow the selected tab and be the browser in the newest tab.
        Assert.AreSame(form.TabControl1.TabPages(3).Controls(0), form.WebBrowser1)
        Assert.AreEqual("about:blank", form.WebBrowser1.Url.ToString)
    End Sub

    <Test>
    Public Sub ClosingTabsNeverRemovesTheLast()
        Enter("http://site.test/A")
        Enter("http://site.test/B")
        Enter("http://site.test/C")
        ' Double-clicking A's header closes A and selects B, which updates the caption and the
        ' address box.
        Raise(form.TabControl1, "OnMouseDoubleClick", Click(MouseButtons.Left, Header(0), 2))
        Assert.AreEqual({"B", "C"}, TabTexts())
        Assert.AreEqual({"B-NorvaRen alpha版本", "http://site.test/B"}, {form.Text, form.ComboBox1.Text}, "the tab now shown")
        Assert.AreSame(form.TabControl1.SelectedTab.Controls(0), form.WebBrowser1)
        ' Middle-clicking C's header closes C.
        Raise(form.TabControl1, "OnMouseDown", Click(MouseButtons.Middle, Header(1)))
        Assert.AreEqual({"B"}, TabTexts())
        ' B shows a page, so D opens in a new tab at index 1, which the context menu is then
        ' opened over.
        Enter("http://site.test/D")
        form.CtMStab.Show(form.TabControl1, Header(1))
        Raise(form.关闭ToolStripMenuItem, "OnMouseDown", Click(MouseButtons.Left, New Drawing.Point(20, 8)))
        form.CtMStab.Close()
        Assert.AreEqual({"B"}, TabTexts(), "关闭 closes the tab it was opened on")
        ' Closing the only tab keeps it but blanks its page and caption.
        Raise(form.TabControl1, "OnMouseDoubleClick", Click(MouseButtons.Left, Header(0), 2))
        Assert.AreEqual(1, form.TabControl1.TabCount)
        Assert.AreEqual("about:blank", form.WebBrowser1.Url.ToString)
        Assert.AreEqual("NorvaRen alpha版本", form.Text)
    End Sub

    <Test>
    Public Sub RefreshReloadsTheCurrentTabAndRefreshAllEvery()
        Enter("http://site.test/R1")
        Enter("http://site.test/R2")
        ' Only the selected R2 reloads; refreshing all then reloads both.
        form.刷新ToolStripMenuItem.PerformClick()
        Assert.AreEqual({1, 2}, {server.Count("http://site.test/R1"), server.Count("http://site.test/R2")})
        form.全部刷新ToolStripMenuItem.PerformClick()
        Assert.AreEqual({2, 3}, {server.Count("http://site.test/R1"), server.Count("http://site.test/R2")})
    End Sub

    <Test>
    Public Sub SelectingATabMakesItTheOneTheBarsActOn()
        Enter("http://site.test/S1")
        Enter("http://site.test/S2")
        form.新建标签页ToolStripMenuItem1.PerformClick()
        ' The new blank tab is selected, so the caption has no title.
        Assert.AreEqual("NorvaRen alpha版本", form.Text)
        form.TabControl1.SelectedIndex = 0
        Assert.AreEqual("S1-NorvaRen alpha版本", form.Text)
        Assert.AreEqual("http://site.test/S1", form.ComboBox1.Text)
        form.ToolStripButton4.PerformClick()
        Assert.AreEqual(2, server.Count("http://site.test/S1"))
        form.TabControl1.SelectedIndex = 2
        ' The selected blank tab is filled instead of adding a fourth.
        Enter("http://site.test/S3")
        Assert.AreEqual({"S1", "S2", "S3"}, TabTexts())
    End Sub

    <Test>
    Public Sub SearchReusesABlankTabAndOpensANewOneOverAPage()
        form.BaidToolStripMenuItem.PerformClick()
        Assert.AreEqual("用百度搜索", form.button2.ToolTipText)
        form.ComboBox2.Text = "words"
        ' Pressing Enter (character 13) in the search box runs the search; the blank tab is reused
        ' and the query is appended to the engine's address.
        Raise(form.ComboBox2, "OnKeyPress", New KeyPressEventArgs(Chr(13)))
        Assert.AreEqual(1, form.TabControl1.TabCount)
        Assert.AreEqual("http://www.baidu.com/s?wd=words", form.ComboBox1.Text)

        form.GoogleToolStripMenuItem2.PerformClick()
        ' The two engine items behave as a pair, so checking one unchecks the other.
        Assert.AreEqual({False, True}, {form.BaidToolStripMenuItem.Checked, form.GoogleToolStripMenuItem2.Checked})
        Assert.AreEqual("用google搜索", form.button2.ToolTipText)
        form.ComboBox2.Text = "more"
        ' The search button also runs the search, but the current tab shows a page, so it opens a
        ' second tab.
        form.button3.PerformClick()
        Assert.AreEqual(2, form.TabControl1.TabCount)
        Assert.AreEqual("http://www.google.com/search?hl=zh-CN&ie=gb2312&q=more", form.ComboBox1.Text)
    End Sub
End Class
