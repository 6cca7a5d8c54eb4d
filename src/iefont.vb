Option Compare Text
Public Class iefont

    Private Sub iefont_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sreg As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26", "IEPropFontName", String.Empty)
        ' Under Option Compare Text this check ignores case, so any casing of simsnu counts as
        ' already set.
        If sreg = "simsnu" Then
            Me.Close()
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26", "IEPropFontName", "simsnu")
            设鬼导航窗体.Close()
            设鬼导航窗体.Show()
        End If
        Me.Close()
    End Sub
End Class
