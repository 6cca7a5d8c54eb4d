Option Compare Text
Public Class 设鬼便签
    Dim notepath As String = Application.StartupPath & "\设鬼搜索初始化\设鬼便签.rtf"

    Private Sub 设鬼便签_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Before any note has been saved the file is absent, so the box starts empty and LoadFile
        ' is never called.
        If My.Computer.FileSystem.FileExists(notepath) Then
            RichTextBox1.LoadFile(notepath, RichTextBoxStreamType.RichText)
        End If
    End Sub

    ' Text and pasted pictures are kept in one file beside shegui.ini.
    Private Sub 设鬼便签_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Each close overwrites the file with the box's whole content, and the next load restores
        ' it.
        RichTextBox1.SaveFile(notepath, RichTextBoxStreamType.RichText)
    End Sub
End Class
