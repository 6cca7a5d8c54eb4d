Option Compare Text
Public Class 启动窗
    Dim appath As String = Application.StartupPath

    Private Sub 启动窗_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The offered version comes from key sno in section sn of sn.ini, read each time this
        ' window loads.
        Label2.Text = "设鬼搜索 " & Form1.GetINI("sn", "sno", "", appath & "\设鬼搜索初始化\sn.ini") & " 版已发布，是否升级？"
    End Sub

    '升级
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' On Error Resume Next makes both windows close even when the updater cannot be started.
        On Error Resume Next
        System.Diagnostics.Process.Start(appath & "\设鬼搜索初始化\设鬼升级组件.exe")
        Me.Close()
        ' The main window is closed after the updater has been launched.
        Form1.Close()
    End Sub

    '取消
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
