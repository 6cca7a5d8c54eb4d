' Stand-in for Windows' shell execute, which Mono's Process.Start never hands on here. Compiled into
' the program only off Windows, this class takes the place of System.Diagnostics.Process for every
' Process.Start call of the program and hands the file or address to xdg-open, as the shell hands
' it to the default program.
Namespace Global.System.Diagnostics
    Public Class Process
        Public Shared Function Start(ByVal fileName As String) As Object
            ' The shell ignores trailing spaces in a file name.
            Dim info As New ProcessStartInfo("xdg-open", """" & fileName.TrimEnd() & """") With {.UseShellExecute = False}
            Dim framework As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Return framework.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {info})
        End Function
    End Class
End Namespace
