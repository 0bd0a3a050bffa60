' Records the return of one item by its typed code. The button looks up purchase-invoice rows for
' that code through class2, keeps the piece count, total and unit price, then writes back the
' count plus one and the total plus the unit price. Pressing Enter in the code box only moves
' focus to the button.
Public Class Form13
    Private db_informatique2 As class2 = New class2
    Private db_informatique3 As class3 = New class3
    Dim nbr As Integer
    Dim prg, prp As Double

   
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t6.Focus()

    End Sub
    Private Sub t6_KeyDown(sender As Object, e As KeyEventArgs) Handles t6.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Focus()

        End If
    End Sub
    Private Sub t6_TextChanged(sender As Object, e As EventArgs) Handles t6.TextChanged

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim valid As Integer = 1
        ' Single quotes are doubled so the typed code stays inside the SQL string literal.
        db_informatique2.Myreq = "select*from factureachat where codep='" & t6.Text.Replace("'", "''") & "'"
        db_informatique2.Connecting_in_informatique()
        ' If several rows match, the last row read supplies the values; any match sets valid to 0.
        While db_informatique2.rdr.Read
            nbr = db_informatique2.rdr(4).ToString
            prg = db_informatique2.rdr(12).ToString
            prp = db_informatique2.rdr(6).ToString
            valid = 0
        End While
        db_informatique2.Disconnecting_in_informatique()
        ' An empty code is treated as not found even when rows matched.
        If valid = 0 And t6.Text <> "" Then
            ' Example: nbr 3, prg 50, prp 10 gives nbregpiece '4' and prixg '60', written to every
            ' row with this code.
            db_informatique2.Myreq = "update factureachat set nbregpiece='" & nbr + 1 & "',prixg='" & prg + prp & "' where codep='" & t6.Text.Replace("'", "''") & "'"
            db_informatique2.Connecting_in_informatique()
            db_informatique2.Disconnecting_in_informatique()
            If MessageBox.Show("لقد تم ترجيع الصنف هل تريد المواصلة في الترجيع", "ترجيع", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                t6.Text = ""
                t6.Focus()

            Else
                Me.Hide()
            End If
        Else
            MsgBox("هذا الصنف غير موجود", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "تنبيه")
            t6.Text = ""
            t6.Focus()

        End If

    End Sub
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Button3.Focus()

        End If
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
