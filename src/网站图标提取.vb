' Fetches a website's icon from the address in TextBox1, saves it under a favicon folder below the
' startup path, and previews it as the background of Button6. Button2 guesses the icon at
' "/favicon.ico" on the site root. Button5 instead downloads the page and follows the href of each
' line that mentions "favicon". Both clear the preview first, because the shown bitmap holds its
' file open. The borderless window is dragged by the offset that MouseDown stores and MouseMove
' reads, and a middle click closes it.
Option Compare Text
Imports System.IO
Imports System.Text
Public Class 网站图标提取
    ''' <summary>
    ''' mouseX and mouseY hold the cursor position within the pressed control at the moment of the
    ''' press; MouseMove shifts the form by how far the cursor has moved from that point.
    ''' </summary>
    Public l, t, mouseX, mouseY As Integer

    Private Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' The startup folder; every downloaded icon lands in its favicon subfolder.
    ''' </summary>
    Dim path As String = Application.StartupPath

    Private Sub 网站图标提取_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown, Panel1.MouseDown, Me.MouseDown, Label3.MouseDown
        mouseX = e.X
        mouseY = e.Y
    End Sub

    Private Sub 网站图标提取_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove, Panel1.MouseMove, Me.MouseMove, Label3.MouseMove
        ' If the cursor is still at the press point, nothing has moved, so the form is not
        ' repositioned.
        If mouseX = e.X And mouseY = e.Y Then Return
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left += e.X - mouseX
            Me.Top += e.Y - mouseY
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = My.Computer.Clipboard.GetText

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The preview is cleared first, so a failed fetch never leaves the previous site's icon on
        ' show. Its image is released, so the file it came from can be fetched again.
        If Button6.BackgroundImage IsNot Nothing Then Button6.BackgroundImage.Dispose()
        Button6.BackgroundImage = Nothing
        On Error Resume Next
        Dim faviconUrl As String
        Dim wc As New Net.WebClient
        Dim scheme As String = Split(TextBox1.Text, "//")(0)
        Dim hostAndPath As String = Split(TextBox1.Text, "//")(1)
        Dim host As String = Split(hostAndPath, "/")(0)
        Dim siteRoot As String = scheme + "//" + host


        faviconUrl = siteRoot + "/favicon.ico"
        ' The download is tried only when Ping on the icon address returns True; otherwise the
        ' preview simply stays empty.
        If My.Computer.Network.Ping(faviconUrl) Then


            ' Both branches do the same work, except that this one runs when the folder already
            ' exists; the other creates it first.
            If My.Computer.FileSystem.DirectoryExists(path + "\设鬼搜索初始化\favicon\") Then


                wc.DownloadFile(faviconUrl, path + "\设鬼搜索初始化\favicon\" + host + ".ico")
                ' Because errors resume at the next line, a failed download still reaches this
                ' check, and a file left by an earlier fetch of the same host passes it.
                If My.Computer.FileSystem.FileExists(path + "\设鬼搜索初始化\favicon\" + host + ".ico") Then

                    Button6.BackgroundImage = System.Drawing.Bitmap.FromFile(path + "\设鬼搜索初始化\favicon\" + host + ".ico")
                    Button6.Text = ""
                Else

                    Button6.BackgroundImage = Nothing
                    Button6.Text = ""
                End If



            Else

                System.IO.Directory.CreateDirectory(path + "\设鬼搜索初始化\favicon\")
                wc.DownloadFile(faviconUrl, path + "\设鬼搜索初始化\favicon\" + host + ".ico")
                If My.Computer.FileSystem.FileExists(path + "\设鬼搜索初始化\favicon\" + host + ".ico") Then

                    Button6.BackgroundImage = System.Drawing.Bitmap.FromFile(path + "\设鬼搜索初始化\favicon\" + host + ".ico")
                    Button6.Text = ""
                Else

                    Button6.BackgroundImage = Nothing
                    Button6.Text = ""
                End If
            End If
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Errors from Process.Start, such as the favicon subfolder not existing yet, are skipped.
        ' The check below tests only the startup folder.
        On Error Resume Next

        If My.Computer.FileSystem.DirectoryExists(path) Then
            Button3.Enabled = True
            Diagnostics.Process.Start(path + "\设鬼搜索初始化\favicon\")
        Else
            Button3.Enabled = False
        End If
    End Sub

    Private Sub 网站图标提取_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseClick, Me.MouseClick, Label1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            Me.Close()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Function GetFileName(ByVal FilePathFileName As String) As String
        On Error Resume Next
        Dim PathLen As Integer, ptr As Integer
        PathLen = Len(FilePathFileName)
        ptr = InStrRev(FilePathFileName, "/")
        Dim bsPtr As Integer = InStrRev(FilePathFileName, "\")
        If bsPtr > ptr Then ptr = bsPtr
        GetFileName = Mid(FilePathFileName, ptr + 1, PathLen)
        If GetFileName = "." Or GetFileName = ".." Then GetFileName = ""
    End Function
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Button6.BackgroundImage IsNot Nothing Then Button6.BackgroundImage.Dispose()
        Button6.BackgroundImage = Nothing
        ' An address that cannot be read gives the same message as an icon that cannot be fetched.
        On Error GoTo 读取失败
        Dim sHTMLall, oneLine, faviconLink As String '声明3个字符串变量，以存储读取的源码，暂时读取的一行代码，临时存储的源码中所需的某行符号的文字
        Dim wc As New Net.WebClient
        ' The page is always decoded as UTF-8, whatever charset it declares.
        Dim reader As New StreamReader(wc.OpenRead(TextBox1.Text), Encoding.UTF8)
        sHTMLall = reader.ReadToEnd() '将所读的源码存至变量
        RichTextBox1.Text = sHTMLall '将所读源码填入文本控件
        reader.Close() '关闭读取

        Dim wc2 As New Net.WebClient
        ' A link without its site, such as "/img/a.ico" or "//host/a.ico", is taken from the page's address.
        wc2.BaseAddress = TextBox1.Text

        Dim sRows, X As Integer

        ' The page's text is scanned line by line through RichTextBox1.Lines, so one tag split
        ' across lines can be missed.
        sRows = RichTextBox1.Lines.Count() '取得文本框的总行数
        X = 0 '使其变量从0到总行数
        Do While X <= sRows - 1
            oneLine = RichTextBox1.Lines(X) '取得文本框的第？行
            ' Every line that mentions "favicon" starts its own download, so when several lines
            ' match, the last successful one is the icon left on show.
            If InStr(oneLine, "favicon", CompareMethod.Text) Then

                ' From the first matching line on, this replaces the jump to 读取失败, so later errors
                ' are skipped instead of reported.
                On Error Resume Next
                ' Option Compare Text makes this InStr case-insensitive. For href="/favicon.ico">,
                ' the first Split keeps /favicon.ico"> and the second cuts at the quote, giving
                ' "/favicon.ico". A line with neither quote form keeps the link from an earlier
                ' line.
                If InStr(oneLine, "href=""") Then
                    faviconLink = Split(oneLine, "href=""", Compare:=CompareMethod.Text)(1)
                    faviconLink = Split(faviconLink, """", Compare:=CompareMethod.Text)(0)

                ElseIf InStr(oneLine, "href='") Then
                    faviconLink = Split(oneLine, "href='", Compare:=CompareMethod.Text)(1)
                    faviconLink = Split(faviconLink, "'", Compare:=CompareMethod.Text)(0)

                End If
                If My.Computer.FileSystem.DirectoryExists(path + "\设鬼搜索初始化\favicon\") Then


                    ' Files are named by GetFileName alone, so icons from different sites that
                    ' share a name such as "favicon.ico" overwrite one another.
                    wc2.DownloadFile(faviconLink, path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink))
                    If My.Computer.FileSystem.FileExists(path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink)) Then

                        ' The address box is overwritten with the status, so clicking again
                        ' without re-entering the address makes OpenRead fail and land in 读取失败.
                        TextBox1.Text = "提取成功"
                        Button6.BackgroundImage = System.Drawing.Bitmap.FromFile(path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink))
                        Button6.Text = ""
                    Else
                        TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                        Button6.BackgroundImage = Nothing
                        Button6.Text = "XX"
                    End If
                Else

                    System.IO.Directory.CreateDirectory(path + "\设鬼搜索初始化\favicon\")
                    wc2.DownloadFile(faviconLink, path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink))
                    If My.Computer.FileSystem.FileExists(path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink)) Then

                        TextBox1.Text = "提取成功"
                        Button6.BackgroundImage = System.Drawing.Bitmap.FromFile(path + "\设鬼搜索初始化\favicon\" + GetFileName(faviconLink))
                        Button6.Text = ""
                    Else
                        TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                        Button6.BackgroundImage = Nothing
                        Button6.Text = "XX"
                    End If
                End If

            End If
            X = X + 1 '每次循环，X增1，即指向下一行
        Loop
        ' Exit Sub stops a normal run from falling through into the error handler below.
        Exit Sub

读取失败:
        ' reader is Nothing when OpenRead itself failed.
        If reader IsNot Nothing Then reader.Close()
        TextBox1.Text = "这网站太牛了，设鬼也无能为力"
        Button6.Text = "XX"
    End Sub
End Class
