Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are WithEvents, so any Handles clause binds to whichever object the field holds
    ''' at the time. Assigning a new object moves those handlers to it, and renaming a field breaks
    ''' every Handles clause that names it. Friend makes each field reachable from anywhere in the
    ''' assembly, not only from this form.
    ''' </summary>
    Friend WithEvents 开机启动设置MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于设鬼MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 试试鼠标中键ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出设鬼 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Its handlers can therefore touch
    ''' these controls directly, but the form stays unresponsive while a handler runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mini As System.Windows.Forms.Button
    Friend WithEvents sosuotxt As System.Windows.Forms.TextBox
    Friend WithEvents toolMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 常用工具 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adobe配色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线配色网ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线记事本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度脑图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 微软在线办公ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sway在线PPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线图表创建ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 网址提交 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到百度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到好搜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到搜狗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到必应ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 站长小工具 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ico图标生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Banner在线制作ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTF8代码转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 二维码生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 香港国外空间ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国内免费空间ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度代码 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度短网址ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度分享代码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度地图生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度站长平台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 短网址生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 点击统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 微信图文编辑器 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 微信编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The trailing 1 is all that separates this name from 微信编辑器ToolStripMenuItem two fields up.
    ''' Keep the two names distinct, or the class will not compile.
    ''' </summary>
    Friend WithEvents 微信编辑器ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 易企微编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents I排版ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H5无码在线制作 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H5特效全鉴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
