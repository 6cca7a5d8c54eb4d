' Wires menu items and eight link labels on the main form to external web pages, each handler
' passing either a fixed address or a label's Tag to Process.Start, which opens it through the
' shell. Every menu handler follows one pattern: try to start the address, and if that throws,
' call SendMail with a fixed recipient, a fixed subject prefix, the menu entry's caption as the
' third argument and Nothing as the fourth. The handlers share no state and can fire in any order.
' Option Compare Text makes the string comparisons in this file ignore case, including the
' label-name checks near the end.
Option Compare Text

Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports Mp3Lyrics
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "搜狐快站、Wix、MAKA、Froont、云来、最酷网、兔展"

    ''' <summary>
    ''' Process.Start gets a URL rather than an executable path, so the shell chooses the program
    ''' registered for the http scheme. If there is no handler or the launch fails, the exception
    ''' goes to the Catch. The exception object is not passed on, so a report names the failing
    ''' entry only by the third argument's text.
    ''' </summary>
    Private Sub 搜狐快站ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 搜狐快站ToolStripMenuItem.Click
        Try
            Process.Start("http://zhan.sohu.com/")
        Catch ex As Exception
            ' The third argument repeats the menu caption, here 搜狐快站, so a report can be matched
            ' to the item that failed. A new entry copied from this one needs both its address and
            ' this text changed.
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "搜狐快站", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same launch-then-report shape as the handler above; only the address and the report text
    ''' differ.
    ''' </summary>
    Private Sub WixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WixToolStripMenuItem.Click
        Try
            Process.Start("http://www.wix.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "Wix", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' MAKA is used as both the menu caption and the report text, which keeps reports searchable by
    ''' the visible menu name.
    ''' </summary>
    Private Sub MAKAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MAKAToolStripMenuItem.Click
        Try
            Process.Start("http://www.maka.im/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "MAKA", Nothing)
        End Try
    End Sub

    Private Sub FroontToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FroontToolStripMenuItem.Click
        Try
            Process.Start("http://froont.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", " Froont", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The address host differs from the menu caption, so the report text 云来 is the only link
    ''' between a failure report and this entry.
    ''' </summary>
    Private Sub 云来ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 云来ToolStripMenuItem.Click
        Try
            Process.Start("http://www.liveapp.cn/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "云来", Nothing)
        End Try
    End Sub

    Private Sub 最酷网ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 最酷网ToolStripMenuItem.Click
        Try
            Process.Start("http://www.zuiku.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "最酷网", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Last handler in the 搜狐快站 group; the blank line before Try has no effect on behaviour.
    ''' </summary>
    Private Sub 兔展ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 兔展ToolStripMenuItem.Click

        Try
            Process.Start("http://www.rabbitpre.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "兔展", Nothing)
        End Try
    End Sub

#End Region


#Region "图片处理"

    ''' <summary>
    ''' First entry of the 图片处理 group. Every entry in this region sends the same subject prefix, so
    ''' only the third argument tells the reports apart.
    ''' </summary>
    Private Sub 在线美图秀秀ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线美图秀秀ToolStripMenuItem.Click
        Try
            Process.Start("http://xiuxiu.web.meitu.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线美图秀秀", Nothing)
        End Try
    End Sub

    Private Sub 图片快速处理ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片快速处理ToolStripMenuItem.Click
        Try
            ' The address includes a path, so the browser opens a specific tool page under the
            ' site rather than its home page. The next handler uses a sibling path on the same
            ' host.
            Process.Start("http://www.kantu.com/tool/express/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片快速处理", Nothing)
        End Try
    End Sub

    Private Sub 图片美化ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片美化ToolStripMenuItem.Click
        Try
            Process.Start("http://www.kantu.com/tool/meitu/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片美化", Nothing)
        End Try
    End Sub

    Private Sub 照片特效ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 照片特效ToolStripMenuItem.Click
        Try
            Process.Start("http://www.3464.com/Tools/alloyphoto/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "照片特效", Nothing)
        End Try
    End Sub

    Private Sub 在线PSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线PSToolStripMenuItem.Click
        Try
            ' The https scheme goes through the same shell handling as the http addresses; the
            ' Catch path is unchanged.
            Process.Start("https://pixlr.com/editor/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线PS", Nothing)
        End Try
    End Sub

    Private Sub 图片处理PSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片处理PSToolStripMenuItem.Click
        Try
            Process.Start("http://www.kantu.com/tool/ps/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片处理PS", Nothing)
        End Try
    End Sub

    Private Sub 批量图片处理ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 批量图片处理ToolStripMenuItem.Click
        Try
            ' This path-style address has no trailing slash, and it reaches the shell exactly as
            ' written.
            Process.Start("http://www.utsing.cn/tupian/piliang")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "批量图片处理", Nothing)
        End Try
    End Sub

    Private Sub 图片加水印ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片加水印ToolStripMenuItem.Click
        Try
            Process.Start("http://picmarkr.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片加水印", Nothing)
        End Try
    End Sub

    Private Sub 批量加水印ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 批量加水印ToolStripMenuItem.Click
        Try
            Process.Start("http://batch.p12345.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "批量加水印", Nothing)
        End Try
    End Sub

    Private Sub 照片变卡通ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 照片变卡通ToolStripMenuItem.Click
        Try
            Process.Start("http://cn.kusocartoon.com/photo-to-cartoon.php")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "照片变卡通", Nothing)
        End Try
    End Sub

    Private Sub 图片去背景ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片去背景ToolStripMenuItem.Click
        Try
            Process.Start("http://www.2gei.com/bgremover")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片去背景", Nothing)
        End Try
    End Sub

    Private Sub 图片格式转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图片格式转换ToolStripMenuItem.Click
        Try
            ' The 格式转换 region's 图片格式转换2ToolStripMenuItem1_Click opens this same address and sends
            ' the same report text, 图片格式转换. A report alone therefore cannot show which of the two
            ' menu items raised it.
            Process.Start("http://pic.55.la/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片格式转换", Nothing)
        End Try
    End Sub

    Private Sub 人脸拼图ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 人脸拼图ToolStripMenuItem.Click
        Try
            Process.Start("http://www.facemake.net/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "人脸拼图", Nothing)
        End Try
    End Sub

#End Region


#Region "在线生成"

    ''' <summary>
    ''' First entry of the 在线生成 group, with the same launch-then-report pattern and its caption as
    ''' the report text.
    ''' </summary>
    Private Sub 在线书法字生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线书法字生成ToolStripMenuItem.Click
        Try
            Process.Start("http://www.3312345.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线书法字生成", Nothing)
        End Try
    End Sub

    Private Sub 各种字体生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 各种字体生成ToolStripMenuItem.Click
        Try
            Process.Start("http://www.qt86.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "各种字体生成", Nothing)
        End Try
    End Sub

    Private Sub 在线书法字转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线书法字转换ToolStripMenuItem.Click
        Try
            Process.Start("http://sf.kdd.cc/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线书法字转换", Nothing)
        End Try
    End Sub

    Private Sub 字体下载大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 字体下载大全ToolStripMenuItem.Click
        Try
            ' The address points at a single listing page rather than a site root, so it opens
            ' directly on that list.
            Process.Start("http://www.ps123.net/photoshop/List/Allfont_cn.html")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "字体下载大全", Nothing)
        End Try
    End Sub

    Private Sub 在线涂鸦国内ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线涂鸦国内ToolStripMenuItem.Click
        Try
            ' 在线PS作图ToolStripMenuItem_Click below opens this same address. The two entries differ
            ' only in the report text each sends.
            Process.Start("http://shuxia.cc/tuya/create/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线涂鸦国内", Nothing)
        End Try
    End Sub

    Private Sub 在线PS作图ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线PS作图ToolStripMenuItem.Click
        Try
            ' Shares its address with 在线涂鸦国内ToolStripMenuItem_Click, but reports under its own
            ' caption 在线PS作图.
            Process.Start("http://shuxia.cc/tuya/create/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线PS作图", Nothing)
        End Try
    End Sub

    Private Sub 在线涂鸦国外ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线涂鸦国外ToolStripMenuItem.Click
        Try
            Process.Start("http://www.pixvi.net/piline/drawer.php")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线涂鸦国外", Nothing)
        End Try
    End Sub

    Private Sub 在线绘画神器ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 在线绘画神器ToolStripMenuItem.Click
        Try
            Process.Start("http://www.17huahua.com/art/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "在线绘画神器", Nothing)
        End Try
    End Sub

    Private Sub 白板讨论工具ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 白板讨论工具ToolStripMenuItem.Click
        Try
            Process.Start("https://bearyboard.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "白板讨论工具", Nothing)
        End Try
    End Sub

    Private Sub 暴走漫画DIYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 暴走漫画DIYToolStripMenuItem.Click
        Try
            ' The address ends in a numeric path segment, and that segment is passed through
            ' unchanged as part of the URL.
            Process.Start("http://baozou.com/makers/1")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "暴走漫画DIY", Nothing)
        End Try
    End Sub

    Private Sub 图案背景生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 图案背景生成ToolStripMenuItem.Click
        Try
            Process.Start("http://bgpatterns.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图案背景生成", Nothing)
        End Try
    End Sub

    Private Sub 布纹背景生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 布纹背景生成ToolStripMenuItem.Click
        Try
            Process.Start("http://www.tartanmaker.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "布纹背景生成", Nothing)
        End Try
    End Sub

    Private Sub 条纹背景生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 条纹背景生成ToolStripMenuItem.Click
        Try
            Process.Start("http://www.stripegenerator.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "条纹背景生成", Nothing)
        End Try
    End Sub

    Private Sub 多边形图片生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 多边形图片生成ToolStripMenuItem.Click
        Try
            ' Like the next handler, this opens a generator page by full path; failures report
            ' under the caption text.
            Process.Start("http://snorpey.github.io/triangulation/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "多边形图片生成", Nothing)
        End Try
    End Sub

    Private Sub 多边形背景生成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 多边形背景生成ToolStripMenuItem.Click
        Try
            Process.Start("http://qrohlf.com/trianglify-generator/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "多边形背景生成", Nothing)
        End Try
    End Sub

#End Region

#Region "权威辞典"


    ''' <summary>
    ''' First entry of the 权威辞典 group. The dictionary links follow the same pattern, and the report
    ''' text equals each menu caption.
    ''' </summary>
    Private Sub 爱词霸ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 爱词霸ToolStripMenuItem.Click
        Try
            Process.Start("http://www.iciba.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "爱词霸", Nothing)
        End Try
    End Sub

    Private Sub 汉典网ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 汉典网ToolStripMenuItem.Click
        Try
            Process.Start("http://www.zdic.net/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "汉典网", Nothing)
        End Try
    End Sub

    Private Sub 综合辞典ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 综合辞典ToolStripMenuItem.Click
        Try
            Process.Start("http://www.ourdict.cn/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "综合辞典", Nothing)
        End Try
    End Sub

    Private Sub 新华字典ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新华字典ToolStripMenuItem.Click
        Try
            ' This address and the 成语词典 address below are on the same host with different
            ' subdomains, so each opens separately.
            Process.Start("http://xh.5156edu.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "新华字典", Nothing)
        End Try
    End Sub

    Private Sub 成语词典ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 成语词典ToolStripMenuItem.Click
        Try
            Process.Start("http://cy.5156edu.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "成语词典", Nothing)
        End Try
    End Sub

#End Region

#Region "格式转换"

    ''' <summary>
    ''' PDF转换1 and PDF转换2 open two different addresses. The report text keeps the number, so
    ''' failures from the two can be told apart.
    ''' </summary>
    Private Sub PDF转换1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PDF转换1ToolStripMenuItem.Click
        Try
            Process.Start("http://exceltopdf.55.la/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "PDF转换1", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The control and handler names end in ToolStripMenuItem1, but the report text is just PDF转换2.
    ''' Search by that text, not by the control name, when tracing a report.
    ''' </summary>
    Private Sub PDF转换2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PDF转换2ToolStripMenuItem1.Click
        Try
            Process.Start("http://www.pdfdo.com/m/default.html")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "PDF转换2", Nothing)
        End Try
    End Sub

    Private Sub 图片格式转换2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 图片格式转换2ToolStripMenuItem1.Click
        Try
            Process.Start("http://pic.55.la/")
        Catch ex As Exception
            ' Same address and same report text as 图片格式转换ToolStripMenuItem_Click in the 图片处理
            ' region.
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "图片格式转换", Nothing)
        End Try
    End Sub

    Private Sub 全能格式转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全能格式转换ToolStripMenuItem.Click
        Try
            ' A single address serves as the 全能格式转换 entry; there is no fallback address if the
            ' launch fails.
            Process.Start("http://www.convertfiles.com/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "全能格式转换", Nothing)
        End Try
    End Sub

#End Region

#Region "转换工具"

    ''' <summary>
    ''' First entry of the 转换工具 group, with the same pattern as the other menu handlers.
    ''' </summary>
    Private Sub 简繁体转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 简繁体转换ToolStripMenuItem.Click
        Try
            Process.Start("http://www.aies.cn/")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "简繁体转换", Nothing)
        End Try
    End Sub

    Private Sub 尺寸单位转换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 尺寸单位转换ToolStripMenuItem.Click
        Try
            ' A deep path opens the conversion page directly rather than the site's front page.
            Process.Start("http://www.zhuanhuanqi.com/danwei/danwei.html")
        Catch ex As Exception
            SendMail("feedback@mail.example", "设鬼搜索程序错误反馈：", "尺寸单位转换", Nothing)
        End Try
    End Sub

#End Region

#Region "链接小工具"

    ''' <summary>
    ''' One handler serves eight labels through its Handles list, and the order of that list does
    ''' not matter. The address to open is read from the clicked label's Tag, so each Tag must hold
    ''' a URL or path. Adding a ninth label means listing its MouseClick here and adding a matching
    ''' branch below.
    ''' </summary>
    Private Sub link1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
        Handles link1.MouseClick, link2.MouseClick, link3.MouseClick, link4.MouseClick, link8.MouseClick, link7.MouseClick, _
            link6.MouseClick, link5.MouseClick

        ' With On Error Resume Next, a failed launch (an empty or unusable Tag, or no registered
        ' handler) is skipped silently. No report is sent, unlike the menu handlers, which call
        ' SendMail from their Catch blocks.
        On Error Resume Next
        Dim x As Label
        ' Assigning the Object sender to a Label variable relies on implicit narrowing. It throws
        ' at run time if the sender is not a Label, and under On Error Resume Next that error is
        ' skipped rather than raised.
        x = sender
        ' Under Option Compare Text these Name checks ignore case, so a control named Link1 would
        ' also match. Only the first matching branch runs, and a name outside link1 to link8
        ' matches none, so the click does nothing.
        If x.Name = "link1" Then
            ' Tag is typed Object and is converted to String late-bound before Process.Start
            ' receives it. Whatever text the Tag holds is used directly as the file name or URL to
            ' start.
            Process.Start(link1.Tag)
        ElseIf x.Name = "link2" Then
            Process.Start(link2.Tag)
        ElseIf x.Name = "link3" Then
            Process.Start(link3.Tag)
        ElseIf x.Name = "link4" Then
            Process.Start(link4.Tag)
        ElseIf x.Name = "link5" Then
            ' The branches test link5 after link4 even though the Handles list names link8 to
            ' link5 in reverse; branch order only matters if two labels share a name.
            Process.Start(link5.Tag)
        ElseIf x.Name = "link6" Then
            Process.Start(link6.Tag)
        ElseIf x.Name = "link7" Then
            Process.Start(link7.Tag)
        ElseIf x.Name = "link8" Then
            ' The link8 branch is the last one; the If chain has no Else, so unmatched names fall
            ' through without effect.
            Process.Start(link8.Tag)

        End If


    End Sub

#End Region

End Class
