' The purchases inventory window, opened from Form1's "جرد المشتريات" button: it leads to the
' purchases report (Form11) and to the barcode labels (Form_barcode).
Public Class Form2

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form11.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form_barcode.Show()
    End Sub
End Class
