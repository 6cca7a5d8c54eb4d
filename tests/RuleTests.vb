Imports System.Reflection
Imports Microsoft.Win32

' The rules the main window and its tools rest on.
<Collection("program")>
Public Class RuleTests

    ''' <summary>
    ''' Looks up a private instance field by name through reflection. GetField returns Nothing when
    ''' the name matches no field, so a renamed field makes the caller fail on Nothing rather than
    ''' with a clear message.
    ''' </summary>
    Private Shared Function Field(ByVal target As Object, ByVal name As String) As FieldInfo
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>
    ''' Clicks each category label in turn and checks the state it leaves behind.
    ''' </summary>
    <Fact>
    Public Sub EachCategoryIsTheOnlyGoldOneAndSetsItsOwnLinksAndEngines()
        Ready()
        Dim main = Forms.Form1
        ' Each label's click handler is named after the label, which lets Fire reach it as Name &
        ' "_Click".
        Dim labels As Label() = {main.网页, main.图像, main.图库, main.灵感, main.图标, main.网页模板, main.模型3D,
                                 main.材质贴图, main.影视模板, main.名博微信, main.网盘, main.文库, main.翻译}
        Dim captions As New HashSet(Of String)
        For Each category In labels
            Fire(main, category.Name & "_Click")
            ' After a click, exactly one label is gold, and it is the clicked one; a second gold
            ' label would make the array longer than one.
            Assert.Equal({category.Name}, OnUI(Function() labels.Where(Function(l) l.ForeColor = Color.Gold).Select(Function(l) l.Name).ToArray()))
            ' Every other label must be back to the menu colour, not left in the hover yellow.
            Assert.True(OnUI(Function() labels.All(Function(l) l.ForeColor = Color.Gold OrElse l.ForeColor = SystemColors.Menu)))
            Assert.NotEqual("", OnUI(Function() main.link1.Tag))
            ' The four engine captions are joined into one key. The set drops duplicate keys, so
            ' the count check below passes only if all 13 categories give different caption sets.
            captions.Add(OnUI(Function() main.百度.Text & main.好搜.Text & main.有道.Text & main.必应.Text))
        Next
        Assert.Equal(labels.Length, captions.Count)
    End Sub

    <Fact>
    Public Sub HoverLightsAnIdleCategoryAndLeavesTheGoldOne()
        Ready()
        Dim main = Forms.Form1
        ' Makes 网页 the gold category, so the hover is tried on an idle label (图库) and on the gold
        ' one.
        Fire(main, "网页_Click")
        ' The handlers belong to 网页, but sender is another label, and the test expects the
        ' sender's colour to change.
        Fire(main, "网页_MouseEnter", sender:=main.图库)
        Assert.Equal(Color.Yellow, OnUI(Function() main.图库.ForeColor))
        ' The handler's spelling is kept as is, because GetMethod matches names case-sensitively
        ' unless told otherwise.
        Fire(main, "网页_Mouseleave", sender:=main.图库)
        Assert.Equal(SystemColors.Menu, OnUI(Function() main.图库.ForeColor))
        ' Entering and leaving the gold label must leave it gold, not reset it to the menu colour.
        Fire(main, "网页_MouseEnter", sender:=main.网页)
        Fire(main, "网页_Mouseleave", sender:=main.网页)
        Assert.Equal(Color.Gold, OnUI(Function() main.网页.ForeColor))
    End Sub

    <Fact>
    Public Sub EmbeddedSearchEnginesLoadTheSiteInsideAndRelabel()
        Ready()
        Dim main = Forms.Form1
        Fire(main, "模型3D_Click")
        ' With expected set to 0, Opened's loop condition is false after the first pass, so it
        ' waits a single 100 ms and then reads the log. Empty means no browser launch was logged
        ' in that time.
        Assert.Empty(Opened(Sub() Fire(main, "有道_Click"), 0))
        Assert.Equal("3D模型云", OnUI(Function() main.sosuoClick.Text))
        ' A second category and engine pair, to show that the relabel depends on the chosen
        ' category.
        Fire(main, "材质贴图_Click")
        Fire(main, "必应_Click")
        Assert.Equal("材质模型云", OnUI(Function() main.sosuoClick.Text))
    End Sub

    <Fact>
    Public Sub ResizeStepsToTheNextBackgroundAndItsCredit()
        Ready()
        Dim main = Forms.Form1
        ' bgi is private, so it is read and written through reflection, and always on the UI
        ' thread.
        Dim bgi = Field(main, "bgi")
        OnUI(Sub() bgi.SetValue(main, 1))
        ' Starting from bgi = 1, one resize is expected to show "1" in bgno.
        Fire(main, "Form1_Resize")
        Assert.Equal("1", OnUI(Function() main.bgno.Text))
        ' The credit comes from the "…2" keys. Substring(8) drops "author2=" (8 characters) and
        ' Substring(12) drops "authorlink2=" (12 characters).
        Dim sn = File.ReadAllLines(Folder & "sn.ini")
        Assert.Equal(sn.First(Function(l) l.StartsWith("author2=")).Substring(8), OnUI(Function() main.Label6.Text))
        Assert.Equal(sn.First(Function(l) l.StartsWith("authorlink2=")).Substring(12), OnUI(Function() main.bgno.Tag))
        ' Starting from 18, the test expects the resize to leave the counter at -1.
        OnUI(Sub() bgi.SetValue(main, 18))
        Fire(main, "Form1_Resize")
        Assert.Equal(-1, OnUI(Function() bgi.GetValue(main)))
    End Sub

    <Fact>
    Public Sub FaviconIsFetchedFromTheSiteRootOrTheLinkOnItsRootPage()
        Ready()
        ' The clipboard is set on the UI thread, which is STA as the clipboard requires, and
        ' before Button1 reads it.
        Dim extractor = OnUI(Function()
                                 Dim f = Forms.网站图标提取
                                 f.Show()
                                 My.Computer.Clipboard.SetText("http://icons.example/")
                                 Return f
                             End Function)
        ' Deleted first, so that its presence later proves this run fetched it.
        File.Delete(Folder & "favicon\favicon-16.ico")
        Fire(extractor, "Button1_Click")
        Assert.Equal("http://icons.example/", OnUI(Function() extractor.TextBox1.Text))
        ' Button2 is expected to save the site's icon under its host name and put it on Button6.
        Fire(extractor, "Button2_Click")
        Assert.True(File.Exists(Folder & "favicon\icons.example.ico"))
        Assert.NotNull(OnUI(Function() extractor.Button6.BackgroundImage))
        Fire(extractor, "Button5_Click")
        Assert.Equal("提取成功", OnUI(Function() extractor.TextBox1.Text))
        ' Compares file sizes with the stub server's copy. The relative path resolves against the
        ' test's working directory.
        Assert.Equal(File.ReadAllBytes(Folder & "favicon\favicon-32.ico").Length, New FileInfo("../../stubs/www/icons.example/img/favicon-32.ico").Length)
        ' The page's second link, "/img/favicon-16.ico", is read from its own line and taken from the page's site.
        Assert.True(File.Exists(Folder & "favicon\favicon-16.ico"))
        Assert.Equal({Folder & "favicon\"}, Opened(Sub() Fire(extractor, "Button3_Click")))
        ' An address without a scheme is expected to end in the failure text, not a fetch.
        OnUI(Sub() extractor.TextBox1.Text = "icons.example")
        Fire(extractor, "Button5_Click")
        Assert.Equal("这网站太牛了，设鬼也无能为力", OnUI(Function() extractor.TextBox1.Text))
        ' A middle click on the form itself must hide it.
        Fire(extractor, "网站图标提取_MouseClick", New MouseEventArgs(MouseButtons.Middle, 1, 0, 0, 0))
        Assert.False(OnUI(Function() extractor.Visible))
    End Sub

    ' As a click on the box does (Mono raises CheckStateChanged for CheckState only).
    Private Shared Sub Tick(ByVal dialog As 设鬼搜索.开机启动选择, ByVal ticked As Boolean)
        ' Runs on the UI thread, because the control belongs to that thread.
        OnUI(Sub() dialog.CheckBox1.CheckState = If(ticked, CheckState.Checked, CheckState.Unchecked))
    End Sub

    ''' <summary>
    ''' Turns autostart on and then off through the dialog, checking the Run key, shegui.ini and the
    ''' menu caption after each save.
    ''' </summary>
    <Fact>
    Public Sub AutostartIsWrittenOrDeletedOnlyOnAChange()
        Ready()
        Dim main = Forms.Form1
        ' CreateSubKey opens the Run key, creating it if absent, so GetValue below works even on a
        ' fresh profile.
        Dim run = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        Dim name = IO.Path.GetFileName(Application.ExecutablePath)
        ' On first, then off, so the second pass checks that the entry is removed.
        For Each wanted In {True, False}
            ' Posted because the click shows the dialog modally; OnUI would block until the dialog
            ' closed.
            Post(Sub() main.开机启动设置MenuItem1.PerformClick())
            Assert.True(Until(Function() Forms.开机启动选择.Visible))
            Dim dialog = Forms.开机启动选择
            ' Save stays disabled while the box matches the saved state. Ticking enables it, and
            ' ticking back disables it again.
            Assert.False(OnUI(Function() dialog.Button33.Enabled))
            Tick(dialog, wanted)
            Assert.True(OnUI(Function() dialog.Button33.Enabled))
            Tick(dialog, Not wanted)
            Assert.False(OnUI(Function() dialog.Button33.Enabled))
            Tick(dialog, wanted)
            ' Posted, because saving shows message boxes that would block a synchronous call.
            Post(Sub() dialog.Button33.PerformClick())
            ' Both passes show at least one box. Turning autostart on shows a second, which is
            ' closed here too.
            Assert.NotEmpty(MessageBoxes())
            If wanted Then MessageBoxes()
            Assert.True(Until(Function() Not dialog.Visible))
            ' On, the Run value is the executable path; off, the value is gone and GetValue
            ' returns Nothing.
            Assert.Equal(If(wanted, Application.ExecutablePath, Nothing), run.GetValue(name))
            Assert.Equal(If(wanted, "true", "false"), main.GetINI("shegui", "power", "", Folder & "shegui.ini"))
            Assert.Equal(If(wanted, "开机启动设置(开)", "开机启动设置(关)"), OnUI(Function() main.开机启动设置MenuItem1.Text))
            ' An entry removed behind the program's back does not stop turning autostart off.
            If wanted Then run.DeleteValue(name)
        Next
        ' 取消 puts the box back to the saved state.
        Post(Sub() main.开机启动设置MenuItem1.PerformClick())
        ' After the loop the saved state is off, so ticking and then cancelling must leave the box
        ' unchecked.
        Assert.True(Until(Function() Forms.开机启动选择.Visible))
        Tick(Forms.开机启动选择, True)
        OnUI(Sub() Forms.开机启动选择.Button1.PerformClick())
        Assert.False(OnUI(Function() Forms.开机启动选择.CheckBox1.Checked))
    End Sub

    <Fact>
    Public Sub HotKeyMessageRestoresTheMainWindow()
        Ready()
        Dim main = Forms.Form1
        OnUI(Sub() main.WindowState = FormWindowState.Minimized)
        ' &H312 is WM_HOTKEY. WndProc is called directly with zero parameters while the window is
        ' minimised.
        OnUI(Sub() main.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(main, {Message.Create(main.Handle, &H312, IntPtr.Zero, IntPtr.Zero)}))
        Assert.Equal(FormWindowState.Normal, OnUI(Function() main.WindowState))
    End Sub

    <Fact>
    Public Sub ErrorCloserKeepsRunningBesideTheProgram()
        Ready()
        Dim main = Forms.Form1
        ' The half-second wait lets a thread that ends early show up as not alive.
        Threading.Thread.Sleep(500)
        Assert.True(DirectCast(Field(main, "threadchk").GetValue(main), Threading.Thread).IsAlive)
        Assert.True(OnUI(Function() main.Visible))
    End Sub

    <Fact>
    Public Sub ConversionsFollowTheirComments()
        Ready()
        Dim main = Forms.Form1
        ' Pinyin capitalises each syllable and keeps Latin letters as they are.
        Assert.Equal("aNi", 设鬼搜索.Form1.Pinyin("a你"))
        ' Even an ASCII letter is percent-encoded, and 你 takes two GBK bytes.
        Assert.Equal("%41", main.GBKEncode("A"))
        Assert.Equal("%C4%E3", main.GBKEncode("你"))
        Assert.Equal("", main.GBKEncode(""))
        Assert.Equal("%E4%B8%AD", main.UTF8EncodeURI("中"))
        ' Only non-ASCII characters are encoded; the space and the "a" pass through.
        Assert.Equal("%C3%A9 a", main.UTF8EncodeURI("é a"))
        ' A three-byte UTF-8 character outside Chinese. The empty string gives an empty result.
        Assert.Equal("%E0%A4%85", main.UTF8EncodeURI("अ"))
        Assert.Equal("", main.UTF8EncodeURI(""))
    End Sub
End Class
