' Lets the user pick a search category from a row of labels and then send the text in sosuotxt to
' one of four category-specific sites. Each category click handler marks its label Gold, resets
' the other category labels to SystemColors.Menu, refills link1 to link8 with a caption and an
' address in Tag, and renames the four buttons 百度, 好搜, 有道 and 必应. The Gold fore color is the only
' record of which category is selected: the hover handlers leave a Gold label alone, and each
' button handler checks the labels in a fixed order and builds its address from the first Gold
' one. Pressing Enter in sosuotxt takes the same path as clicking 百度.
Imports System
Imports System.Diagnostics
Imports Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public c As Integer
    '网盘
    Private Sub 网盘_Click(sender As Object, e As EventArgs) Handles 网盘.Click
        网盘.ForeColor = Color.Gold
        ' Focus goes back to the query box right after the category changes, so the user can type
        ' at once and press Enter, which searches the new category through 百度_Click.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' Each link control keeps its visible caption in Text and the address it stands for in
        ' Tag, as a plain string; a category must set all eight pairs, or links from the previous
        ' category stay on screen. 网盘, 文库 and 翻译 all load this same set of eight general links.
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
        百度.Text = "网盘搜"
        好搜.Text = "麦库搜索"
        有道.Text = "盘搜"
        必应.Text = "壹搜"
    End Sub
    '文库
    Private Sub 文库_Click(sender As Object, e As EventArgs) Handles 文库.Click
        文库.ForeColor = Color.Gold
        ' Selecting works by color alone: this label becomes Gold and every other category label
        ' is set back to SystemColors.Menu. If one label is missed in this list, two labels can be
        ' Gold, and the search buttons then use whichever one their If chain reaches first.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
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
        翻译.ForeColor = SystemColors.Menu
        ' Same eight links as the 网盘 category; only the four button captions below differ between
        ' these two categories.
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
        百度.Text = "百度文库"
        好搜.Text = "豆丁文库"
        有道.Text = "道克巴巴"
        必应.Text = "MBA智库"
    End Sub
    '翻译
    Private Sub 翻译_Click(sender As Object, e As EventArgs) Handles 翻译.Click
        翻译.ForeColor = Color.Gold
        ' Keeping exactly one Gold label matters because 百度_Click, 好搜_Click, 有道_Click and 必应_Click
        ' read nothing else to decide which site to open.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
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
        ' Same eight general links as 网盘 and 文库, so switching among these three categories leaves
        ' the link list unchanged on screen.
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
        百度.Text = "百度翻译"
        好搜.Text = "爱词霸"
        有道.Text = "有道翻译"
        必应.Text = "必应翻译"
    End Sub
    '网页模板
    Private Sub 网页模板_Click(sender As Object, e As EventArgs) Handles 网页模板.Click
        网页模板.ForeColor = Color.Gold
        ' The button captions set at the end of each category handler name the site that button's
        ' handler opens for that category; for 翻译, the 百度 button reads 百度翻译 and 百度_Click opens
        ' fanyi.baidu.com while 翻译 is Gold.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' Template sites replace the general links here; every Tag is a full address with scheme,
        ' matching the form used by the other categories.
        link1.Text = "● 国外免费模板"
        link1.Tag = "http://www.freewebsitetemplates.com/"
        link2.Text = "● 国外h5+css3"
        link2.Tag = "https://wrapbootstrap.com/"
        link3.Text = "● 魔客吧"
        link3.Tag = "http://www.moke8.com/"
        link4.Text = "● 欧莱凯PSD网页模板"
        link4.Tag = "http://psd.2008php.com/"
        link5.Text = "● 织梦猫"
        link5.Tag = "http://www.dedemao.com/"
        link6.Text = "● 模板兔"
        link6.Tag = "http://www.mobantu.com/"
        link7.Text = "● 模板库"
        link7.Tag = "http://www.mobanku.com/"
        link8.Text = "● 懒人手机模板"
        link8.Tag = "http://www.lanrenmb.com/"
        百度.Text = "模板之家"
        好搜.Text = "站长之家"
        有道.Text = "模板王"
        必应.Text = "爱找主题"
    End Sub
    '模型3D
    Private Sub 模型3D_Click(sender As Object, e As EventArgs) Handles 模型3D.Click
        模型3D.ForeColor = Color.Gold
        ' 模型3D and 材质贴图 are separate categories whose link sets overlap, so their link assignments
        ' are kept in step by hand rather than shared.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' The first four links here (3dfrom, 3DMO, 3D侠, 3DNEW) are repeated word for word in the
        ' 材质贴图 handler; links five to eight differ.
        link1.Text = "● 3dfrom"
        link1.Tag = "http://www.3dfrom.com/"
        link2.Text = "● 3DMO"
        link2.Tag = "http://www.3dmo.com/index.html"
        link3.Text = "● 3D侠"
        link3.Tag = "http://www.3dxia.com/"
        link4.Text = "● 3DNEW"
        link4.Tag = "http://www.3dnew.com/"
        link5.Text = "● 3D学院"
        link5.Tag = "http://www.3dxy.com/"
        link6.Text = "● 室内人"
        link6.Tag = "http://mx.snren.com/"
        link7.Text = "● 国外免费模型"
        link7.Tag = "http://www.3dmodelfree.com/"
        link8.Text = "● 3D狼模型打包下载"
        link8.Tag = "http://www.3dlang.com/"
        百度.Text = "CG模型网"
        好搜.Text = "3D溜溜网"
        有道.Text = "模型云"
        必应.Text = "下得乐"
    End Sub
    '材质贴图
    Private Sub 材质贴图_Click(sender As Object, e As EventArgs) Handles 材质贴图.Click
        材质贴图.ForeColor = Color.Gold
        ' Under 材质贴图 the 必应 button and the 有道 button do not search with the query text; they load
        ' fixed pages into WebBrowser1 (see 有道_Click and 必应_Click).
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' Links one to four match 模型3D; links five to eight are the material and texture sites
        ' that only this category lists.
        link1.Text = "● 3dfrom"
        link1.Tag = "http://www.3dfrom.com/"
        link2.Text = "● 3DMO"
        link2.Tag = "http://www.3dmo.com/index.html"
        link3.Text = "● 3D侠"
        link3.Tag = "http://www.3dxia.com/"
        link4.Text = "● 3DNEW"
        link4.Tag = "http://www.3dnew.com/"
        link5.Text = "● 方的的"
        link5.Tag = "http://www.fangdede.com/"
        link6.Text = "● 设计客"
        link6.Tag = "http://tt.shejike.com/"
        link7.Text = "● 设计本"
        link7.Tag = "http://mx.shejiben.com/"
        link8.Text = "● 筑龙资料馆"
        link8.Tag = "http://down6.zhulong.com/"
        百度.Text = "3D溜溜网"
        好搜.Text = "环艺吧"
        有道.Text = "3D学院"
        必应.Text = "模型云"
    End Sub
    '视频模板
    Private Sub 影视模板_Click(sender As Object, e As EventArgs) Handles 影视模板.Click
        影视模板.ForeColor = Color.Gold
        ' The comment above says 视频模板 but the handled label is 影视模板; the search handlers test 影视模板
        ' for this category.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        名博微信.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' Video-template sites; the captions below label the buttons for 视频DIY, NewCGer, 华盖创意 and
        ' 傲视网 in that button order.
        link1.Text = "● CG资源网"
        link1.Tag = "http://www.cgown.com/"
        link2.Text = "● AE素材网"
        link2.Tag = "http://www.ae60.com/"
        link3.Text = "● DV Edit"
        link3.Tag = "http://soft.dvedit.cn/"
        link4.Text = "● AE模板"
        link4.Tag = "http://www.aemoban.com/"
        link5.Text = "● 模板天空"
        link5.Tag = "http://www.mobantiankong.com/"
        link6.Text = "● 数码资源网"
        ' This Tag points at a listing page inside a site rather than its home page; it is stored
        ' and used as given.
        link6.Tag = "http://www.smzy.com/smzy/Class3-smzy-017-1.html"
        link7.Text = "● 酷吧素材模板"
        link7.Tag = "http://www.k8cp.com"
        link8.Text = "● 92素材网"
        link8.Tag = "http://www.92sucai.com/"
        百度.Text = "视频DIY"
        好搜.Text = "NewCGer"
        有道.Text = "华盖创意"
        必应.Text = "傲视网"
    End Sub
    '名博微信
    Private Sub 名博微信_Click(sender As Object, e As EventArgs) Handles 名博微信.Click
        名博微信.ForeColor = Color.Gold
        ' Under this category the four buttons search people or accounts on social sites, and
        ' 百度_Click and 好搜_Click encode the query before appending it.
        sosuotxt.Focus()
        网页.ForeColor = SystemColors.Menu
        图库.ForeColor = SystemColors.Menu
        图标.ForeColor = SystemColors.Menu
        材质贴图.ForeColor = SystemColors.Menu
        图像.ForeColor = SystemColors.Menu
        灵感.ForeColor = SystemColors.Menu
        网页模板.ForeColor = SystemColors.Menu
        模型3D.ForeColor = SystemColors.Menu
        影视模板.ForeColor = SystemColors.Menu
        网盘.ForeColor = SystemColors.Menu
        文库.ForeColor = SystemColors.Menu
        翻译.ForeColor = SystemColors.Menu
        ' Each link here is a designer or studio site whose caption is the name shown in the list.
        link1.Text = "● 靳与刘设计"
        link1.Tag = "http://www.klandk.com/"
        link2.Text = "● 共同设计"
        link2.Tag = "http://www.coidea.net/"
        link3.Text = "● 东道设计"
        link3.Tag = "http://www.dongdao.net/"
        link4.Text = "● 正邦"
        link4.Tag = "http://www.zhengbang.com.cn/"
        link5.Text = "● 早晨设计"
        link5.Tag = "http://www.m1998.com/"
        link6.Text = "● 陈幼坚"
        link6.Tag = "http://www.alanchandesign.com"
        link7.Text = "● 晏钧"
        link7.Tag = "http://www.yanjun.net/"
        link8.Text = "● 韩家英"
        link8.Tag = "http://www.hanjiaying.com/"
        百度.Text = "新浪微博"
        好搜.Text = "新浪博客"
        有道.Text = "微信搜索"
        必应.Text = "人人小站"
    End Sub
    '首页右侧、搜索引擎
    Private Sub 网页_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网页.MouseEnter, 图像.MouseEnter, 图库.MouseEnter, 灵感.MouseEnter, 图标.MouseEnter, 网页模板.MouseEnter, 模型3D.MouseEnter, 影视模板.MouseEnter, 名博微信.MouseEnter, 网盘.MouseEnter, 文库.MouseEnter, 翻译.MouseEnter, 材质贴图.MouseEnter
        ' One handler serves all thirteen category labels, so the label is taken from sender; the
        ' cast assumes every wired control is a Label.
        Dim hoverLabel As Label = CType(sender, Label)
        ' A Gold label is the current selection and is left as is; recoloring it would clear the
        ' selection that the search buttons read.
        If hoverLabel.ForeColor = Color.Gold Then
        Else
            ' Yellow is a different Color value from Gold, so a hovered label is never mistaken
            ' for the selected one by the If chains below.
            hoverLabel.ForeColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Undoes the hover highlight on the same thirteen labels; it pairs with the MouseEnter handler
    ''' above.
    ''' </summary>
    Private Sub 网页_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网页.MouseLeave, 图像.MouseLeave, 图库.MouseLeave, 灵感.MouseLeave, 图标.MouseLeave, 网页模板.MouseLeave, 模型3D.MouseLeave, 影视模板.MouseLeave, 名博微信.MouseLeave, 网盘.MouseLeave, 文库.MouseLeave, 翻译.MouseLeave, 材质贴图.MouseLeave
        Dim hoverLabel As Label = CType(sender, Label)
        ' Skips the selected label so leaving it with the mouse does not reset it to the
        ' unselected SystemColors.Menu.
        If hoverLabel.ForeColor = Color.Gold Then
        Else
            hoverLabel.ForeColor = SystemColors.Menu
        End If
    End Sub
    ''' <summary>
    ''' Builds a search address from the current category and the text in sosuotxt, then opens it;
    ''' if no category label is Gold, none of the branches match and nothing happens.
    ''' </summary>
    Private Sub 百度_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 百度.Click
        ' Branches are tested in a fixed order starting with 网页, so if more than one label were
        ' Gold the earliest one in this chain decides the site.
        If 网页.ForeColor = Color.Gold Then
            ' The query text is appended to the address as typed here; branches that need another
            ' form pass it through GBKEncode, UTF8EncodeURI or Pinyin first.
            Process.Start("http://www.baidu.com/baidu?wd=" & Me.sosuotxt.Text)
        ElseIf 图像.ForeColor = Color.Gold Then
            Process.Start("http://image.baidu.com/search/index?tn=baiduimage&ipn=r&ct=201326592&cl=2&lm=-1&st=-1&fm=detail&fr=&sf=1&fmq=1446385191661_R&pv=&ic=0&nc=1&z=&se=&showtab=0&fb=0&width=&height=&face=0&istype=2&ie=utf-8&word=" & Me.sosuotxt.Text)
        ElseIf 图库.ForeColor = Color.Gold Then
            Process.Start("http://www.58pic.com/tupian/" & Pinyin(Me.sosuotxt.Text) & ".html")
        ElseIf 灵感.ForeColor = Color.Gold Then
            Process.Start("http://shijue.me/community/search?search=works&key=" & Me.sosuotxt.Text)
        ElseIf 图标.ForeColor = Color.Gold Then
            Process.Start("http://www.iconpng.com/search/tag=" & Me.sosuotxt.Text)
        ElseIf 网盘.ForeColor = Color.Gold Then
            Process.Start("http://www.wangpansou.cn/s.php?wp=0&ty=gn&op=gn&q=" & Me.sosuotxt.Text)
        ElseIf 翻译.ForeColor = Color.Gold Then
            ' The query is placed after #zh/en/, in the fragment of the address, so the language
            ' pair is fixed as zh to en.
            Process.Start("http://fanyi.baidu.com/#zh/en/" & Me.sosuotxt.Text)
        ElseIf 文库.ForeColor = Color.Gold Then
            Process.Start("http://wenku.baidu.com/search?lm=0&od=0&ie=utf-8&fr=bks0000&word=" & Me.sosuotxt.Text)
        ElseIf 网页模板.ForeColor = Color.Gold Then
            Process.Start("http://so.cssmoban.com/cse/search?s=7097020869459475331&entry=1&q=" & Me.sosuotxt.Text)
        ElseIf 模型3D.ForeColor = Color.Gold Then
            ' This site is given the query through GBKEncode instead of the raw text, unlike most
            ' branches in this handler.
            Process.Start("http://www.cgmodel.cn/search.php?mod=forum&orderby=lastpost&ascdesc=desc&searchsubmit=yes&kw=" & GBKEncode(Me.sosuotxt.Text))
        ElseIf 材质贴图.ForeColor = Color.Gold Then
            Process.Start("http://so.3d66.com/search.html?s=" & Me.sosuotxt.Text & "&dtype=5")
        ElseIf 影视模板.ForeColor = Color.Gold Then
            ' The query is GBKEncode-d and a fixed, already-encoded button value is appended after
            ' it.
            Process.Start("http://www.spdiy.net/plus/search.php?q=" & GBKEncode(Me.sosuotxt.Text) & "&button=%CC%E1%BD%BB")
        ElseIf 名博微信.ForeColor = Color.Gold Then
            ' Only this branch uses UTF8EncodeURI; the encoded text is placed in the path after
            ' /user/.
            Process.Start("http://s.weibo.com/user/" & UTF8EncodeURI(Me.sosuotxt.Text) & "&Refer=SUer_box")
        End If
    End Sub
    '好搜
    Private Sub 好搜_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 好搜.Click
        ' Same category order as 百度_Click; each branch opens the site named by the 好搜 caption that
        ' the category handler set.
        If 网页.ForeColor = Color.Gold Then
            Process.Start("http://www.haosou.com/s?ie=utf-8&shb=1&src=360sou_newhome&q=" & Me.sosuotxt.Text)
        ElseIf 图像.ForeColor = Color.Gold Then
            Process.Start("http://image.haosou.com/i?q=" & Me.sosuotxt.Text)
        ElseIf 图库.ForeColor = Color.Gold Then
            Process.Start("http://soso.nipic.com/?q=" & Me.sosuotxt.Text)
        ElseIf 灵感.ForeColor = Color.Gold Then
            Process.Start("http://tu.arting365.com/?wd=" & Me.sosuotxt.Text)
        ElseIf 图标.ForeColor = Color.Gold Then
            Process.Start("https://www.iconfinder.com/search/?q=" & Me.sosuotxt.Text)
        ElseIf 网盘.ForeColor = Color.Gold Then
            ' For 网盘 this button opens the address with the query appended as typed, after wd=.
            Process.Start("http://www.baidu10.net/s.php?wd=" & Me.sosuotxt.Text)
        ElseIf 翻译.ForeColor = Color.Gold Then
            Process.Start("http://www.iciba.com/" & Me.sosuotxt.Text)
        ElseIf 文库.ForeColor = Color.Gold Then
            Process.Start("http://www.docin.com/search.do?searchcat=1001&searchType_banner=p&nkey=" & Me.sosuotxt.Text)
        ElseIf 网页模板.ForeColor = Color.Gold Then
            Process.Start("http://aspx.sc.chinaz.com/query.aspx?keyword=" & Me.sosuotxt.Text & "&classID=12")
        ElseIf 模型3D.ForeColor = Color.Gold Then
            Process.Start("http://so.3d66.com/search.html?s=" & Me.sosuotxt.Text)
        ElseIf 材质贴图.ForeColor = Color.Gold Then
            ' The material site receives the query through GBKEncode, while the 模型3D branch above
            ' sends raw text to 3d66.
            Process.Start("http://www.huanyiba.cn/3dcaizhi/search.asp?act=topic&keyword=" & GBKEncode(Me.sosuotxt.Text))
        ElseIf 影视模板.ForeColor = Color.Gold Then
            Process.Start("http://www.newcger.com/plus/search.php?searchtype=titlekeyword&topSearch=0&q=" & Me.sosuotxt.Text)
        ElseIf 名博微信.ForeColor = Color.Gold Then
            ' The query is GBKEncode-d and a fixed range=author parameter follows it, limiting the
            ' blog search to authors.
            Process.Start("http://search.sina.com.cn/?c=blog&q=" & GBKEncode(Me.sosuotxt.Text) & "&range=author")
        End If
    End Sub
    '有道
    Private Sub 有道_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 有道.Click
        ' Same category order again; the third button's caption set by each category handler names
        ' the site chosen here.
        If 网页.ForeColor = Color.Gold Then
            Process.Start("http://www.youdao.com/search?q=" & Me.sosuotxt.Text)
        ElseIf 图像.ForeColor = Color.Gold Then
            Process.Start("http://image.youdao.com/search?q=" & Me.sosuotxt.Text)
        ElseIf 图库.ForeColor = Color.Gold Then
            Process.Start("http://sucai.zcool.com.cn/search.do?k=" & Me.sosuotxt.Text)
        ElseIf 灵感.ForeColor = Color.Gold Then
            Process.Start("http://huaban.com/search/?q=" & Me.sosuotxt.Text)
        ElseIf 图标.ForeColor = Color.Gold Then
            Process.Start("http://ico.ooopic.com/index.php/search/" & Me.sosuotxt.Text & ".html")
        ElseIf 网盘.ForeColor = Color.Gold Then
            Process.Start("http://www.pansou.com/s.php?wp=0&op=0&ty=gn&q=" & Me.sosuotxt.Text)
        ElseIf 翻译.ForeColor = Color.Gold Then
            Process.Start("http://fanyi.youdao.com/translate?i=" & Me.sosuotxt.Text)
        ElseIf 文库.ForeColor = Color.Gold Then
            Process.Start("http://www.doc88.com/tag/" & Me.sosuotxt.Text)
        ElseIf 网页模板.ForeColor = Color.Gold Then
            Process.Start("http://so.mobanwang.com/cse/search?q=" & Me.sosuotxt.Text & "&click=1&s=9758405902072645742")
        ElseIf 模型3D.ForeColor = Color.Gold Then
            ' For 模型3D this button does not use the query at all: it navigates the form's own
            ' WebBrowser1 to a fixed page instead of calling Process.Start.
            WebBrowser1.Navigate("http://www.moxingyun.com/")
            ' sosuoClick's caption is changed to name the page now shown in WebBrowser1.
            sosuoClick.Text = "3D模型云"
        ElseIf 材质贴图.ForeColor = Color.Gold Then
            WebBrowser1.Navigate("http://www.3dxy.com/vray/")
            sosuoClick.Text = "材质3D学院"
        ElseIf 影视模板.ForeColor = Color.Gold Then
            Process.Start("http://www.motionchina.com/search.php?thekeyword=" & GBKEncode(Me.sosuotxt.Text))
        ElseIf 名博微信.ForeColor = Color.Gold Then
            Process.Start("http://weixin.sogou.com/weixin?type=1&query=" & Me.sosuotxt.Text & "&ie=utf8")
        End If
    End Sub
    '必应
    Private Sub 必应_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 必应.Click
        ' Last of the four dispatchers, in the same order; its branches match the captions each
        ' category handler gives 必应.
        If 网页.ForeColor = Color.Gold Then
            Process.Start("http://cn.bing.com/search?q=" & Me.sosuotxt.Text)
        ElseIf 图像.ForeColor = Color.Gold Then
            Process.Start("http://cn.bing.com/images/search?q=" & Me.sosuotxt.Text)
        ElseIf 图库.ForeColor = Color.Gold Then
            Process.Start("http://sou.photophoto.cn/" & Me.sosuotxt.Text)
        ElseIf 灵感.ForeColor = Color.Gold Then
            Process.Start("https://www.behance.net/search?content=projects&sort=appreciations&time=week&search=" & Me.sosuotxt.Text)
        ElseIf 图标.ForeColor = Color.Gold Then
            ' Unlike the other branches, this address is passed to Process.Start without an http
            ' or https prefix.
            Process.Start("www.easyicon.net/iconsearch/" & Me.sosuotxt.Text)
        ElseIf 网盘.ForeColor = Color.Gold Then
            Process.Start("http://www.yiso.me/search.php?wd=" & Me.sosuotxt.Text)
        ElseIf 翻译.ForeColor = Color.Gold Then
            Process.Start("http://www.bing.com/translator/default.aspx?to=en&text=" & Me.sosuotxt.Text)
        ElseIf 文库.ForeColor = Color.Gold Then
            Process.Start("http://www.mbalib.com/s?q=" & Me.sosuotxt.Text)
        ElseIf 网页模板.ForeColor = Color.Gold Then
            Process.Start("http://so.2zzt.com/cse/search?q=" & Me.sosuotxt.Text & "&s=7537990294246707737&nsid=0")
        ElseIf 模型3D.ForeColor = Color.Gold Then
            Process.Start("http://www.xiadele.com/plus/search.php?keyword=" & GBKEncode(Me.sosuotxt.Text))
        ElseIf 材质贴图.ForeColor = Color.Gold Then
            ' Like 有道_Click for 模型3D, this branch shows a fixed page inside WebBrowser1 and
            ' ignores the text in sosuotxt.
            WebBrowser1.Navigate("http://www.moxingyun.com/vray/bzcz/")
            sosuoClick.Text = "材质模型云"
        ElseIf 影视模板.ForeColor = Color.Gold Then
            Process.Start("http://s.aoao365.com/q/" & Me.sosuotxt.Text)
        ElseIf 名博微信.ForeColor = Color.Gold Then
            Process.Start("http://zhan.renren.com/tag?value=" & Me.sosuotxt.Text)
        End If
    End Sub
    '按键
    Private Sub sosuotxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sosuotxt.KeyDown
        ' Only Enter is handled; the KeyDown sender and KeyEventArgs are passed straight to
        ' 百度_Click, which reads neither, so Enter always searches with the 百度 button's site for
        ' the current category.
        If e.KeyCode = Keys.Enter Then
            百度_Click(sender, e)
        End If
    End Sub
End Class
