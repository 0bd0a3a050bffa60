' The purchases login, shown by Form14's "مشتريات" button: the sales login's window and check
' under its own title, leading to the purchase invoice screen Form1.
Public Class LoginForm2
    Inherits LoginForm1

    Public Sub New()
        MyBase.New()
        Me.Name = "LoginForm2"
        Me.Text = "تسجيل الدخول - المشتريات"
    End Sub

    Protected Overrides Sub OpenWindow()
        Form1.Show()
    End Sub

End Class
