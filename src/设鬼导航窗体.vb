Option Compare Text
Public Class 设鬼导航窗体

    Private Sub 设鬼导航窗体_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' iefont sets the IE font once and then reopens this window; later loads find it set.
        iefont.Show()
    End Sub
End Class
