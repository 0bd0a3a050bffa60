' The sales login, shown by Form14's "مبيعات" button. OK compares the typed name and password with
' the users that admin.accdb holds in entrer, read through class4; a match opens the sales window.
Public Class LoginForm1
    Private db_informatique4 As class4 = New class4

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If UsernameTextBox.Text = "" Or PasswordTextBox.Text = "" Then
            MsgBox("الرجاء ادخال اسم المستخدم وكلمة المرور", MsgBoxStyle.Information, "تنبيه المستخدم")
            Exit Sub
        End If
        Dim valid As Integer = 1
        db_informatique4.Myreq = "select*from entrer"
        db_informatique4.Connecting_in_informatique()
        While db_informatique4.rdr.Read()
            If db_informatique4.rdr.Item(0).ToString() = UsernameTextBox.Text And db_informatique4.rdr.Item(1).ToString() = PasswordTextBox.Text Then
                valid = 0
            End If
        End While
        db_informatique4.Disconnecting_in_informatique()
        If valid = 0 Then
            OpenWindow()
            Me.Close()
        Else
            MsgBox("اسم المستخدم او كلمة المرور غير صحيحة", MsgBoxStyle.Exclamation, "تنبيه المستخدم")
            PasswordTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The window that a successful login leads to: the sales window Form6.
    ''' </summary>
    Protected Overridable Sub OpenWindow()
        Form6.Show()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
