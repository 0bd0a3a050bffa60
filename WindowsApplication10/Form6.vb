' The sales window, shown after the sales login. TextBox3 holds the sales invoice number that
' Form12 reads; the buttons lead to the sales invoice report (Form12) and to the return of an
' item (Form13).
Public Class Form6

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form12.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form13.Show()
    End Sub
End Class
