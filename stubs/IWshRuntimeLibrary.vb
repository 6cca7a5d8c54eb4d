' Stand-in for the Windows Script Host object library (IWshRuntimeLibrary), which only Windows has.
' It holds the members Form1_Closing calls: SpecialFolders.Item("Desktop") gives the desktop folder,
' and a shortcut's Save writes its fields as text lines to the path it was given.
Namespace Global.IWshRuntimeLibrary

    Public Interface IWshShortcut
        Property Arguments As String
        Property Description As String
        Property IconLocation As String
        Property TargetPath As String
        Property WindowStyle As Integer
        Property WorkingDirectory As String
        Sub Save()
    End Interface

    Public Class IWshCollection
        Public Function Item(ByRef Index As Object) As Object
            Return Environment.GetFolderPath(DirectCast([Enum].Parse(GetType(Environment.SpecialFolder), Index & "Directory", True), Environment.SpecialFolder))
        End Function
    End Class

    Public Class IWshShell_Class
        Public ReadOnly Property SpecialFolders As New IWshCollection

        ''' <summary>
        ''' Real WSH rejects a path that does not end in .lnk or .url, but this stub accepts any
        ''' path.
        ''' </summary>
        Public Function CreateShortcut(ByVal PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Public Class WshShell
        Inherits IWshShell_Class
    End Class

    Friend Class WshShortcut
        Implements IWshShortcut

        Private ReadOnly FullName As String

        Public Sub New(ByVal PathLink As String)
            FullName = PathLink
        End Sub

        Public Property Arguments As String Implements IWshShortcut.Arguments
        Public Property Description As String Implements IWshShortcut.Description
        Public Property IconLocation As String Implements IWshShortcut.IconLocation
        Public Property TargetPath As String Implements IWshShortcut.TargetPath
        Public Property WindowStyle As Integer Implements IWshShortcut.WindowStyle
        Public Property WorkingDirectory As String Implements IWshShortcut.WorkingDirectory

        ''' <summary>
        ''' Real WSH writes a binary shell link here, not text lines.
        ''' </summary>
        Public Sub Save() Implements IWshShortcut.Save
            IO.File.WriteAllLines(FullName, {"TargetPath=" & TargetPath, "Arguments=" & Arguments, "Description=" & Description,
                "IconLocation=" & IconLocation, "WindowStyle=" & WindowStyle, "WorkingDirectory=" & WorkingDirectory})
        End Sub
    End Class
End Namespace
