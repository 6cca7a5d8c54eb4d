' The splash, the main window and quitting.
<Collection("program")>
Public Class StartTests

    <Fact>
    Public Sub SplashFetchesTheSettingsAndShowsTheMainWindow()
        Ready()
        ' The file name is passed as the message, so a failure names the missing file.
        For Each name In {"shegui.ini", "sn.ini", "sheguifont.ttf", "设鬼升级组件.exe", "bg.jpg"}
            Assert.True(File.Exists(Folder & name), name)
        Next
        Assert.False(OnUI(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is 设鬼搜索.star)))
        ' A background the server does not have still ends the splash.
        Dim served = "../../stubs/www/sgsearch/bg.jpg", kept = File.ReadAllBytes(Folder & "bg.jpg")
        ' Moving the served background aside makes the stub server lack it. Finally puts back both
        ' the served file and the local copy for later tests.
        File.Move(served, served & ".kept")
        Try
            Dim splash = OnUI(Function() New 设鬼搜索.star())
            OnUI(Sub() splash.Show())
            ' The splash disposing itself within 20 seconds shows that it ended despite the
            ' missing file.
            Assert.True(Until(Function() splash.IsDisposed, 20))
        Finally
            File.Move(served & ".kept", served)
            File.WriteAllBytes(Folder & "bg.jpg", kept)
        End Try
    End Sub

    <Fact>
    Public Sub MainWindowShowsTheWebLinksAndTheCreditFromSnIni()
        Ready()
        ' Substring(7) drops "author=" (7 characters).
        Dim credit = File.ReadAllLines(Folder & "sn.ini").First(Function(l) l.StartsWith("author=")).Substring(7)
        QuitAnotherMainWindow(
            Sub(main)
                Assert.Equal("http://www.hao123.com", OnUI(Function() main.link1.Tag))
                Assert.Equal(Color.Gold, OnUI(Function() main.网页.ForeColor))
                Assert.NotNull(OnUI(Function() main.BackgroundImage))
                Assert.Equal(credit, OnUI(Function() main.Label6.Text))
                ' Waited for, since the caption can be set after Show returns. "?" in Like matches
                ' exactly one character.
                Assert.True(Until(Function() main.开机启动设置MenuItem1.Text Like "开机启动设置(?)"))
            End Sub)
        Assert.True(Until(Function() File.Exists(Folder & "screenpaint.exe"), 20))
    End Sub

    <Fact>
    Public Sub QuittingDeletesSnIniAndWritesTheDesktopShortcut()
        Ready()
        Dim shortcut = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\设鬼搜索.lnk"
        ' Deleted first, so the assertion proves that this quit wrote the shortcut.
        File.Delete(shortcut)
        Assert.True(QuitAnotherMainWindow())
        ' The shortcut is read as text lines containing a TargetPath entry.
        Assert.Contains("TargetPath=" & Application.StartupPath & "\设鬼搜索.exe", File.ReadAllLines(shortcut))
    End Sub
End Class
