''' <summary>
''' Tests how entered addresses fill tabs and how each loaded page sets the tab text, the tab icon,
''' the window caption and the address box. Tab titles of 20 or more characters are cut, while the
''' caption keeps the whole title. Pages without a title or icon fall back to an empty tab text,
''' icon index 0 and the bare caption. Toolbar navigation is checked through the address box, and
''' reloads through the per-address request counts that server keeps.
''' </summary>
Public Class PageTests
    Inherits WindowTest

    <Test>
    Public Sub AddressOpensInTheBlankTabThenInNewTabs()
        ' The first address fills the existing blank tab instead of adding one.
        Enter("http://site.test/First")
        Assert.AreEqual(1, form.TabControl1.TabCount)
        Assert.AreEqual("First", form.TabPage1.Text)
        Assert.AreEqual("First-NorvaRen alpha版本", form.Text)
        Assert.AreEqual("http://site.test/First", form.ComboBox1.Text)
        ' Index 0 is the default image, so any other index means the page's icon was added.
        Assert.AreNotEqual(0, form.TabPage1.ImageIndex, "the site's icon")

        form.ComboBox1.Text = "http://site.test/Second"
        form.button1.PerformClick()
        Assert.AreEqual(2, form.TabControl1.TabCount)
        Assert.AreEqual("Second", form.TabControl1.SelectedTab.Text)

        form.ComboBox1.Items.Add("http://site.test/Third")
        ' Picking an address from the list opens it in yet another tab; the test relies on index 0
        ' being the item just added.
        form.ComboBox1.SelectedIndex = 0
        Assert.AreEqual(3, form.TabControl1.TabCount)
        Assert.AreEqual("Third", form.TabControl1.SelectedTab.Text)
        ' Opening new tabs leaves the first tab's title as it was.
        Assert.AreEqual("First", form.TabPage1.Text)
    End Sub

    ''' <summary>
    ''' 19 characters stay whole, while 20 or more keep the first 20 plus an ellipsis, so a
    ''' 25-character title shows as its first 20 letters followed by "…".
    ''' </summary>
    <TestCase("ABCDEFGHIJKLMNOPQRS", "ABCDEFGHIJKLMNOPQRS")>
    <TestCase("ABCDEFGHIJKLMNOPQRST", "ABCDEFGHIJKLMNOPQRST…")>
    <TestCase("ABCDEFGHIJKLMNOPQRSTUVWXY", "ABCDEFGHIJKLMNOPQRST…")>
    Public Sub TitlesOfTwentyOrMoreAreCutOnTheTab(ByVal title As String, ByVal tab As String)
        Enter("http://site.test/" & title)
        Assert.AreEqual(tab, form.TabPage1.Text)
        Assert.AreEqual(title & "-NorvaRen alpha版本", form.Text)
    End Sub

    <TestCase("http://noicon.test/")>
    <TestCase("file:///tmp/")>
    Public Sub PageWithoutTitleOrIconShowsTheDefaults(ByVal address As String)
        ' Covers both a server page with no icon and a local file address.
        Enter(address)
        Assert.AreEqual("NorvaRen alpha版本", form.Text)
        Assert.AreEqual("", form.TabPage1.Text)
        Assert.AreEqual(0, form.TabPage1.ImageIndex)
        Assert.AreEqual(address, form.ComboBox1.Text)
    End Sub

    <Test>
    Public Sub IconsSentWithoutLengthLeaveLaterPagesLoading()
        ' Each successive page must still get its own title even though its icon stays at index 0.
        For Each title As String In {"One", "Two", "Three"}
            Enter("http://nolength.test/" & title)
            Assert.AreEqual(title, form.TabControl1.SelectedTab.Text)
            Assert.AreEqual(0, form.TabControl1.SelectedTab.ImageIndex)
        Next
    End Sub

    <Test>
    Public Sub ToolbarMovesThroughTheTabsPages()
        Enter("http://site.test/One")
        ' Going home leaves a blank page, so the next address reuses this tab.
        form.ToolStripButton5.PerformClick()
        Assert.AreEqual("about:blank", form.ComboBox1.Text, "主页")
        Enter("http://site.test/Two")
        Assert.AreEqual(1, form.TabControl1.TabCount, "the blank tab is reused")

        form.ToolStripButton2.PerformClick()
        ' Two steps back run Two, then blank, then One; two steps forward return to Two.
        form.ToolStripButton2.PerformClick()
        Assert.AreEqual("http://site.test/One", form.ComboBox1.Text, "后退")
        form.ToolStripButton3.PerformClick()
        form.ToolStripButton3.PerformClick()
        Assert.AreEqual("http://site.test/Two", form.ComboBox1.Text, "前进")
        Assert.AreEqual("Two-NorvaRen alpha版本", form.Text)

        ' Compares request counts before and after, so earlier loads of the same address don't
        ' matter.
        Dim loads As Integer = server.Count("http://site.test/Two")
        form.ToolStripButton4.PerformClick()
        Assert.AreEqual(loads + 1, server.Count("http://site.test/Two"), "刷新")
        form.ToolStripButton8.PerformClick()
        ' Stopping a finished page leaves its title in place.
        Assert.AreEqual("Two", form.TabPage1.Text, "停止")
    End Sub

    <Test>
    Public Sub ProgressShowsWhileLoadingAndStatusShowsTheAddress()
        Dim shown As Boolean
        ' Records whether the bar was visible while progress events arrived, since it is hidden
        ' again by the time Enter returns.
        AddHandler form.WebBrowser1.ProgressChanged, Sub() shown = form.ToolStripProgressBar1.Visible
        Enter("http://site.test/Busy")
        Assert.IsTrue(shown)
        Assert.IsFalse(form.ToolStripProgressBar1.Visible)
        Assert.AreEqual("http://site.test/Busy", form.TSlstatue.Text)
        ' IE reports -1 once a download is done.
        Raise(form.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(-1, 100))
    End Sub
End Class
