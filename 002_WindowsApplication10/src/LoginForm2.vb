' The purchases login, shown by Form14's "مشتريات" button: the sales login's window under its
' own title.
Public Class LoginForm2
    Inherits LoginForm1

    Public Sub New()
        MyBase.New()
        Me.Name = "LoginForm2"
        Me.Text = "تسجيل الدخول - المشتريات"
    End Sub

End Class
