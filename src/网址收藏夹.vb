Option Compare Text
Public Class 网址收藏夹
    ''' <summary>
    ''' Favorites are kept in section favorite as a count plus name1/url1, name2/url2 and so on,
    ''' numbered from 1.
    ''' </summary>
    Dim favpath As String = Application.StartupPath & "\设鬼搜索初始化\favorite.ini"

    Private Sub 网址收藏夹_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSites()
    End Sub

    Private Sub LoadSites()
        ListView1.Items.Clear()
        ' Val turns a missing or non-numeric count into 0, so the loop then adds nothing.
        Dim count As Integer = Val(Form1.GetINI("favorite", "count", "0", favpath))
        For i As Integer = 1 To count
            ' The URL goes into subitem 1, which is what the double-click opens.
            ListView1.Items.Add(Form1.GetINI("favorite", "name" & i, "", favpath)).SubItems.Add(Form1.GetINI("favorite", "url" & i, "", favpath))
        Next
    End Sub

    Public Sub AddSite(ByVal name As String, ByVal url As String)
        ' The new pair is appended after the last one: with count 3 it writes name4 and url4, then
        ' count 4. Duplicates are not checked.
        Dim count As Integer = Val(Form1.GetINI("favorite", "count", "0", favpath)) + 1
        Form1.WriteINI("favorite", "name" & count, name, favpath)
        Form1.WriteINI("favorite", "url" & count, url, favpath)
        ' The count is written last, after the new pair is already in the file.
        Form1.WriteINI("favorite", "count", count, favpath)
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        On Error Resume Next
        ' With nothing selected, SelectedItems(0) throws and the error is ignored.
        Process.Start(ListView1.SelectedItems(0).SubItems(1).Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        自定义网址.ShowDialog()
        ' The list is reloaded so that a site added in the dialog shows up.
        LoadSites()
    End Sub
End Class
