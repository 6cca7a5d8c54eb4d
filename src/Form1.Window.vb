Option Compare Text
Imports System.Drawing.Text

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Releases hotkey id 0. It must use the same handle and id that Form1_Load passed to
    ''' RegisterHotKey.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        UnRegisterHotKey(Me.Handle, 0)
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' &H312 is WM_HOTKEY. The form only registers id 0, so any hotkey message brings the form
        ' forward and un-minimizes it.
        If (m.Msg = &H312) Then
            Me.Activate()
            Me.WindowState = FormWindowState.Normal
        End If
        ' Every message, including the hotkey one, still goes to the base handler.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Support files are fetched into the 设鬼搜索初始化 folder beside appath. The tools and the upgrade
    ''' component are downloaded only when missing, but bg2 to bg10 are fetched every time and
    ''' replace the local copies. bg.jpg is not fetched here, though Form1_Load and bgno_TextChanged
    ''' load it. Nothing here catches errors, so one failed download stops every step after it.
    ''' </summary>
    Private Sub firstopen()
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\设鬼升级组件.exe") Then
        Else
            downloader.DownloadFile("http://files.example/sgsearch/设鬼升级组件.exe", appath & "\设鬼搜索初始化\设鬼升级组件.exe")
        End If

        ' These nine pictures are the ones bgno_TextChanged shows for indexes 1 to 17.
        downloader.DownloadFile("http://files.example/sgsearch/bg2.jpg", appath & "\设鬼搜索初始化\bg2.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg3.jpg", appath & "\设鬼搜索初始化\bg3.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg4.jpg", appath & "\设鬼搜索初始化\bg4.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg5.jpg", appath & "\设鬼搜索初始化\bg5.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg6.jpg", appath & "\设鬼搜索初始化\bg6.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg7.jpg", appath & "\设鬼搜索初始化\bg7.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg8.jpg", appath & "\设鬼搜索初始化\bg8.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg9.jpg", appath & "\设鬼搜索初始化\bg9.jpg")
        downloader.DownloadFile("http://files.example/sgsearch/bg10.jpg", appath & "\设鬼搜索初始化\bg10.jpg")

        ' Each tool is fetched only when absent, so a user's copy is never overwritten. These are
        ' the programs the quick-tool buttons start.
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\fastCapture.exe") Then
        Else
            downloader.DownloadFile("http://files.example/sgsearch/fastCapture.exe", appath & "\设鬼搜索初始化\fastCapture.exe")
        End If
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\FontViewOK.exe") Then
        Else
            downloader.DownloadFile("http://files.example/sgsearch/FontViewOK.exe", appath & "\设鬼搜索初始化\FontViewOK.exe")
        End If
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\GetColor.exe") Then
        Else
            downloader.DownloadFile("http://files.example/sgsearch/GetColor.exe", appath & "\设鬼搜索初始化\GetColor.exe")
        End If
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\screenpaint.exe") Then
        Else
            downloader.DownloadFile("http://files.example/sgsearch/screenpaint.exe", appath & "\设鬼搜索初始化\screenpaint.exe")
        End If
    End Sub

    ''' <summary>
    ''' The autostart state is read from the per-user Run key, where the value name is the
    ''' executable's file name and the data must equal its full path. The result goes both to the
    ''' menu caption and to the power flag in the settings file.
    ''' </summary>
    Private Sub checkstart()
        Dim fn, nameOfProgram As String
        fn = Application.ExecutablePath
        nameOfProgram = My.Computer.FileSystem.GetName(fn)
        ' A missing value yields the "" default, so the comparison below fails and the state is
        ' reported as off.
        fn = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", nameOfProgram, "")
        ' Option Compare Text makes this match ignore case, so a path stored with different letter
        ' case still counts as on.
        If fn = Application.ExecutablePath Then
            开机启动设置MenuItem1.Text = "开机启动设置(开)"
            WriteINI("shegui", "power", "true", setinipath)
        Else
            开机启动设置MenuItem1.Text = "开机启动设置(关)"
            WriteINI("shegui", "power", "false", setinipath)
        End If
    End Sub

    ''' <summary>
    ''' Pointer position, in client coordinates, when a button went down on the form;
    ''' Form1_MouseMove measures drags from it.
    ''' </summary>
    Private mouseX As Integer
    Private mouseY As Integer
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        mouseX = e.X : mouseY = e.Y
    End Sub
    ''' <summary>
    ''' Drags the borderless form with the left button. Moving the form by the pointer's offset from
    ''' the press point keeps that point under the pointer: pressed at (40,10) and moved to (45,12),
    ''' the form shifts 5 right and 2 down, and the next event again reports (40,10), which the
    ''' early exit ignores.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If mouseX = e.X And mouseY = e.Y Then
            Exit Sub
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + e.X - mouseX
            Me.Top = Me.Top + e.Y - mouseY
        End If
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets a failing step, such as a missing font or picture file, be skipped
    ''' while the rest of startup still runs.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        threadchk.Start()
        checkstartgo.Start()
        ' Modifier 1 is MOD_ALT and Keys.Oemtilde is the backtick key, so Alt+` calls the form
        ' back through WndProc.
        RegisterHotKey(Me.Handle, 0, 1, Keys.Oemtilde)
        gPrivateFontCollection = New PrivateFontCollection()
        ' The family name on the next line must match the family stored in sheguifont.ttf, or
        ' creating it fails and the buttons keep their old font.
        gPrivateFontCollection.AddFontFile(Application.StartupPath & "\设鬼搜索初始化\sheguifont.ttf")
        Dim a As FontFamily = New FontFamily("sheguifont", gPrivateFontCollection)
        Dim f As Font = New Font(a, 18)
        字体浏览器.Font = f
        便签.Font = f
        屏幕取色.Font = f
        屏幕涂鸦.Font = f
        色彩搭配.Font = f
        高清截屏.Font = f
        提取网站图标.Font = f

        ' Same defaults that 网页_Click sets, so the form opens on the web category.
        link1.Text = "● hao123导航"
        link1.Tag = "http://www.hao123.com"
        link2.Text = "● 360网址导航"
        link2.Tag = "http://hao.360.cn"
        link3.Text = "● 昵图网"
        link3.Tag = "http://www.nipic.com"
        link4.Text = "● 千图网"
        link4.Tag = "http://www.58pic.com"
        link5.Text = "● 视觉中国"
        link5.Tag = "http://shijue.me/home"
        link6.Text = "● 红动中国"
        link6.Tag = "http://bbs.redocn.com/"
        link7.Text = "● behance"
        link7.Tag = "https://www.behance.net/"
        link8.Text = "● Pinterest"
        link8.Tag = "https://www.pinterest.com/"

        firstopenGo.Start()


        ' Setting the text raises bgno_TextChanged only when it differs from the current value;
        ' the next line loads bg.jpg directly either way.
        bgno.Text = 0
        Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg.jpg")
        ' Timer1 starts only when sno differs from the text of sheguino.
        If sno = sheguino.Text Then
        Else
            Timer1.Enabled = True
        End If

        设鬼导航窗体.Show()
        设鬼导航窗体.Opacity = 0
        ' The navigation window is created already shown but at zero opacity; 资源大全_Click later
        ' makes it visible.
        FormFade("in")


    End Sub

    ''' <summary>
    ''' Each resize, minimizing or restoring included, moves the background one step. bgi is written
    ''' to bgno and then advanced, wrapping from 19 to -1, so bgno runs -1, 0, 1, up to 18. Only 0
    ''' and the odd values 1 to 17 pick a picture in bgno_TextChanged; the rest leave the current
    ''' one in place.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        sosuotxt.Focus()
        bgno.Text = bgi
        bgi = bgi + 1
        If bgi = 19 Then
            bgi = -1
        End If
    End Sub

    ''' <summary>
    ''' Clean-up before the form closes: the snpath file and every .tmp file in appath are deleted,
    ''' the child windows are closed, the worker threads are stopped, the desktop shortcut is
    ''' rewritten, and the form fades out last.
    ''' </summary>
    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim WshShell As IWshRuntimeLibrary.IWshShell_Class
        Dim MyShortcut As IWshRuntimeLibrary.IWshShortcut
        Dim DesktopPath As String
        Try
            ' The empty Catch lets closing go on when the file is already gone or locked.
            System.IO.File.Delete(snpath)
        Catch ex As Exception
        End Try

        For Each S As String In My.Computer.FileSystem.GetFiles(appath)
            ' InStrRev gives the 1-based position of the last dot, which as a 0-based index points
            ' just past it. For "C:\a\x.tmp", of length 10, the dot is at 7, so Substring(7, 3) is
            ' "tmp". A name with no dot gives 0 and the whole path, which never matches.
            Dim EX As String = S.Substring(InStrRev(S, ".", , CompareMethod.Text), S.Length - InStrRev(S, ".", , CompareMethod.Text))
            ' Under Option Compare Text the first test already ignores case, so "Tmp" is deleted
            ' as well.
            If EX = "tmp" Or EX = "TMP" Then
                System.IO.File.Delete(S)
            End If
        Next

        设鬼导航窗体.Close()
        网站图标提取.Close()
        设鬼便签.Close()
        网址收藏夹.Close()
        自定义网址.Close()
        abouti.Close()
        开机启动选择.Close()


        ' Stopped here so none of them keeps running after the form is gone.
        threadchk.Abort()
        checkstartgo.Abort()
        firstopenGo.Abort()

        ' The desktop shortcut is created again on every close and overwrites any existing
        ' 设鬼搜索.lnk. It points at 设鬼搜索.exe in the start folder rather than at the running
        ' executable's own name.
        WshShell = New IWshRuntimeLibrary.WshShell()
        DesktopPath = WshShell.SpecialFolders.Item("Desktop")
        MyShortcut = WshShell.CreateShortcut(DesktopPath & "\设鬼搜索.lnk")
        With MyShortcut
            .Arguments = ""
            .Description = "设鬼搜索(" & Application.StartupPath & ")"
            .IconLocation = Application.StartupPath & "\设鬼搜索.exe"
            .TargetPath = Application.StartupPath & "\设鬼搜索.exe"
            ' 1 opens the target in a normal window.
            .WindowStyle = 1
            .WorkingDirectory = Application.StartupPath
            .Save()
        End With
        ' Runs last, after every child window and thread has been dealt with.
        FormFade("out")

    End Sub

    ''' <summary>
    ''' A middle click anywhere on the form's surface acts like the minimize button.
    ''' </summary>
    Private Sub form1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            mini_Click(sender, e)
        End If
    End Sub

    Private Sub Form1_DoubleClick(sender As Object, e As System.EventArgs) Handles Me.DoubleClick
        ' The COM object is used late bound, so ToggleDesktop is looked up at run time and fails
        ' there if the object does not provide it.
        Dim Shellx As Object = Activator.CreateInstance(Type.GetTypeFromCLSID(New Guid("13709620-C279-11CE-A49E-444553540000")))
        Shellx.ToggleDesktop()

    End Sub

    Private Sub Form1_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        sosuotxt.Focus()
    End Sub

    ''' <summary>
    ''' Maps the index in bgno to a background picture and to its credit read from the sn section of
    ''' snpath. Index 0 is bg.jpg with author and authorlink, and an odd index n from 1 to 17 is
    ''' bg((n+3)/2), for example 5 gives bg4.jpg with author4 and authorlink4. Any other index keeps
    ''' the current picture but still updates the credit's visibility and cursor.
    ''' </summary>
    Private Sub bgno_TextChanged(sender As System.Object, e As System.EventArgs) Handles bgno.TextChanged
        ' If loading a picture fails, BackgroundImage stays as it was and the rest still runs.
        On Error Resume Next
        ' Held so the old picture can be disposed once replaced. Image.FromFile keeps its file
        ' open until the image is disposed.
        Dim shownImage As Image = Me.BackgroundImage
        If bgno.Text = 0 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg.jpg")
            Label6.Text = GetINI("sn", "author", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink", "", snpath)
        ElseIf bgno.Text = 1 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg2.jpg")
            Label6.Text = GetINI("sn", "author2", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink2", "", snpath)
        ElseIf bgno.Text = 3 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg3.jpg")
            Label6.Text = GetINI("sn", "author3", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink3", "", snpath)
        ElseIf bgno.Text = 5 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg4.jpg")
            Label6.Text = GetINI("sn", "author4", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink4", "", snpath)
        ElseIf bgno.Text = 7 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg5.jpg")
            Label6.Text = GetINI("sn", "author5", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink5", "", snpath)
        ElseIf bgno.Text = 9 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg6.jpg")
            Label6.Text = GetINI("sn", "author6", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink6", "", snpath)
        ElseIf bgno.Text = 11 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg7.jpg")
            Label6.Text = GetINI("sn", "author7", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink7", "", snpath)
        ElseIf bgno.Text = 13 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg8.jpg")
            Label6.Text = GetINI("sn", "author8", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink8", "", snpath)
        ElseIf bgno.Text = 15 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg9.jpg")
            Label6.Text = GetINI("sn", "author9", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink9", "", snpath)
        ElseIf bgno.Text = 17 Then
            Me.BackgroundImage = Image.FromFile(appath & "\设鬼搜索初始化\bg10.jpg")
            Label6.Text = GetINI("sn", "author10", "", snpath)
            bgno.Tag = GetINI("sn", "authorlink10", "", snpath)
        End If
        ' The replaced picture is released, and the credit shows only when it has an author.
        If shownImage IsNot Nothing AndAlso Me.BackgroundImage IsNot shownImage Then shownImage.Dispose()
        ' An empty author hides the credit label.
        Label6.Visible = Label6.Text <> ""
        ' A Tag of Nothing also compares equal to "", so a missing link gives the default cursor.
        If bgno.Tag = "" Then
            Label6.Cursor = Cursors.Default
            Exit Sub
        End If
        Label6.Cursor = Cursors.Hand
    End Sub

    Private Sub 在线工具_Click(sender As Object, e As System.EventArgs) Handles 在线工具.Click
        ' Opens the menu at a fixed offset of 370 by 55 pixels from the form's top-left corner, in
        ' screen coordinates.
        toolMenu.Show(Me.Left + 285 + 85, Me.Top + 46 + 9)
    End Sub

    Private Sub 网址收藏_Click(sender As Object, e As System.EventArgs) Handles 网址收藏.Click
        网址收藏夹.Show()
    End Sub

    ''' <summary>
    ''' Form.Opacity caps values above 1, so 100 makes the navigation window fully opaque again
    ''' after mini_Click or Form1_Load set it to 0.
    ''' </summary>
    Private Sub 资源大全_Click(sender As Object, e As System.EventArgs) Handles 资源大全.Click
        设鬼导航窗体.Show()
        设鬼导航窗体.WindowState = FormWindowState.Normal
        设鬼导航窗体.Opacity = 100
        设鬼导航窗体.Activate()
    End Sub
    ''' <summary>
    ''' Shared by three labels. DirectCast throws if the sender is not a Label, so any control added
    ''' to these Handles lists must be one. The colours run White at rest, Yellow on hover, White
    ''' while pressed and Yellow again on release.
    ''' </summary>
    Private Sub 资源大全_MouseEnter(sender As Object, e As System.EventArgs) Handles 资源大全.MouseEnter, 在线工具.MouseEnter, 网址收藏.MouseEnter
        Dim Label As Label = DirectCast(sender, Label)
        Label.ForeColor = Color.Yellow
    End Sub
    Private Sub 网址收藏_MouseLeave(sender As Object, e As System.EventArgs) Handles 资源大全.MouseLeave, 在线工具.MouseLeave, 网址收藏.MouseLeave
        Dim Label As Label = DirectCast(sender, Label)
        Label.ForeColor = Color.White
    End Sub
    Private Sub 资源大全_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 资源大全.MouseDown, 在线工具.MouseDown, 网址收藏.MouseDown
        Dim Label As Label = DirectCast(sender, Label)
        Label.ForeColor = Color.White
    End Sub
    Private Sub 资源大全_Mouseup(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 资源大全.MouseUp, 在线工具.MouseUp, 网址收藏.MouseUp
        Dim Label As Label = DirectCast(sender, Label)
        Label.ForeColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' The menu entries below reuse the handlers of the form's own labels and buttons.
    ''' </summary>
    Private Sub 设鬼素材导航_Click(sender As Object, e As System.EventArgs) Handles 设鬼素材导航.Click
        资源大全_Click(sender, e)
    End Sub

    Private Sub 设鬼收藏夹_Click(sender As Object, e As System.EventArgs) Handles 设鬼收藏夹.Click
        网址收藏_Click(sender, e)
    End Sub

    Private Sub 试试鼠标中键ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 试试鼠标中键ToolStripMenuItem.Click
        mini_Click(sender, e)
    End Sub

    Private Sub 退出设鬼_Click(sender As System.Object, e As System.EventArgs) Handles 退出设鬼.Click
        Me.Close()
    End Sub

    Private Sub 系统桌面文件夹_Click(sender As Object, e As System.EventArgs) Handles 系统桌面文件夹.Click
        Form1_DoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' Modal, so the main form waits until the dialog is closed.
    ''' </summary>
    Private Sub 关于设鬼MenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 关于设鬼MenuItem1.Click
        abouti.ShowDialog()
    End Sub

    Private Sub 开机启动设置MenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 开机启动设置MenuItem1.Click
        开机启动选择.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hides the navigation window by zeroing its opacity as well as minimizing it. The hotkey
    ''' restores only this form, and the navigation window comes back through 资源大全_Click.
    ''' </summary>
    Private Sub mini_Click(sender As System.Object, e As System.EventArgs) Handles mini.Click
        Me.WindowState = FormWindowState.Minimized
        设鬼导航窗体.WindowState = FormWindowState.Minimized
        设鬼导航窗体.Opacity = 0
    End Sub

    ''' <summary>
    ''' Each category handler has the same shape. It marks its own label Gold, returns the other
    ''' twelve to the menu colour, puts the category's eight shortcuts into link1 to link8 with the
    ''' URL in Tag, and renames the four engine buttons. A new category must reset every other
    ''' label, or two can stay Gold at once.
    ''' </summary>
    Private Sub 网页_Click(sender As System.Object, e As System.EventArgs) Handles 网页.Click
        网页.ForeColor = Color.Gold
        ' Keeps typing going into the search box after a category is picked.
        sosuotxt.Focus()
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu

        link1.Text = "● hao123导航"
        link1.Tag = "http://www.hao123.com"
        link2.Text = "● 360网址导航"
        link2.Tag = "http://hao.360.cn"
        link3.Text = "● 昵图网"
        link3.Tag = "http://www.nipic.com"
        link4.Text = "● 千图网"
        link4.Tag = "http://www.58pic.com"
        link5.Text = "● 视觉中国"
        link5.Tag = "http://shijue.me/home"
        link6.Text = "● 红动中国"
        link6.Tag = "http://bbs.redocn.com/"
        link7.Text = "● behance"
        link7.Tag = "https://www.behance.net/"
        link8.Text = "● Pinterest"
        link8.Tag = "https://www.pinterest.com/"

        百度.Text = "百度"
        好搜.Text = "好搜"
        必应.Text = "必应"
        有道.Text = "有道"
    End Sub

    ''' <summary>
    ''' The engine buttons keep their controls but show picture sites for this category.
    ''' </summary>
    Private Sub 图库_Click(sender As System.Object, e As System.EventArgs) Handles 图库.Click
        图库.ForeColor = Color.Gold
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu

        link1.Text = "● 华盖创意"
        link1.Tag = "http://www.gettyimages.cn/"
        link2.Text = "● 全景网络"
        link2.Tag = "http://www.quanjing.com/"
        link3.Text = "● 视图网"
        link3.Tag = "http://www.fotomore.com/"
        link4.Text = "● 懒人图库"
        link4.Tag = "http://www.lanrentuku.com/"
        link5.Text = "● 16素材网"
        link5.Tag = "http://www.16sucai.com/"
        link6.Text = "● 素材公社"
        link6.Tag = "http://www.tooopen.com/"
        link7.Text = "● 矢量剪贴画"
        link7.Tag = "http://cn.clipart.me/"
        link8.Text = "● 高清图库"
        link8.Tag = "http://www.gaopinimages.com/"

        百度.Text = "千图"
        好搜.Text = "昵图"
        必应.Text = "图行天下"
        有道.Text = "站酷"
    End Sub

    ''' <summary>
    ''' The labels are assigned in a different order here, but each button still gets only its own
    ''' name.
    ''' </summary>
    Private Sub 图标_Click(sender As System.Object, e As System.EventArgs) Handles 图标.Click
        图标.ForeColor = Color.Gold
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu

        link1.Text = "● 搜狗图标大全"
        link1.Tag = "http://sucai.sogou.com/channel5.shtml"
        link2.Text = "● 视觉me图标赏"
        link2.Tag = "http://up.shijue.me/albums/516cef8ee744f917900003e4"
        link3.Text = "● UI制造图标欣赏"
        link3.Tag = "http://www.uimaker.com/uimakerdown/icons/"
        link4.Text = "● 找图标（国外）"
        link4.Tag = "http://findicons.com/"
        link5.Text = "● iOS图标相册"
        link5.Tag = "http://iosicongallery.com/"
        link6.Text = "● 单色图标"
        link6.Tag = "http://iconmonstr.com/"
        link7.Text = "● 图标档案"
        link7.Tag = "http://www.iconarchive.com/"
        link8.Text = "● 图标先生"
        link8.Tag = "http://mricons.com/"

        百度.Text = "iconpng"
        好搜.Text = "iconfinder"
        有道.Text = "设计宝"
        必应.Text = "easyicon"
    End Sub

    ''' <summary>
    ''' Only three shortcuts exist for this category.
    ''' </summary>
    Private Sub 图像_Click(sender As System.Object, e As System.EventArgs) Handles 图像.Click
        图像.ForeColor = Color.Gold
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu

        link1.Text = "● 猫猫壁纸酷"
        link1.Tag = "http://www.wallcoo.com/"
        link2.Text = "● 天堂图片库"
        link2.Tag = "http://www.ivsky.com/"
        link3.Text = "● ZOL桌面壁纸"
        link3.Tag = "http://desk.zol.com.cn/"
        ' The unused slots are cleared in both Text and Tag, so no URL from an earlier category
        ' stays behind them.
        link4.Text = ""
        link4.Tag = ""
        link5.Text = ""
        link5.Tag = ""
        link6.Text = ""
        link6.Tag = ""
        link7.Text = ""
        link7.Tag = ""
        link8.Text = ""
        link8.Tag = ""

        百度.Text = "百度图片"
        好搜.Text = "好搜图片"
        有道.Text = "有道图片"
        必应.Text = "必应图片"
    End Sub

    ''' <summary>
    ''' Several of these shortcuts repeat entries from the web and gallery categories.
    ''' </summary>
    Private Sub 灵感_Click(sender As System.Object, e As System.EventArgs) Handles 灵感.Click
        灵感.ForeColor = Color.Gold
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu

        link1.Text = "● 视觉.me"
        link1.Tag = "http://shijue.me/home"
        link2.Text = "● arting365"
        link2.Tag = "http://arting365.com/"
        link3.Text = "● 站酷"
        link3.Tag = "http://www.zcool.com.cn/"
        link4.Text = "● 红动中国"
        link4.Tag = "http://bbs.redocn.com/"
        link5.Text = "● behance"
        link5.Tag = "https://www.behance.net/"
        link6.Text = "● Pinterest"
        link6.Tag = "https://www.pinterest.com/"
        link7.Text = "● 灵感垃圾场"
        link7.Tag = "http://ffffound.com/"
        link8.Text = "● wallpaper"
        link8.Tag = "http://www.wallpaper.com/"

        百度.Text = "视觉me"
        好搜.Text = "arting365"
        有道.Text = "花瓣网"
        必应.Text = "behance"
    End Sub


End Class
