' Fades the form in or out by stepping its opacity with short blocking pauses, and reads and
' writes INI values through the Win32 private-profile functions.
Option Compare Text

Partial Public Class Form1
    '淡入淡出效果
    Public Sub FormFade(ByVal FType)
        Dim i As Integer

        ' Under Option Compare Text, "IN" or "Out" also match; any other value changes nothing.
        Select Case FType
            Case "in"
                ' Steps opacity through 0.2, 0.4, 0.6 and 0.8.
                For i = 20 To 80 Step 20
                    Me.Opacity = i / 100.0#
                    Me.Refresh()
                    System.Threading.Thread.Sleep(5)
                Next
                Me.Opacity = 100.0#
            Case "out"
                ' Steps through 0.8, 0.6, 0.4 and 0.2, so the form is left at 0.2 opacity.
                For i = 80 To 10 Step -20
                    Me.Opacity = i / 100.0#
                    Me.Refresh()
                    System.Threading.Thread.Sleep(2)
                Next
        End Select

    End Sub
    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String         '读取ini文件
        Dim temp As String
        ' Pads the buffer to 256 characters for the API to write into.
        temp = LSet(temp, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, temp, Len(temp), FileName)
        ' Keeps only the text before the null that ends the value.
        GetINI = Microsoft.VisualBasic.Left(temp, InStr(temp, Chr(0), CompareMethod.Text) - 1)
    End Function
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long       '写入ini文件
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function


End Class
