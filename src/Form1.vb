' Sets up the form's startup state: INI paths under a subfolder of the startup directory, a
' WebClient, a value read from one INI file, and threads and a delegate bound to the class's own
' methods. The constructor builds the designer controls, and Dispose releases them.
Imports System.Net
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Dim appath As String = Application.StartupPath
    Dim setinipath As String = appath & "\设鬼搜索初始化\shegui.ini"

    Dim downloader As New WebClient
    Dim snpath As String = appath & "\设鬼搜索初始化\sn.ini"
    Dim bgi As Integer = -3

    ''' <summary>
    ''' Field initializers run in declaration order before New, so snpath is already set when this
    ''' read happens.
    ''' </summary>
    Dim sno As String = GetINI("sn", "sno", "", snpath)
    ''' <summary>
    ''' These threads are only created here and none is started in this code. Each Thread object can
    ''' be started once.
    ''' </summary>
    Dim threadchk As New Thread(AddressOf threadCheckError)
    Dim gInstance As System.Action(Of System.Drawing.FontFamily) = AddressOf GetFontFamilyName
    Dim firstopenGo As New Thread(AddressOf firstopen)
    Dim checkstartgo As New Thread(AddressOf checkstart)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
