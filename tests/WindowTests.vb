Imports Microsoft.Win32

' The windows the main window opens.
<Collection("program")>
Public Class WindowTests

    <Fact>
    Public Sub ResourceLabelBringsUpTheNavigationWindowAndMinimiseHidesIt()
        Ready()
        Dim main = Forms.Form1
        Fire(main, "资源大全_Click")
        Dim nav = Forms.设鬼导航窗体
        ' The navigation window must come up fully opaque and in its normal state.
        Assert.True(OnUI(Function() nav.Visible AndAlso nav.Opacity = 1 AndAlso nav.WindowState = FormWindowState.Normal))
        ' Minimising itself needs a window manager; the window is made see-through all the same.
        Fire(main, "mini_Click")
        Assert.Equal(0.0, OnUI(Function() nav.Opacity))
        ' Restores the main window, so later tests start from a normal window.
        OnUI(Sub() main.WindowState = FormWindowState.Normal)
    End Sub

    <Fact>
    Public Sub IeFontIsSetOnceAndLeftWhenSet()
        Ready()
        ' Registry.GetValue needs the full hive name; CreateSubKey takes the path under
        ' CurrentUser.
        Const key = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26"
        ' False keeps DeleteValue from throwing when the value is already absent, so the first
        ' Show always finds it unset.
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\International\Scripts\26").DeleteValue("IEPropFontName", False)
        OnUI(Sub() Forms.iefont.Show())
        Assert.Equal("simsnu", Registry.GetValue(key, "IEPropFontName", ""))
        Assert.True(Until(Function() Application.OpenForms.OfType(Of 设鬼搜索.设鬼导航窗体)().Any()))
        Dim nav = Forms.设鬼导航窗体
        ' With the font already set, a second Show must leave no visible iefont window and must
        ' not replace the navigation window.
        OnUI(Sub() Forms.iefont.Show())
        Assert.False(OnUI(Function() Application.OpenForms.OfType(Of 设鬼搜索.iefont)().Any(Function(f) f.Visible)))
        ' Same checks reference identity, so a new navigation instance would fail here.
        Assert.Same(nav, Forms.设鬼导航窗体)
    End Sub

    <Fact>
    Public Sub NoteIsKeptWhenTheMainWindowQuits()
        Ready()
        OnUI(Sub()
                 Forms.设鬼便签.Show()
                 ' Mono's RTF writer keeps Latin text only (see README).
                 Forms.设鬼便签.RichTextBox1.Text = "note " & Date.Now.Ticks
             End Sub)
        Dim text = OnUI(Function() Forms.设鬼便签.RichTextBox1.Text)
        ' Quitting another main window is what saves the note.
        QuitAnotherMainWindow()
        Assert.Equal(text, OnUI(Function()
                                    ' A fresh note window loads what was saved. Trailing
                                    ' whitespace is ignored, and Using disposes the window after
                                    ' the read.
                                    Using note As New 设鬼搜索.设鬼便签()
                                        note.Show()
                                        Return note.RichTextBox1.Text.TrimEnd()
                                    End Using
                                End Function))
    End Sub

    ' Opens the custom-address dialog as its button does; the result tells when its ShowDialog has
    ' returned, which must come before the dialog is opened again (Mono hides it first).
    Private Function OpenCustomAddress() As Func(Of Boolean)
        ' Written by the posted action and read by Until, both on the UI thread.
        Dim returned As Boolean = False
        ' Posted because Button1_Click shows the dialog modally. Fire's OnUI call then runs from
        ' the UI thread, where Invoke runs the action at once.
        Post(Sub()
                 Fire(Forms.网址收藏夹, "Button1_Click")
                 returned = True
             End Sub)
        Assert.True(Until(Function() Forms.自定义网址.Visible))
        Return Function() returned
    End Function

    Private Sub AddSite(ByVal name As String, ByVal url As String)
        Dim returned = OpenCustomAddress()
        OnUI(Sub()
                 Forms.自定义网址.TextBox1.Text = name
                 ' Button33 confirms the entry and closes the dialog; the caller then waits for
                 ' ShowDialog to return.
                 Forms.自定义网址.TextBox2.Text = url
                 Forms.自定义网址.Button33.PerformClick()
             End Sub)
        Assert.True(Until(returned))
    End Sub

    <Fact>
    Public Sub AddedSitesAreListedInOrderAndOpenOnDoubleClick()
        Ready()
        ' Deleted so that the list starts empty and the count below is exact.
        File.Delete(Folder & "favorite.ini")
        Fire(Forms.Form1, "网址收藏_Click")
        AddSite("站酷", "http://www.zcool.com.cn/")
        AddSite("花瓣", "http://huaban.com/")
        Assert.True(Until(Function() Forms.网址收藏夹.ListView1.Items.Count = 2))
        ' A new instance reads the saved file, which proves the order was stored and not only
        ' shown.
        Dim again = OnUI(Function()
                             Dim f As New 设鬼搜索.网址收藏夹()
                             f.Show()
                             Return f
                         End Function)
        Assert.Equal({"站酷 http://www.zcool.com.cn/", "花瓣 http://huaban.com/"},
                     OnUI(Function() again.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToArray()))
        OnUI(Sub() again.ListView1.Items(1).Selected = True)
        ' The selected second item must open its own address and nothing else.
        Assert.Equal({"http://huaban.com/"}, Opened(Sub() Fire(again, "ListView1_DoubleClick")))
        OnUI(Sub() again.Close())
    End Sub

    <Fact>
    Public Sub SiteWithoutAddressIsToldAndNotSaved()
        Ready()
        Fire(Forms.Form1, "网址收藏_Click")
        ' The saved count before the attempt; it must be the same afterwards.
        Dim before = OnUI(Function() Forms.Form1.GetINI("favorite", "count", "0", Folder & "favorite.ini"))
        Dim returned = OpenCustomAddress()
        ' Posted because an empty address shows a message box.
        Post(Sub()
                 Forms.自定义网址.TextBox1.Text = "站酷"
                 Forms.自定义网址.TextBox2.Text = ""
                 Forms.自定义网址.Button33.PerformClick()
             End Sub)
        Assert.NotEmpty(MessageBoxes())
        ' Button1 closes the dialog without saving, after the box has been dismissed.
        OnUI(Sub() Forms.自定义网址.Button1.PerformClick())
        Assert.True(Until(returned))
        Assert.Equal(before, OnUI(Function() Forms.Form1.GetINI("favorite", "count", "0", Folder & "favorite.ini")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionLabel()
        Ready()
        ' Posted in case the menu shows the dialog modally.
        Post(Sub() Forms.Form1.关于设鬼MenuItem1.PerformClick())
        Assert.True(Until(Function() Forms.abouti.Visible))
        Assert.Contains("1.35", OnUI(Function() Forms.abouti.Label2.Text))
        OnUI(Sub() Forms.abouti.Button33.PerformClick())
    End Sub

    <Fact>
    Public Sub UpdateWindowComesUpOnlyWhenTheServedVersionDiffers()
        Ready()
        ' The main window that the splash left must not have Timer1 running.
        Assert.False(OnUI(Function() Forms.Form1.Timer1.Enabled))
        ' An sn.ini serving 1.36 is written before the new window opens. The window 启动窗 must
        ' appear within 15 seconds and show that version, and QuitAnotherMainWindow restores the
        ' original file afterwards.
        QuitAnotherMainWindow(Sub(main)
                                  Assert.True(Until(Function() Application.OpenForms.OfType(Of 设鬼搜索.启动窗)().Any(), 15))
                                  Assert.Contains("1.36", OnUI(Function() Forms.启动窗.Label2.Text))
                                  OnUI(Sub() Forms.启动窗.Button1.PerformClick())
                              End Sub, "[sn]" & vbCrLf & "sno=1.36" & vbCrLf)
    End Sub
End Class
