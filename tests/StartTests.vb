''' <summary>
''' Tests startup and the about box. The first test builds the main form as the application does, by
''' calling MyApplication's non-public OnCreateMainForm through reflection and reading the protected
''' MainForm. It then checks the three top menus, the single tab and the blank page. The about box
''' must open from its menu item and hide once OK is pressed.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    <Test>
    Public Sub StartsWithFormOneAndOneBlankTab()
        Dim app As New Global.NorvaRen.My.MyApplication
        GetType(Global.NorvaRen.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form1 = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        main.Show()
        ' This form is not the fixture's window, so the Finally block has to dispose of it.
        Try
            Assert.AreEqual({"开始(&S)", "快速启动", "帮助(&H)"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
            Assert.AreEqual(1, main.TabControl1.TabCount)
            Assert.AreEqual("about:blank", main.WebBrowser1.Url.ToString)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Test>
    Public Sub AboutOpensFromHelpAndOkClosesIt()
        Dim about As AboutBox = WithDialog(Sub() form.关于ToolStripMenuItem.PerformClick(), Sub(d) CType(d, AboutBox).OKButton.PerformClick())
        Assert.AreEqual("NorvaRen", about.LabelTitle.Text)
        Assert.IsFalse(about.Visible)
    End Sub
End Class
