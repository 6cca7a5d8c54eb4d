Option Compare Text
Public Class 自定义网址

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' Both fields are required.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请填写网站名称和网址")
            Exit Sub
        End If
        网址收藏夹.AddSite(TextBox1.Text, TextBox2.Text)
        ' Closing a dialog shown with ShowDialog only hides it, so the boxes are cleared for the
        ' next use.
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
