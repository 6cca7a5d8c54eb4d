' A dialog that turns on or off whether the running executable starts when the current user logs
' on. On load it reads the "power" key from the shegui ini file, sets the checkbox to match, and
' keeps that saved state in Label3. The checkbox handler enables the apply button only when the
' box differs from Label3. Applying adds or deletes a value under the current user's Run key,
' saves "true" or "false" back to the ini file, updates the main form's menu text and closes.
' Option Compare Text makes comparisons such as power = "true" case-insensitive.
Option Compare Text

Public Class 开机启动选择

    '-----------------------------------------------------
    'GDI+边框============================================
    Declare Function SetClassLong Lib "user32" Alias "SetClassLongA" (ByVal hwnd As Int32, ByVal nIndex As Int32, ByVal dwNewLong As Int32) As Int32
    Declare Function GetClassLong Lib "user32" Alias "GetClassLongA" (ByVal hwnd As Int32, ByVal nIndex As Int32) As Int32
    '|||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||


    '读
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Int32, ByVal lpFileName As String) As Int32

    Private setinipath As String = Application.StartupPath & "\设鬼搜索初始化\shegui.ini"
    ''' <summary>
    ''' Field initializers run in declaration order, so setinipath must stay above this line for
    ''' GetINI to read the right file.
    ''' </summary>
    Private inipath As String = Application.StartupPath & GetINI("shegui", "theme", "", setinipath)


    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim sReturn As String

        ' LSet pads the unassigned string to 256 spaces, giving the API a writable buffer, so
        ' longer values are cut short.
        sReturn = LSet(sReturn, 256)

        GetPrivateProfileString(Section, AppName, lpDefault, sReturn, Len(sReturn), FileName)

        ' The API ends the value with a NUL, so the value is the text before the first Chr(0). For
        ' "true" InStr returns 5, and Left keeps 4 characters.
        GetINI = Microsoft.VisualBasic.Left$(sReturn, InStr(sReturn, Chr(0), CompareMethod.Text) - 1)
    End Function
    '写 
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Int32

    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        ' The API's Int32 result, nonzero on success, is widened to Long.
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function


    '取消

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Cancel writes nothing. It only returns the checkbox to the state stored in the ini file.
        Button33.Enabled = False
        Dim power = GetINI("shegui", "power", "", setinipath)
        If power = "true" Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If
        Me.Close()

    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click

        Dim power = ""
        Dim nameOfSelf As String = Application.ExecutablePath
        ' Only the file name is used, for example "app.exe", so enabling and disabling address the
        ' same Run value name.
        Dim nameOfProgram = My.Computer.FileSystem.GetName(nameOfSelf)

        If CheckBox1.CheckState = CheckState.Checked Then

            MsgBox("程序将设置开机启动，若是首次设置，防御软件会弹出提示窗口," & vbCrLf & "请选择 ""允许程序所有操作 ""即可。")
            ' The value data is the full executable path, which Windows runs at logon.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", nameOfProgram, nameOfSelf)

            MsgBox("恭喜！开机启动设置成功")
            power = "true"
            WriteINI("shegui", "power", power, setinipath)
            Form1.开机启动设置MenuItem1.Text = "开机启动设置(开)"
            Me.Close()

        Else
            ' A Run value that is already gone is no error: autostart is off either way.
            Using runKey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                runKey.DeleteValue(nameOfProgram, False)
            End Using
            MsgBox("已成功取消自启!")
            power = "false"
            WriteINI("shegui", "power", power, setinipath)
            Form1.开机启动设置MenuItem1.Text = "开机启动设置(关)"
            Me.Close()

        End If


    End Sub

    Private Sub 开机启动选择_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim power = GetINI("shegui", "power", "", setinipath)
        If power = "true" Then
            CheckBox1.CheckState = CheckState.Checked
            ' Label3 holds the saved state and is the baseline that CheckBox1_CheckStateChanged
            ' compares against.
            Label3.Text = "true"
        Else
            CheckBox1.CheckState = CheckState.Unchecked
            Label3.Text = "false"
        End If
        Dim choice As String
        If CheckBox1.CheckState = CheckState.Checked Then
            choice = "true"
        Else
            choice = "false"
        End If
        ' Here choice and Label3 both come from the same ini value, so they are equal and the
        ' button starts disabled.
        If choice = Label3.Text Then
            Button33.Enabled = False
        Else
            Button33.Enabled = True
        End If

    End Sub

    Private Sub CheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckStateChanged
        Dim choice As String
        If CheckBox1.CheckState = CheckState.Checked Then
            choice = "true"
        Else
            choice = "false"
        End If

        If choice = Label3.Text Then
            Button33.Enabled = False
        Else
            Button33.Enabled = True
        End If
    End Sub
    '=================================================================================================================
    '||||||||||||||||||||||||||||||  画边框  ||||||||||||||||||||||||||||||||||||||
    ' <--使用GDI方法画窗体边框-->  
    Private Sub 开机启动选择_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim gp As New Pen(Brushes.DarkGray, 1)
        e.Graphics.DrawLine(gp, 0, 0, Me.Width, 0)      '上
        e.Graphics.DrawLine(gp, 0, 0, 0, Me.Height)       '左
        ' Pixel coordinates are zero-based, so the right and bottom edges sit at Width - 1 and
        ' Height - 1.
        e.Graphics.DrawLine(gp, Me.Width - 1, 0, Me.Width - 1, Me.Height)    '右
        e.Graphics.DrawLine(gp, 0, Me.Height - 1, Me.Width - 1, Me.Height - 1)    '下
        gp.Dispose()
    End Sub
    '==================================================================================================

End Class
