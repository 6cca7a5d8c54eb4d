' What the main window hands to the browser, and the double-click (show the desktop).
<Collection("program")>
Public Class AddressTests

    ''' <summary>
    ''' The expected addresses escape the typed text in different ways, so each category's own way
    ''' of building the address is checked.
    ''' </summary>
    <Theory>
    <InlineData("图库_Click", "百度_Click", "http://www.58pic.com/tupian/ZhongWen test.html")>
    <InlineData("图标_Click", "必应_Click", "http://www.easyicon.net/iconsearch/中文 test")>
    <InlineData("模型3D_Click", "百度_Click", "http://www.cgmodel.cn/search.php?mod=forum&orderby=lastpost&ascdesc=desc&searchsubmit=yes&kw=%D6%D0%CE%C4%20%74%65%73%74")>
    <InlineData("名博微信_Click", "百度_Click", "http://s.weibo.com/user/%E4%B8%AD%E6%96%87 test&Refer=SUer_box")>
    Public Sub EngineButtonOpensTheCategorySearchWithTheTypedText(ByVal category As String, ByVal engine As String, ByVal expected As String)
        ' The category button is clicked before the text is typed, because the engine button
        ' builds its address from the category chosen first.
        Ready()
        Dim main = Forms.Form1
        Fire(main, category)
        OnUI(Sub() main.sosuotxt.Text = "中文 test")
        ' Comparing against a one-element array means the engine click must open exactly this
        ' single address.
        Assert.Equal({expected}, Opened(Sub() Fire(main, engine)))
    End Sub

    <Fact>
    Public Sub EnterInTheBoxSearchesWithTheFirstEngine()
        Ready()
        Dim main = Forms.Form1
        Fire(main, "网页_Click")
        OnUI(Sub() main.sosuotxt.Text = "test")
        ' Enter in the box gives the same address that the first engine of the 网页 category would
        ' give.
        Assert.Equal({"http://www.baidu.com/baidu?wd=test"}, Opened(Sub() Fire(main, "sosuotxt_KeyDown", New KeyEventArgs(Keys.Enter))))
    End Sub

    <Fact>
    Public Sub QuickLinkOpensItsTag()
        Ready()
        Dim main = Forms.Form1
        Fire(main, "灵感_Click")
        ' The handler named for link1 is fired with link3 as its sender, so it must open the tag
        ' of whichever link raised the click.
        Assert.Equal({"http://www.zcool.com.cn/"}, Opened(Sub() Fire(main, "link1_MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), main.link3)))
    End Sub

    <Fact>
    Public Sub OnlineToolsMenuItemOpensItsSite()
        Ready()
        Dim main = Forms.Form1
        ' PerformClick runs on the UI thread, just as a real menu click would.
        Assert.Equal({"http://www.peise.net/tools/web/"}, Opened(Sub() OnUI(Sub() main.在线配色网ToolStripMenuItem.PerformClick())))
        Assert.Equal({"http://zhan.sohu.com/"}, Opened(Sub() OnUI(Sub() main.搜狐快站ToolStripMenuItem.PerformClick())))
    End Sub

    <Fact>
    Public Sub QuickToolStartsTheFetchedProgramAndCreditOpensItsLink()
        Ready()
        Dim main = Forms.Form1
        ' The tool is fetched in the background, so the test waits for the file to appear before
        ' clicking.
        Assert.True(Until(Function() File.Exists(Folder & "screenpaint.exe"), 20))
        ' The backslash path is expected exactly as the program builds it.
        Assert.Equal({Application.StartupPath & "\设鬼搜索初始化\screenpaint.exe"}, Opened(Sub() Fire(main, "屏幕涂鸦_click")))
        ' The credit label must open whatever address bgno's Tag holds when the test runs.
        Assert.Equal({OnUI(Function() main.bgno.Tag)}, Opened(Sub() Fire(main, "Label6_Click")))
    End Sub

    <Fact>
    Public Sub DoubleClickLeavesTheProgramRunning()
        Ready()
        Dim main = Forms.Form1
        ' Any exception fails the test. Without a window manager Mono reads the main window back as
        ' Normal, so the minimising itself is seen only under one.
        Fire(main, "Form1_DoubleClick")
        ' Showing the desktop must leave the main window visible, neither hidden nor closed.
        Assert.True(OnUI(Function() main.Visible))
    End Sub
End Class
