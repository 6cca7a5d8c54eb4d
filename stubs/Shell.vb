' Stand-in for the Windows Shell (Shell.Application), a host this machine lacks, and for the way the
' program reaches it: Activator.CreateInstance of the Shell's COM type, which Mono cannot call. Compiled
' into the program only off Windows, this Activator takes the place of the framework's in the
' program's code (the compiler also calls it for New T of a type parameter): it makes the Shell
' stand-in for the Shell's CLSID and hands every other type on to the framework's Activator.
Namespace Global.System
    Friend Class Activator
        Private Shared ReadOnly ShellClassId As New Guid("13709620-C279-11CE-A49E-444553540000")
        Private Shared ReadOnly Framework As Func(Of Type, Object) = DirectCast([Delegate].CreateDelegate(GetType(Func(Of Type, Object)),
            GetType(Object).Assembly.GetType("System.Activator").GetMethod("CreateInstance", {GetType(Type)})), Func(Of Type, Object))

        Public Shared Function CreateInstance(ByVal type As Type) As Object
            If type.GUID = ShellClassId Then Return New Shell32.Shell()
            Return Framework(type)
        End Function

        Public Shared Function CreateInstance(Of T)() As T
            Return DirectCast(CreateInstance(GetType(T)), T)
        End Function
    End Class
End Namespace

Namespace Global.Shell32
    ' The Shell holds only what the program calls of it.
    Public Class Shell
        ' Showing the desktop minimises the program's open windows.
        Public Sub ToggleDesktop()
            For Each window As Form In Application.OpenForms
                window.WindowState = FormWindowState.Minimized
            Next
        End Sub
    End Class
End Namespace
