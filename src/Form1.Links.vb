Option Compare Text
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing any of the eight link labels turns that label gold. The one shared handler finds
    ''' the label by its Name, and under Option Compare Text that match ignores case. A label with
    ''' any other name falls through every branch and keeps its colour.
    ''' </summary>
    Private Sub link1_mousedown(sender As Object, e As EventArgs) Handles link1.MouseDown, link2.MouseDown, link3.MouseDown, link4.MouseDown, link8.MouseDown, link7.MouseDown, link6.MouseDown, link5.MouseDown
        Dim x As Label = DirectCast(sender, Label)
        If x.Name = "link1" Then
            link1.ForeColor = Color.Gold
        ElseIf x.Name = "link2" Then
            link2.ForeColor = Color.Gold
        ElseIf x.Name = "link3" Then
            link3.ForeColor = Color.Gold
        ElseIf x.Name = "link4" Then
            link4.ForeColor = Color.Gold
        ElseIf x.Name = "link5" Then
            link5.ForeColor = Color.Gold
        ElseIf x.Name = "link6" Then
            link6.ForeColor = Color.Gold
        ElseIf x.Name = "link7" Then
            link7.ForeColor = Color.Gold
        ElseIf x.Name = "link8" Then
            link8.ForeColor = Color.Gold
        End If
    End Sub

    ''' <summary>
    ''' Both entering a link and releasing the mouse on it set yellow. After the gold pressed state,
    ''' the label therefore drops back to the hover colour while the pointer is still over it.
    ''' </summary>
    Private Sub link1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseUp, link1.MouseEnter, link2.MouseUp, link2.MouseEnter, link3.MouseUp, link3.MouseEnter, link4.MouseUp, link4.MouseEnter, link8.MouseUp, link8.MouseEnter, link7.MouseUp, link7.MouseEnter, link6.MouseUp, link6.MouseEnter, link5.MouseUp, link5.MouseEnter
        Dim x As Label = DirectCast(sender, Label)
        If x.Name = "link1" Then
            link1.ForeColor = Color.Yellow
        ElseIf x.Name = "link2" Then
            link2.ForeColor = Color.Yellow
        ElseIf x.Name = "link3" Then
            link3.ForeColor = Color.Yellow
        ElseIf x.Name = "link4" Then
            link4.ForeColor = Color.Yellow
        ElseIf x.Name = "link5" Then
            link5.ForeColor = Color.Yellow
        ElseIf x.Name = "link6" Then
            link6.ForeColor = Color.Yellow
        ElseIf x.Name = "link7" Then
            link7.ForeColor = Color.Yellow
        ElseIf x.Name = "link8" Then
            link8.ForeColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Leaving restores SystemColors.Menu, the resting colour, whether the label was yellow
    ''' (hovered) or gold (pressed).
    ''' </summary>
    Private Sub link1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseLeave, link2.MouseLeave, link3.MouseLeave, link4.MouseLeave, link8.MouseLeave, link7.MouseLeave, link6.MouseLeave, link5.MouseLeave
        Dim x As Label = DirectCast(sender, Label)
        If x.Name = "link1" Then
            link1.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link2" Then
            link2.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link3" Then
            link3.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link4" Then
            link4.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link5" Then
            link5.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link6" Then
            link6.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link7" Then
            link7.ForeColor = SystemColors.Menu
        ElseIf x.Name = "link8" Then
            link8.ForeColor = SystemColors.Menu
        End If
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' If Process.Start fails, the click does nothing and shows no error.
        On Error Resume Next
        ' bgno.Tag holds the target to open; when no target is set, the click returns before
        ' Process.Start.
        If bgno.Tag = "" Then Exit Sub
        Process.Start(bgno.Tag)
    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Process.Start with an address opens it through the shell's default handler for web
        ' links.
        Process.Start("http://www.designsearch.example")
    End Sub
    ''' <summary>
    ''' Label1 has its own colour cycle: ButtonFace at rest and while pressed, Gold while hovered or
    ''' after release. So pressing dims it, while pressing brightens the link labels.
    ''' </summary>
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        Label1.ForeColor = SystemColors.ButtonFace
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.ForeColor = Color.Gold
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = SystemColors.ButtonFace
    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        Label1.ForeColor = Color.Gold
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer keeps polling until the upgrade component exists under the 设鬼搜索初始化 folder,
        ' which is where star downloads it. On the first tick that finds it, the timer shows 启动窗
        ' and disables itself, so the form is shown only once.
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\设鬼升级组件.exe") = True Then
            启动窗.Show()
            Timer1.Enabled = False
        End If
    End Sub

End Class
