Option Compare Text
Imports System.Net
Public Class star
    Dim appath As String = Application.StartupPath
    ''' <summary>
    ''' sn.ini is fetched fresh on every start and holds the current fontno and updateNo. shegui.ini
    ''' keeps the numbers last applied locally. A difference between the two triggers a re-download.
    ''' </summary>
    Dim snpath As String = appath & "\设鬼搜索初始化\sn.ini"
    Dim setinipath As String = appath & "\设鬼搜索初始化\shegui.ini"
    Dim downloader As New WebClient
    ''' <summary>
    ''' The thread object is built once with the form, and a Thread can be started only once.
    ''' DownLoadFiles starts it on one branch only.
    ''' </summary>
    Dim chekfontgo As New Threading.Thread(AddressOf chekfont)
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim lpName As String
        ' LSet pads the unassigned string to 256 spaces, giving the API a buffer to write into.
        ' The API ends the value with Chr(0), and the text before it is returned. For example,
        ' "12" followed by Chr(0) puts the null at position 3, and Left of 2 gives "12".
        lpName = LSet(lpName, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, lpName, Len(lpName), FileName)
        Return Strings.Left(lpName, InStr(lpName, Chr(0)) - 1)
    End Function
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        ' Despite its name, lpDefault is the value written to the key. The result is the API's
        ' return code, nonzero on success.
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function

    ''' <summary>
    ''' Runs on chekfontgo, off the UI thread. It re-downloads the font only when the file is
    ''' present and its fontno differs from the server's. It then stores the new number so the next
    ''' start skips the download.
    ''' </summary>
    Private Sub chekfont()
        Dim fontDownloader As New WebClient
        Dim nfont, ofont As String
        nfont = GetINI("sn", "fontno", "", snpath)
        ofont = GetINI("shegui", "fontno", "", setinipath)
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\sheguifont.ttf") = True AndAlso nfont <> ofont Then
            fontDownloader.DownloadFile("http://www.designsearch.example/down/sheguifont.ttf", appath & "\设鬼搜索初始化\sheguifont.ttf")
            WriteINI("shegui", "fontno", nfont, setinipath)
        End If
    End Sub

    Private Sub DownLoadFiles()
        ' Any failing step skips to the next statement, so one failed download does not stop the
        ' later ones.
        On Error Resume Next
        If My.Computer.FileSystem.DirectoryExists(appath & "\设鬼搜索初始化\") = False Then
            IO.Directory.CreateDirectory(appath & "\设鬼搜索初始化\")
            MsgBox("首次使用设鬼搜索，需完成初始化配置，" & Chr(13) & Chr(10) & "将在当前位置生成 " & Chr(34) & "设鬼搜索初始化" & Chr(34) & " 文件夹")
            downloader.DownloadFile("http://www.designsearch.example/sgsearch/shegui.ini", appath & "\设鬼搜索初始化\shegui.ini")
        ElseIf My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\shegui.ini") = False Then
            downloader.DownloadFile("http://www.designsearch.example/sgsearch/shegui.ini", appath & "\设鬼搜索初始化\shegui.ini")
        End If
        ' sn.ini is overwritten each time, so the comparisons below always use the freshly
        ' downloaded numbers.
        downloader.DownloadFile("http://www.designsearch.example/sgsearch/searchSN.ini", appath & "\设鬼搜索初始化\sn.ini")
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\sn.ini") = True Then
            Dim snfont As String = GetINI("sn", "fontno", "", snpath)
            ' An existing font is checked in the background. A missing one is downloaded here,
            ' blocking the UI thread, and its number is recorded immediately.
            If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\sheguifont.ttf") = True Then
                chekfontgo.Start()
            Else
                If My.Computer.FileSystem.DirectoryExists(appath & "\设鬼搜索初始化\") = False Then
                    IO.Directory.CreateDirectory(appath & "\设鬼搜索初始化\")
                End If
                downloader.DownloadFile("http://www.designsearch.example/down/sheguifont.ttf", appath & "\设鬼搜索初始化\sheguifont.ttf")
                WriteINI("shegui", "fontno", snfont, setinipath)
            End If
        End If
        If My.Computer.FileSystem.FileExists(appath & "\设鬼搜索初始化\设鬼升级组件.exe") = True Then
            Dim snno As String = GetINI("sn", "updateNo", "", snpath)
            Dim snonde As String = GetINI("shegui", "updateNo", "", setinipath)
            ' The upgrade component is replaced only when updateNo differs. A missing component is
            ' fetched without touching updateNo.
            If snno <> snonde Then
                downloader.DownloadFile("http://www.designsearch.example/sgsearch/设鬼升级组件.exe", appath & "\设鬼搜索初始化\设鬼升级组件.exe")
                WriteINI("shegui", "updateNo", snno, setinipath)
            End If
        Else
            downloader.DownloadFile("http://www.designsearch.example/sgsearch/设鬼升级组件.exe", appath & "\设鬼搜索初始化\设鬼升级组件.exe")
        End If

        ' This is the only non-blocking download, and it comes last. Its progress and completion
        ' handlers open Form1 and close this form, and they exist only because star_Load wires
        ' myWebClient before calling here.
        myWebClient.DownloadFileAsync(New System.Uri("http://www.designsearch.example/sgsearch/bg.jpg"), appath & "\设鬼搜索初始化\bg.jpg")
    End Sub

    Private Sub star_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Abort stops the font-checking thread when this form closes, including one still
        ' downloading.
        chekfontgo.Abort()
    End Sub

    Private myWebClient As WebClient
    Private Sub star_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The client and its handlers must exist before DownLoadFiles, whose final step uses them.
        myWebClient = New WebClient()
        AddHandler myWebClient.DownloadProgressChanged, AddressOf ShowDownProgress
        AddHandler myWebClient.DownloadFileCompleted, AddressOf DownloadEnded
        DownLoadFiles()
    End Sub
    Private Sub ShowDownProgress(sender As Object, e As DownloadProgressChangedEventArgs)
        On Error Resume Next
        ' DownloadProgressChanged may arrive off the UI thread, so Invoke sets the bar on the
        ' form's thread. Errors, such as invoking after the form is gone, are ignored.
        Me.Invoke(New Action(Of Integer)(Sub(i) ProgressBar1.Value = i), e.ProgressPercentage)
        If e.ProgressPercentage = 100 Then
            Form1.Show()
            Me.Close()
        End If
    End Sub
    ' A background that fails or comes without its size never reaches 100: its end opens the main form too.
    Private Sub DownloadEnded(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' If the progress handler already closed the form at 100 percent, it is disposed by now.
        ' Form1 is then not shown a second time.
        If Not IsDisposed Then
            Form1.Show()
            Me.Close()
        End If
    End Sub
End Class
