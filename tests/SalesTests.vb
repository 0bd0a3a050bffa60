' The logins against admin.accdb's entrer, the sales window Form6, its invoice report Form12 and the return screen Form13.
Public Class SalesTests
    Private ReadOnly stockStore As New WindowsApplication10.class2()

    <SetUp>
    Public Sub SetUp()
        DatabaseTests.DeleteDatabases()
        ' entrer gets one user, which both logins read through class4.
        Execute(New WindowsApplication10.class4(), "Insert Into entrer (username,pass) values('ali','s3cret')")
    End Sub

    Private Shared Function TryLogin(ByVal login As WindowsApplication10.LoginForm1, ByVal name As String, ByVal password As String) As List(Of String)
        login.Show()
        login.UsernameTextBox.Text = name
        login.PasswordTextBox.Text = password
        ' Returns the titles of the messages the click raised; an empty list means the login
        ' succeeded without one.
        Return CloseEach(AddressOf login.OK.PerformClick)
    End Function

    <Test>
    Public Sub LoginsAcceptAUserOfEntrerAndRefuseOthers()
        Dim purchases As WindowsApplication10.LoginForm2 = WindowsApplication10.My.MyProject.Forms.LoginForm2
        Assert.AreEqual({"تنبيه المستخدم"}, TryLogin(purchases, "ali", ""))
        ' The check compares each row's values with the typed text and is case sensitive, so
        ' S3CRET fails.
        Assert.AreEqual({"تنبيه المستخدم"}, TryLogin(purchases, "ali", "S3CRET"))
        ' Quoted text is only compared with the rows, never put into the query, so it is refused
        ' like any unknown pair.
        Assert.AreEqual({"تنبيه المستخدم"}, TryLogin(purchases, "' or ''='", "' or ''='"))
        Assert.IsTrue(purchases.Visible)
        ' A match closes the purchases login, and its OpenWindow override opens Form1 instead of
        ' Form6.
        Assert.IsEmpty(TryLogin(purchases, "ali", "s3cret"))
        Assert.IsFalse(purchases.Visible)
        Assert.IsTrue(WindowsApplication10.My.MyProject.Forms.Form1.Visible)
        WindowsApplication10.My.MyProject.Forms.Form1.Hide()

        Assert.IsEmpty(TryLogin(WindowsApplication10.My.MyProject.Forms.LoginForm1, "ali", "s3cret"))
        Assert.IsTrue(WindowsApplication10.My.MyProject.Forms.Form6.Visible)
        WindowsApplication10.My.MyProject.Forms.Form6.Close()
    End Sub

    <Test>
    Public Sub ReturnAddsOnePieceAndItsPriceToTheStockRow()
        ' Row A1 holds 24 pieces at column 4, 2 at column 6 and 48 at column 12.
        Execute(stockStore, "Insert Into factureachat values('A1','x','2','12','24','24','2','3','v','d','7','1','48')")
        Dim form6 As WindowsApplication10.Form6 = WindowsApplication10.My.MyProject.Forms.Form6
        form6.Show()
        form6.Button2.PerformClick()
        Dim form As WindowsApplication10.Form13 = WindowsApplication10.My.MyProject.Forms.Form13
        form.t6.Text = "A1"
        ' After the Yes to the return question one piece comes back: 24+1=25 pieces, and column
        ' 6's 2 is added to the price, 48+2=50.
        Assert.AreEqual({"ترجيع"}, CloseEach(AddressOf form.Button3.PerformClick, DialogResult.Yes))
        Assert.AreEqual({"A1|25|50"}, Rows(stockStore, "select*from factureachat", 0, 4, 12))
        Assert.AreEqual("", form.t6.Text)
        For Each code As String In {"B2", ""}
            form.t6.Text = code
            ' An unknown code and an empty one each raise a warning and leave the row unchanged.
            Assert.AreEqual({"تنبيه"}, CloseEach(AddressOf form.Button3.PerformClick))
        Next
        Assert.AreEqual({"A1|25|50"}, Rows(stockStore, "select*from factureachat", 0, 4, 12))
        form.Close()
        form6.Close()
    End Sub

    <Test>
    Public Sub SalesReportShowsTheInvoiceBeforeTheNextNumber()
        Dim sales As New WindowsApplication10.class3()
        Execute(sales, "Insert Into factureachat (codep,numf) values('A1','4')")
        Execute(sales, "Insert Into factureachat (codep,numf) values('B2','5')")
        Dim form6 As WindowsApplication10.Form6 = WindowsApplication10.My.MyProject.Forms.Form6
        form6.Show()
        ' TextBox3 holds 5 and the report shows invoice 4, one less, whose only line is A1.
        form6.TextBox3.Text = "5"
        form6.Button1.PerformClick()
        Dim report As WindowsApplication10.Form12 = WindowsApplication10.My.MyProject.Forms.Form12
        Assert.AreEqual({"A1"}, report.venteDataSet.factureachat.Rows.Cast(Of DataRow).Select(Function(r) r("codep")).ToArray())
        report.Close()
        form6.Close()
    End Sub

End Class
