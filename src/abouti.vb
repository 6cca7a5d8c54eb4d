Option Compare Text
Public Class abouti

    Private Sub abouti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The version shown is the text of the main window's sheguino control at load time, read
        ' through the default Form1 instance.
        Label2.Text = "版本：" & Form1.sheguino.Text
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' If Process.Start fails on the label's text, the error is dropped and the click does
        ' nothing.
        On Error Resume Next
        Process.Start(Label3.Text)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Me.Close()
    End Sub
End Class
