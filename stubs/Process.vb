' Stand-in for Windows' shell execute, which Mono's Process.Start never hands on here. Compiled into
' the program only off Windows, this class takes the place of System.Diagnostics.Process for every
' Process.Start call of the program and hands the file or address to xdg-open, as the shell hands
' it to the default program.
Namespace Global.System.Diagnostics
    Public Class Process
        Public Shared Function Start(ByVal fileName As String) As Object
            ' The shell ignores trailing spaces in a file name; backslashes before the closing quote are
            ' doubled, or they would escape it.
            Dim argument As String = fileName.TrimEnd()
            argument &= New String("\"c, argument.Length - argument.TrimEnd("\"c).Length)
            ' The shell opens a name that begins with "www." as a web address.
            If argument.StartsWith("www.", StringComparison.OrdinalIgnoreCase) Then argument = "http://" & argument
            ' Run by bash: the sh of this machine would read the backslashes of a Windows-style name
            ' as escapes.
            Dim info As New ProcessStartInfo("bash", "/usr/bin/xdg-open """ & argument & """") With {.UseShellExecute = False}
            Dim framework As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Return framework.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {info})
        End Function
    End Class
End Namespace
