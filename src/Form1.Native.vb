Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller must pass a string already filled to nSize characters, because the text is copied
    ''' into that buffer; the return value is the count of characters copied.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Form1_Load registers id 0 on this form's handle, Form1_Closed unregisters it, and the key
    ''' press reaches WndProc as a message.
    ''' </summary>
    Private Declare Function RegisterHotKey Lib "user32" (ByVal hWnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Boolean
    Private Declare Function UnRegisterHotKey Lib "user32" Alias "UnregisterHotKey" (ByVal hWnd As IntPtr, ByVal id As Integer) As Boolean
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ' threadCheckError passes Nothing as the class name; a DllImport hands it on as a null pointer.
    <DllImport("user32", EntryPoint:="FindWindowExA", CharSet:=CharSet.Ansi)>
    Private Shared Function FindWindowEx(ByVal hWndParent As IntPtr, ByVal hWndChildAfter As IntPtr, ByVal lpszClass As String, ByVal lpszWindow As String) As IntPtr
    End Function

    ''' <summary>
    ''' Kept as a field so the family built from it stays usable while the buttons show its font.
    ''' </summary>
    Private gPrivateFontCollection As PrivateFontCollection
End Class
