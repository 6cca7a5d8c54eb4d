Imports System.Reflection
Imports System.Threading


' Runs the program's forms on one thread with a message loop, as the program runs them, and starts
' the program once through its splash, the way My.Application starts it.
Module Program
    Private host As Form
    Private ReadOnly started As New Lazy(Of Boolean)(AddressOf Start)

    Public ReadOnly Folder As String = Application.StartupPath & "\设鬼搜索初始化\"

    Sub New()
        ' The thread touches no field of this module while the module is being set up.
        Dim ready As New ManualResetEvent(False)
        Dim created As Form = Nothing
        Dim ui As New Thread(Sub()
                                 created = New Form()
                                 Dim handle = created.Handle
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ready.WaitOne()
        host = created
    End Sub

    ' The program's default form instances are kept per thread: these are the UI thread's.
    Public ReadOnly Property Forms As 设鬼搜索.My.MyProject.MyForms
        Get
            Return OnUI(Function() 设鬼搜索.My.MyProject.Forms)
        End Get
    End Property

    ' The program as its splash leaves it: settings fetched, main window shown.
    Public Sub Ready()
        Assert.True(started.Value)
    End Sub

    Private Function Start() As Boolean
        IO.Directory.CreateDirectory(Folder)
        OnUI(Sub() Forms.star.Show())
        ' The splash closes itself once Form1.Show, and with it Form1_Load, has returned.
        Return Until(Function() Not Application.OpenForms.OfType(Of 设鬼搜索.star)().Any() AndAlso Forms.Form1.Visible, 60)
    End Function

    ' Quits the program at the end, as the user does, which stops its threads.
    Public Sub Quit()
        If started.IsValueCreated Then OnUI(Sub() Forms.Form1.Close())
    End Sub

    Public Sub OnUI(ByVal action As Action)
        host.Invoke(action)
    End Sub

    Public Function OnUI(Of T)(ByVal f As Func(Of T)) As T
        Return host.Invoke(f)
    End Function

    ' Starts an action that may show a modal window and returns at once.
    Public Sub Post(ByVal action As Action)
        host.BeginInvoke(action)
    End Sub

    ' Waits until the condition, read on the UI thread, holds.
    Public Function Until(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do
            If OnUI(condition) Then Return True
            Thread.Sleep(50)
        Loop While Date.Now < deadline
        Return False
    End Function

    ' Calls a form's own event handler, as a click or other event would.
    Public Sub Fire(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing, Optional ByVal sender As Object = Nothing)
        OnUI(Sub() target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            Invoke(target, {If(sender, target), If(e, EventArgs.Empty)}))
    End Sub

    ' Closes the message boxes the program shows and returns their texts.
    Public Function MessageBoxes(Optional ByVal seconds As Integer = 5) As List(Of String)
        Dim texts As New List(Of String)
        Until(Function()
                  For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                      If f.GetType().Name = "MessageBoxForm" Then
                          texts.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f))
                          f.Close()
                      End If
                  Next
                  Return texts.Count > 0
              End Function, seconds)
        Return texts
    End Function

    ' Addresses and files the program handed to the browser stand-in since the call began.
    Public Function Opened(ByVal action As Action, Optional ByVal expected As Integer = 1) As String()
        Dim log As String = Environment.GetEnvironmentVariable("SHEGUI_OPENED")
        Dim before As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        action()
        Dim lines As String() = {}
        Dim deadline = Date.Now.AddSeconds(10)
        Do
            Thread.Sleep(100)
            If File.Exists(log) Then lines = File.ReadAllLines(log).Skip(before).ToArray()
        Loop While lines.Length < expected AndAlso Date.Now < deadline
        Return lines
    End Function

    ' Shows another main window and quits it as the user does; returns whether that deleted sn.ini,
    ' which is put back for the other tests.
    Public Function QuitAnotherMainWindow(Optional ByVal whileOpen As Action(Of 设鬼搜索.Form1) = Nothing, Optional ByVal sn As String = Nothing) As Boolean
        Dim kept = File.ReadAllBytes(Folder & "sn.ini")
        If sn IsNot Nothing Then File.WriteAllText(Folder & "sn.ini", sn)
        Try
            Dim main = OnUI(Function()
                                Dim f As New 设鬼搜索.Form1()
                                f.Show()
                                Return f
                            End Function)
            If whileOpen IsNot Nothing Then whileOpen(main)
            OnUI(Sub() main.Close())
            Return Not File.Exists(Folder & "sn.ini")
        Finally
            File.WriteAllBytes(Folder & "sn.ini", kept)
        End Try
    End Function
End Module

<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

Public Class ProgramFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class
