' Drives the main form's quick tools: a two-stage search automation in the embedded WebBrowser,
' hover and press feedback for the tool labels, and click handlers that start bundled programs,
' show other forms or open web pages. The search automation keeps its state in sosuoClick.Text. A
' value naming a site means the search form still has to be filled and submitted. The same value
' with 完成 appended means the next top-level page is handed to the system browser. The hover
' handlers share the notes label, and Option Compare Text makes every = string test here ignore
' case, including the class and URL checks.
Option Compare Text
Imports System
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports Microsoft.Win32
Imports System.IO.Path

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after each page or frame finishes loading and advances whichever site stage
    ''' sosuoClick.Text names. The three If blocks are independent, but each stage value belongs to
    ''' only one block, so a single load event acts for at most one site. For example, when block
    ''' one moves the label from 3D模型云 to 3D模型云完成, blocks two and three compare against their own
    ''' strings and do nothing. Any other label value leaves the page alone.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ' DocumentCompleted also fires for each frame, so e.Url must equal the control's own Url
        ' for the handler to act only on the top-level document. A completion on the home address
        ' is skipped. Any other top-level page, such as the results page after the click, is
        ' opened externally. Nothing here resets the label, so each later qualifying load is
        ' opened as well.
        If sosuoClick.Text = "3D模型云完成" And e.Url.ToString = WebBrowser1.Url.ToString And WebBrowser1.Url.ToString <> "http://www.moxingyun.com/" Then '否则重定向网页后自动浏览器打开
            ' Process.Start given an address goes through the shell, so the default browser opens
            ' the page the embedded control has just loaded.
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)

        ElseIf sosuoClick.Text = "3D模型云" AndAlso WebBrowser1.Document.All("key") IsNot Nothing Then


            ' The page needs an element whose id or name is key. A page without it, such as an
            ' error or redirect page, is passed over and the label waits for the next page.
            WebBrowser1.Document.All("key").SetAttribute("value", sosuotxt.Text)  'key为输入框的id ，一开始设置再继续
            ' Clicks only the first input whose class matches, which submits the text just written
            ' into key. If no input matches, nothing is submitted, but the label still advances
            ' below.
            For Each element As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                ' GetAttribute is given "classname" because the WebBrowser control reports the
                ' class attribute under that name. Under Option Compare Text the test ignores case
                ' but is otherwise exact, so an element carrying an extra class does not match.
                If element.GetAttribute("classname") = "mx_sobtn r" Then
                    element.InvokeMember("click")
                    Exit For
                End If
            Next
            ' Reached only when the key element exists. A page without it leaves the label at its
            ' first-stage value, so the next completed page is tried again.
            sosuoClick.Text = "3D模型云完成"

        End If

        ' Second stage for the second site, with its own excluded address; the frame check works
        ' as in the first block.
        If sosuoClick.Text = "材质3D学院完成" And e.Url.ToString = WebBrowser1.Url.ToString And WebBrowser1.Url.ToString <> "http://www.3dxy.com/vray/" Then '否则重定向网页后自动浏览器打开
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)

        ElseIf sosuoClick.Text = "材质3D学院" Then

            ' Unlike the other two sites, no key element is required. The query goes into every
            ' input whose class is searchInput, and for each one the inner loop clicks the first
            ' input with class searchBtn. If no field matches, nothing is typed or clicked, yet
            ' the label still moves to its 完成 value, so the next top-level page other than the
            ' excluded address opens in the system browser.
            For Each element As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("classname") = "searchInput" Then
                    element.SetAttribute("value", sosuotxt.Text)
                    For Each searchButton As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                        If searchButton.GetAttribute("classname") = "searchBtn" Then
                            searchButton.InvokeMember("click")
                            Exit For
                        End If
                    Next
                End If
            Next
            sosuoClick.Text = "材质3D学院完成"

        End If


        ' Third site, with the same flow as the first. Only the excluded address and the stage
        ' strings differ, so the page must offer the same key field and the same button class as
        ' the first site.
        If sosuoClick.Text = "材质模型云完成" And e.Url.ToString = WebBrowser1.Url.ToString And WebBrowser1.Url.ToString <> "http://www.moxingyun.com/vray/bzcz/" Then '否则重定向网页后自动浏览器打开
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)

        ElseIf sosuoClick.Text = "材质模型云" AndAlso WebBrowser1.Document.All("key") IsNot Nothing Then


            WebBrowser1.Document.All("key").SetAttribute("value", sosuotxt.Text)  'key为输入框的id ，一开始设置再继续
            ' As with the first site, the first matching button is clicked and the loop stops; the
            ' label below advances even when no button was found.
            For Each element As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("classname") = "mx_sobtn r" Then
                    element.InvokeMember("click")
                    Exit For
                End If
            Next
            sosuoClick.Text = "材质模型云完成"

        End If


    End Sub

    '鼠标指向后-字体变色
    Private Sub 字体浏览器_mousedown(sender As Object, e As EventArgs) Handles 字体浏览器.MouseDown
        字体浏览器.ForeColor = Color.Gold
    End Sub
    ''' <summary>
    ''' Pressing any tool label turns it gold. Its MouseUp is wired to the matching MouseEnter
    ''' handler, so releasing the button over the label sets it back to yellow.
    ''' </summary>
    Private Sub 高清截屏_mousedown(sender As Object, e As EventArgs) Handles 高清截屏.MouseDown
        高清截屏.ForeColor = Color.Gold
    End Sub
    Private Sub 屏幕涂鸦_mousedown(sender As Object, e As EventArgs) Handles 屏幕涂鸦.MouseDown
        屏幕涂鸦.ForeColor = Color.Gold
    End Sub
    Private Sub 屏幕取色_mousedown(sender As Object, e As EventArgs) Handles 屏幕取色.MouseDown
        屏幕取色.ForeColor = Color.Gold
    End Sub
    Private Sub 便签_mousedown(sender As Object, e As EventArgs) Handles 便签.MouseDown
        便签.ForeColor = Color.Gold
    End Sub
    Private Sub 提取网站图标_mousedown(sender As Object, e As EventArgs) Handles 提取网站图标.MouseDown
        提取网站图标.ForeColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Fires when the pointer enters the label or its panel, or when the button is released on the
    ''' label. It highlights the label and writes the tool's name into notes. Each tool has its own
    ''' Left value so the name sits under that tool.
    ''' </summary>
    Private Sub 字体浏览器_MouseEnter(sender As Object, e As EventArgs) Handles 字体浏览器.MouseEnter, 字体浏览器.MouseUp, Panel7.MouseEnter
        字体浏览器.ForeColor = Color.Yellow
        notes.Text = "字体浏览器"
        notes.Left = 15
    End Sub
    Private Sub 高清截屏_MouseEnter(sender As Object, e As EventArgs) Handles 高清截屏.MouseEnter, 高清截屏.MouseUp, Panel12.MouseEnter
        高清截屏.ForeColor = Color.Yellow
        ' Worked case: entering 高清截屏 writes its name into notes at Left 178. Leaving the label
        ' puts the default hint back at Left 35.
        notes.Text = "高清截屏"
        notes.Left = 178
    End Sub
    Private Sub 屏幕涂鸦_MouseEnter(sender As Object, e As EventArgs) Handles 屏幕涂鸦.MouseEnter, 屏幕涂鸦.MouseUp, Panel11.MouseEnter
        屏幕涂鸦.ForeColor = Color.Yellow
        notes.Text = "屏幕涂鸦"
        notes.Left = 147
    End Sub
    Private Sub 屏幕取色_MouseEnter(sender As Object, e As EventArgs) Handles 屏幕取色.MouseEnter, 屏幕取色.MouseUp, Panel8.MouseEnter
        屏幕取色.ForeColor = Color.Yellow
        notes.Text = "屏幕取色"
        notes.Left = 86
    End Sub
    Private Sub 便签_MouseEnter(sender As Object, e As EventArgs) Handles 便签.MouseEnter, 便签.MouseUp, Panel6.MouseEnter
        便签.ForeColor = Color.Yellow
        notes.Text = "设鬼图文便签"
        notes.Left = 47
    End Sub
    Private Sub 提取网站图标_MouseEnter(sender As Object, e As EventArgs) Handles 提取网站图标.MouseEnter, 提取网站图标.MouseUp, Panel13.MouseEnter
        提取网站图标.ForeColor = Color.Yellow
        notes.Text = "提取网站图标"
        notes.Left = 200
    End Sub
    ''' <summary>
    ''' 色彩搭配 has no MouseDown handler and its MouseUp is not wired here, so pressing it never turns
    ''' it gold. Its panel, Panel9, is also wired to the leave handler below.
    ''' </summary>
    Private Sub 色彩搭配_MouseEnter(sender As Object, e As EventArgs) Handles 色彩搭配.MouseEnter, Panel9.MouseEnter
        色彩搭配.ForeColor = Color.Yellow
        notes.Text = "色彩搭配"
        notes.Left = 117
    End Sub

    ''' <summary>
    ''' Every leave handler restores the menu system colour and the shared hint at Left 35,
    ''' whichever tool was highlighted. They differ only in which label they recolour.
    ''' </summary>
    Private Sub 字体浏览器_MouseLeave(sender As Object, e As EventArgs) Handles 字体浏览器.MouseLeave
        字体浏览器.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    Private Sub 高清截屏_MouseLeave(sender As Object, e As EventArgs) Handles 高清截屏.MouseLeave
        高清截屏.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    Private Sub 屏幕涂鸦_MouseLeave(sender As Object, e As EventArgs) Handles 屏幕涂鸦.MouseLeave
        屏幕涂鸦.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    Private Sub 屏幕取色_MouseLeave(sender As Object, e As EventArgs) Handles 屏幕取色.MouseLeave
        屏幕取色.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    Private Sub 便签_MouseLeave(sender As Object, e As EventArgs) Handles 便签.MouseLeave
        便签.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    Private Sub 提取网站图标_MouseLeave(sender As Object, e As EventArgs) Handles 提取网站图标.MouseLeave
        提取网站图标.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    ''' <summary>
    ''' Also bound to Panel9.MouseLeave, so leaving that panel resets the hint even if the pointer
    ''' never reached the label.
    ''' </summary>
    Private Sub 色彩搭配_MouseLeave(sender As Object, e As EventArgs) Handles 色彩搭配.MouseLeave, Panel9.MouseLeave
        色彩搭配.ForeColor = SystemColors.Menu
        notes.Text = "以上为常用快捷工具，点击打开"
        notes.Left = 35
    End Sub
    '鼠标指向后-字体变色完毕

    '点击后
    Private Sub 字体浏览器_click(sender As Object, e As EventArgs) Handles 字体浏览器.Click
        ' On Error Resume Next discards any failure from Process.Start, such as a missing program,
        ' so the click then has no visible effect.
        On Error Resume Next
        ' The program is found under a subfolder of the application's start directory rather than
        ' the working directory, so launching from elsewhere does not change the path.
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼搜索初始化\FontViewOK.exe ")
    End Sub
    Private Sub 便签_click(sender As Object, e As EventArgs) Handles 便签.Click
        ' Shows the default instance of the note form. It is restored from minimized first and
        ' then activated so it comes to the front. Errors are ignored, as in the other tool
        ' clicks.
        On Error Resume Next
        设鬼便签.WindowState = FormWindowState.Normal
        设鬼便签.Show()
        设鬼便签.Activate()
    End Sub
    Private Sub 屏幕取色_click(sender As Object, e As EventArgs) Handles 屏幕取色.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼搜索初始化\GetColor.exe")
    End Sub
    Private Sub 色彩搭配_click(sender As Object, e As EventArgs) Handles 色彩搭配.Click
        On Error Resume Next
        ' Opens a web page instead of a local tool. The shell passes the address to the default
        ' browser, and any failure is dropped silently rather than reported as the menu items
        ' below report it.
        System.Diagnostics.Process.Start("http://www.peise.net/tools/web/")
    End Sub
    Private Sub 屏幕涂鸦_click(sender As Object, e As EventArgs) Handles 屏幕涂鸦.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼搜索初始化\screenpaint.exe ")

    End Sub
    Private Sub 高清截屏_click(sender As Object, e As EventArgs) Handles 高清截屏.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼搜索初始化\fastCapture.exe")

    End Sub
    Private Sub 提取网站图标_click(sender As Object, e As EventArgs) Handles 提取网站图标.Click
        ' Shows the icon extraction form's default instance without touching its window state, so
        ' a minimized window stays minimized.
        On Error Resume Next
        网站图标提取.Show()

    End Sub

    ''' <summary>
    ''' Each menu item from here on opens one address in the default browser through the shell. On
    ''' failure the exception is caught, and SendMail receives a fixed recipient, a fixed subject, a
    ''' text naming the item, and Nothing as its last argument.
    ''' </summary>
    Private Sub Adobe配色ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Adobe配色ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://color.adobe.com/zh/create/color-wheel/")
        Catch ex As Exception
            ' ex is not passed on, so the third argument is the only thing telling which item
            ' failed. Keep it specific when adding items.
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "Adobe配色ToolStripMenuItem_Click", Nothing)
        End Try

    End Sub

    Private Sub 在线配色网ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线配色网ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.peise.net/tools/web/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "在线配色网ToolStripMenuItem_Click", Nothing)
        End Try

    End Sub

    Private Sub 在线记事本ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线记事本ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://notepad.cc/mynotes01")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "在线记事本ToolStripMenuItem_Click", Nothing)
        End Try

    End Sub

    Private Sub 百度脑图ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度脑图ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://naotu.baidu.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度脑图ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 微软在线办公ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 微软在线办公ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://www.office.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "微软在线办公ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub Sway在线PPTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Sway在线PPTToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://sway.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "Sway在线PPTToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 在线图表创建ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线图表创建ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://www.draw.io/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "在线图表创建ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 提交网址到百度ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 提交网址到百度ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://zhanzhang.baidu.com/linksubmit/url")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "提交网址到百度ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 提交网址到好搜ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 提交网址到好搜ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://info.so.360.cn/site_submit.html")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "提交网址到好搜ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 提交网址到搜狗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 提交网址到搜狗ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.sogou.com/feedback/urlfeedback.php")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "提交网址到搜狗ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 提交网址到必应ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 提交网址到必应ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.bing.com/toolbox/submit-site-url")
        Catch ex As Exception
            ' Unlike the earlier items, the label here drops the ToolStripMenuItem suffix. Any
            ' report matching on these labels has to accept both forms.
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "提交网址到必应", Nothing)
        End Try
    End Sub

    Private Sub Ico图标生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Ico图标生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.bitbug.net/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "Ico图标生成", Nothing)
        End Try
    End Sub

    Private Sub Banner在线制作ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Banner在线制作ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.55.la/banner/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", " Banner在线制作", Nothing)
        End Try
    End Sub

    Private Sub GIFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GIFToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.kantu.com/tool/gif/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "GIFToolStripMenuItem", Nothing)
        End Try
    End Sub

    Private Sub UTF8代码转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UTF8代码转换ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://tool.chinaz.com/Tools/UTF-8.aspx")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "UTF8代码转换", Nothing)
        End Try
    End Sub

    Private Sub 二维码生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 二维码生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://cli.im/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "二维码生成", Nothing)
        End Try
    End Sub

    Private Sub 香港国外空间ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 香港国外空间ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://service.technetcal.com/index.php")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "香港国外空间", Nothing)
        End Try
    End Sub

    Private Sub 国内免费空间ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 国内免费空间ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.zhujiwu.com/vhost/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "国内免费空间", Nothing)
        End Try
    End Sub

    Private Sub 百度短网址ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度短网址ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://dwz.cn/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度短网址", Nothing)
        End Try
    End Sub

    Private Sub 百度统计ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度统计ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://tongji.baidu.com/web/welcome/login")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度统计", Nothing)
        End Try
    End Sub

    Private Sub 百度分享代码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度分享代码ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://share.baidu.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度分享代码", Nothing)
        End Try
    End Sub

    Private Sub 百度地图生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度地图生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://api.map.baidu.com/lbsapi/creatmap/index.html")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度地图生成", Nothing)
        End Try
    End Sub

    Private Sub 百度站长平台ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百度站长平台ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://zhanzhang.baidu.com")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "百度站长平台", Nothing)
        End Try
    End Sub

    Private Sub 短网址生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 短网址生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.rdcnzz.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "短网址生成", Nothing)
        End Try
    End Sub

    Private Sub 点击统计ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 点击统计ToolStripMenuItem.Click
        Try
            ' Opens the same address as the item above; only the label handed to SendMail differs.
            System.Diagnostics.Process.Start("http://www.rdcnzz.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "点击统计", Nothing)
        End Try
    End Sub

    Private Sub 微信编辑器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 微信编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://bj.96weixin.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "微信编辑器", Nothing)
        End Try
    End Sub

    Private Sub 编辑器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.135editor.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "编辑器ToolStripMenuItem_Click", Nothing)
        End Try
    End Sub

    Private Sub 微信编辑器ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 微信编辑器ToolStripMenuItem1.Click
        Try
            System.Diagnostics.Process.Start("http://www.weixinbianjiqi.com/")
        Catch ex As Exception
            ' Belongs to the second control with this caption, the one whose name ends in 1. It
            ' passes the same label as the first 微信编辑器 item, so the two are reported alike.
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "微信编辑器", Nothing)
        End Try
    End Sub

    Private Sub 易企微编辑器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 易企微编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://bjq.e7wei.cn/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "易企微编辑器", Nothing)
        End Try
    End Sub

    Private Sub I排版ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles I排版ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.ipaiban.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "I排版", Nothing)
        End Try
    End Sub

    Private Sub H5特效全鉴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles H5特效全鉴ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://fff.cmiscm.com/#!/main")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "H5特效全鉴", Nothing)
        End Try
    End Sub

    Private Sub 点点客海报ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 点点客海报ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.dodoca.com/index/index")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "点点客海报", Nothing)
        End Try
    End Sub

    Private Sub 初页ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 初页ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://chuye.cloud7.com.cn/account/login")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "初页", Nothing)
        End Try
    End Sub

    Private Sub 秀米秀制作ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 秀米秀制作ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://xiumi.us/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "秀米秀制作", Nothing)
        End Try
    End Sub

    Private Sub 易企秀ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 易企秀ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://eqxiu.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "易企秀", Nothing)
        End Try
    End Sub

    Private Sub 意派epud360ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 意派epud360ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.epub360.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "意派", Nothing)
        End Try
    End Sub

    Private Sub 易传单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 易传单ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.echuandan.com/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "易传单", Nothing)
        End Try
    End Sub

    Private Sub Vxplo互动大师ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Vxplo互动大师ToolStripMenuItem.Click
        Try
            ' Last of the menu items. A new item follows the same shape: Try, Process.Start with
            ' its address, and a SendMail call naming the item in the Catch.
            System.Diagnostics.Process.Start("http://www.ih5.cn/")
        Catch ex As Exception
            SendMail("support@mail.example", "设鬼搜索程序错误反馈：", "Vxplo互动大师", Nothing)
        End Try
    End Sub
    '点击后完毕

End Class
