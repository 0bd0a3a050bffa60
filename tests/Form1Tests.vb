' The purchase invoice screen Form1 on achat.accdb (invoice lines, listefacture) and achat2.accdb (stock).
Public Class Form1Tests
    Private form As WindowsApplication10.Form1
    ''' <summary>
    ''' class1 reads achat.accdb, the invoice lines and totals; class2 reads the stock in a file of
    ''' its own.
    ''' </summary>
    Private ReadOnly invoiceStore As New WindowsApplication10.class1()
    Private ReadOnly stockStore As New WindowsApplication10.class2()

    <SetUp>
    Public Sub SetUp()
        DatabaseTests.DeleteDatabases()
        form = WindowsApplication10.My.MyProject.Forms.Form1
        form.Show()
        ' Button7 starts a new invoice; setting d1, the expiry, 60 days after d2 keeps every save
        ' clear of the question asked for expiries within 15 days.
        form.Button7.PerformClick()
        form.d2.Value = Date.Today
        form.d1.Value = Date.Today.AddDays(60)
    End Sub

    <TearDown>
    Public Sub TearDown()
        ' Hiding keeps the default instance, so the next SetUp reuses the same form and relies on
        ' Button7 to clear it.
        form.Hide()
    End Sub

    ' Types a line as a user does: the code first (its lookup runs on leaving the box), then the rest.
    Private Sub Enter(ByVal code As String, ByVal boxes As String, Optional ByVal invoice As String = "7")
        form.t1.Text = code
        Raise(form.t1, "Leave", EventArgs.Empty)
        form.t2.Text = "سكر " + code
        ' t4 is pieces per box and t6 the box price: two boxes give 2×12=24 pieces and 2×24=48 as
        ' the line's price; t8 is the sale price.
        form.t4.Text = "12"
        form.t6.Text = "24"
        form.t3.Text = boxes
        form.t8.Text = "3"
        form.t9.Text = invoice
    End Sub

    Private Sub Save(ByVal code As String, ByVal boxes As String, Optional ByVal invoice As String = "7")
        Enter(code, boxes, invoice)
        form.Button6.PerformClick()
    End Sub

    ''' <summary>
    ''' Columns 0 codep, 2 nbrecarton, 4 nbregpiece, 12 prixg and 10 numfac; StockRows takes
    ''' prixvente, column 7, in place of the invoice number.
    ''' </summary>
    Private Function Lines() As List(Of String)
        Return Rows(invoiceStore, "select*from factureachat", 0, 2, 4, 12, 10)
    End Function

    Private Function StockRows() As List(Of String)
        Return Rows(stockStore, "select*from factureachat", 0, 2, 4, 12, 7)
    End Function

    Private Function Totals() As List(Of String)
        Return Rows(invoiceStore, "select*from listefacture", 0, 2)
    End Function

    <Test>
    Public Sub CodeLookupFillsTheLineFromStock()
        ' The stock row holds 5 boxes, yet the lookup starts the line at one box and copies name,
        ' counts, prices and the expiry date into the boxes.
        Execute(stockStore, "Insert Into factureachat values('A1','سكر','5','12','60','24','2','3','" + Date.Today.AddDays(30).ToShortDateString() + "','x','1','1','120')")
        form.t1.Text = "A1"
        Raise(form.t1, "KeyDown", New KeyEventArgs(Keys.Enter))
        Assert.AreEqual({"سكر", "1", "12", "12", "24", "2", "3"}, {form.t2.Text, form.t3.Text, form.t4.Text, form.t5.Text, form.t6.Text, form.t7.Text, form.t8.Text})
        Assert.AreEqual(Date.Today.AddDays(30), form.d1.Value.Date)
        form.Button7.PerformClick()
        form.t1.Text = "Z9"
        ' An unknown code leaves the name empty.
        Raise(form.t1, "Leave", EventArgs.Empty)
        Assert.AreEqual("", form.t2.Text)
    End Sub

    <Test>
    Public Sub SavingANewLineWritesInvoiceStockAndTotal()
        Save("A1", "2")
        ' One line of invoice 7 with 24 pieces and 48; the stock row copies it with sale price 3,
        ' and listefacture holds 48 as the invoice's total.
        Assert.AreEqual({"A1|2|24|48|7"}, Lines())
        Assert.AreEqual({"A1|2|24|48|3"}, StockRows())
        Assert.AreEqual({"7|48"}, Totals())
        Assert.AreEqual(1, form.ListView1.Items.Count)
        Assert.AreEqual("", form.t1.Text)
    End Sub

    <Test>
    Public Sub SavingAKnownCodeMergesIntoItsLineAndStock()
        Save("A1", "2")
        Save("A1", "3")
        ' A second save of A1 on invoice 7 adds into its line: 2+3=5 boxes, 60 pieces, 120.
        Assert.AreEqual({"A1|5|60|120|7"}, Lines())
        Assert.AreEqual({"A1|5|60|120|3"}, StockRows())
        Save("A1", "1", "8")
        ' On invoice 8 A1 gets a line of its own, while stock keeps one row per code and grows to
        ' 6 boxes, 72 pieces, 144.
        Assert.AreEqual({"A1|5|60|120|7", "A1|1|12|24|8"}, Lines())
        Assert.AreEqual({"A1|6|72|144|3"}, StockRows())
        Assert.AreEqual({"7|120", "8|24"}, Totals())
    End Sub

    <Test>
    Public Sub SavingAsksBeforeAnExpiryWithin15DaysAndRefusesEmptyBoxes()
        form.d1.Value = Date.Today.AddDays(5)
        Enter("A1", "2")
        ' An expiry 5 days ahead falls within 15 days, so saving asks first; No writes nothing and
        ' Yes writes the line.
        Assert.AreEqual({"صلاحية"}, CloseEach(AddressOf form.Button6.PerformClick, DialogResult.No))
        Assert.IsEmpty(Lines())
        Assert.AreEqual({"صلاحية"}, CloseEach(AddressOf form.Button6.PerformClick, DialogResult.Yes))
        Assert.AreEqual(1, Lines().Count)
        Enter("B2", "1")
        ' An empty name is refused with a message and no line is written.
        form.t2.Text = ""
        Assert.AreEqual({"تنبيه المستخدم"}, CloseEach(AddressOf form.Button6.PerformClick))
        Assert.AreEqual(1, Lines().Count)
    End Sub

    <Test>
    Public Sub NewInvoiceClearsTheBoxesAndShowBringsTheInvoiceBack()
        Save("A1", "2")
        Save("B2", "1")
        form.Button7.PerformClick()
        Assert.AreEqual("", form.t9.Text)
        ' Typing the number back and pressing Button9 reloads the invoice's lines; TextBox1 shows
        ' their total, 48+24=72.
        form.t9.Text = "7"
        form.ListView1.Items.Clear()
        form.Button9.PerformClick()
        Assert.AreEqual({"A1", "B2"}, form.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
        Assert.AreEqual("7", form.ListView1.Items(0).SubItems(10).Text)
        Assert.AreEqual("72", form.TextBox1.Text)
    End Sub

    <Test>
    Public Sub ChangingTheSalePriceReachesInvoiceAndStock()
        Save("A1", "2")
        form.t1.Text = "A1"
        form.t8.Text = "4"
        ' CloseEach only dismisses the message shown; the new sale price 4 is read back from both
        ' files.
        CloseEach(AddressOf form.Button8.PerformClick)
        Assert.AreEqual({"4"}, Rows(invoiceStore, "select*from factureachat", 7))
        Assert.AreEqual({"A1|2|24|48|4"}, StockRows())
    End Sub

    <Test>
    Public Sub DeletingTheSelectedLinesTakesTheirStockBack()
        Save("A1", "2", "6")
        Save("A1", "3")
        Save("B2", "1")
        form.ListView1.Items(0).Selected = True
        ' Item 0 is A1's line of invoice 7 with 3 boxes: its stock falls from 5 boxes to 2 and
        ' invoice 7's total from 96 to 24, while invoice 6 keeps its line.
        Assert.AreEqual({"حذف الصنف المحدد"}, CloseEach(AddressOf form.Button10.PerformClick, DialogResult.Yes))
        Assert.AreEqual({"A1|2|24|48|6", "B2|1|12|24|7"}, Lines())
        Assert.AreEqual({"A1|2|24|48|3", "B2|1|12|24|3"}, StockRows())
        Assert.AreEqual({"6|48", "7|24"}, Totals())
        Assert.AreEqual(1, form.ListView1.Items.Count)
        Save("C3", "1")
        For Each line As ListViewItem In form.ListView1.Items
            line.Selected = True
        Next
        CloseEach(AddressOf form.Button10.PerformClick, DialogResult.Yes)
        Assert.AreEqual({"A1|2|24|48|6"}, Lines())
        ' Deleting every listed line sets their stock rows to zero rather than removing them, and
        ' invoice 7's total row stays at 0.
        Assert.AreEqual({"A1|2|24|48|3", "B2|0|0|0|3", "C3|0|0|0|3"}, StockRows())
        Assert.AreEqual({"6|48", "7|0"}, Totals())
        Assert.AreEqual(0, form.ListView1.Items.Count)
    End Sub

    <Test>
    Public Sub DeletingAllLinesTakesTheirStockBackAndDropsTheTotal()
        Save("A1", "2")
        Save("B2", "1")
        CloseEach(AddressOf form.Button11.PerformClick, DialogResult.No)
        Assert.AreEqual(2, Lines().Count)
        ' Only Yes deletes; unlike deleting selected lines, this also drops the invoice's total
        ' row.
        CloseEach(AddressOf form.Button11.PerformClick, DialogResult.Yes)
        Assert.IsEmpty(Lines())
        Assert.AreEqual({"A1|0|0|0|3", "B2|0|0|0|3"}, StockRows())
        Assert.IsEmpty(Totals())
        Assert.AreEqual(0, form.ListView1.Items.Count)
    End Sub

    <Test>
    Public Sub KeyFiltersAndChecksOfTheBoxes()
        For Each box As TextBox In {form.t3, form.t4, form.t6, form.t8}
            Dim letter As New KeyPressEventArgs("a"c)
            Raise(box, "KeyPress", letter)
            ' Each numeric box refuses a letter and turns red, then takes a digit and turns white
            ' again.
            Assert.IsTrue(letter.Handled, box.Name)
            Assert.AreEqual(Color.Red, box.BackColor)
            Dim digit As New KeyPressEventArgs("5"c)
            Raise(box, "KeyPress", digit)
            Assert.IsFalse(digit.Handled, box.Name)
            Assert.AreEqual(Color.White, box.BackColor)
        Next
        form.t6.Text = "2.5"
        Dim point As New KeyPressEventArgs("."c)
        ' t6 already holds a point, so a second one is refused; the name box t2 takes Arabic and
        ' Latin letters, digits and spaces but not '#'.
        Raise(form.t6, "KeyPress", point)
        Assert.IsTrue(point.Handled)
        For Each key As Char In "سa1 "
            Dim accepted As New KeyPressEventArgs(key)
            Raise(form.t2, "KeyPress", accepted)
            Assert.IsFalse(accepted.Handled)
        Next
        Dim sign As New KeyPressEventArgs("#"c)
        Raise(form.t2, "KeyPress", sign)
        Assert.IsTrue(sign.Handled)

        form.t7.Text = "2"
        form.t8.Text = "1.5"
        ' A sale price of 1.5 below t7's 2 is refused on Enter, as is an expiry equal to d2's
        ' date.
        Assert.AreEqual({"تنبيه المستخدم"}, CloseEach(Sub() Raise(form.t8, "KeyDown", New KeyEventArgs(Keys.Enter))))
        form.t8.Text = "3"
        form.d1.Value = form.d2.Value
        Assert.AreEqual({"تنبيه المستخدم"}, CloseEach(Sub() Raise(form.d1, "KeyDown", New KeyEventArgs(Keys.Enter))))
    End Sub

    <Test>
    Public Sub PrintShowsOnlyThisInvoiceInForm10()
        Save("A1", "2", "6")
        Save("B2", "1")
        form.Button14.PerformClick()
        Dim report As WindowsApplication10.Form10 = WindowsApplication10.My.MyProject.Forms.Form10
        ' Button14's report holds only the shown invoice 7, so A1 of invoice 6 is absent.
        Assert.AreEqual({"B2"}, report.achatDataSet.factureachat.Rows.Cast(Of DataRow).Select(Function(r) r("codep")).ToArray())
        report.Close()
    End Sub

End Class
