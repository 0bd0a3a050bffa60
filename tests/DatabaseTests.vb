' Verifies that each of the program's query helpers reaches a database file of its own, created
' again from its schema after every deletion. One test writes, updates and reads a purchase row
' through class2, then shows that class1, class3 and class4 each open a file that starts empty and
' does not hold that row.
Imports System.IO

' The query helpers over the Access stand-in: files created from the schemas, rows read back by index.
Public Class DatabaseTests

    ''' <summary>
    ''' SetUp of the other fixtures calls this too; the next Open then recreates each deleted file
    ''' from the .sql beside it, and File.Delete passes over a file that is absent.
    ''' </summary>
    Public Shared Sub DeleteDatabases()
        For Each name As String In {"achat", "achat2", "vente", "admin"}
            File.Delete(Path.Combine(Application.StartupPath, name + ".accdb"))
        Next
    End Sub

    <SetUp>
    Public Sub SetUp()
        DeleteDatabases()
    End Sub

    <Test>
    Public Sub RowsWrittenThroughTheHelpersComeBackInColumnOrder()
        Dim stock As New WindowsApplication10.class2()
        stock.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('A1','سكر','2','12','24','60','5','7','2027-01-01','2026-12-24','9','2','120')"
        stock.Connecting_in_informatique()
        stock.Disconnecting_in_informatique()
        stock.Myreq = "update factureachat set nbregpiece='25' where codep='A1'"
        stock.Connecting_in_informatique()
        stock.Disconnecting_in_informatique()
        stock.Myreq = "select*from factureachat where codep='A1'"
        stock.Connecting_in_informatique()
        Assert.IsTrue(stock.rdr.Read())
        ' The indexes follow the insert's column list: 4 is nbregpiece, 25 after the update, 9 is
        ' datf, 10 numfac and 12 prixg.
        Assert.AreEqual({"A1", "سكر", "25", "2026-12-24", "9", "120"},
                        {stock.rdr(0), stock.rdr(1), stock.rdr(4), stock.rdr(9), stock.rdr(10), stock.rdr(12)})
        Assert.IsFalse(stock.rdr.Read())
        stock.Disconnecting_in_informatique()

        Dim invoices As New WindowsApplication10.class1()
        invoices.Myreq = "select*from factureachat"
        invoices.Connecting_in_informatique()
        Assert.IsFalse(invoices.rdr.Read(), "achat.accdb is a file of its own")
        invoices.Disconnecting_in_informatique()
        ' helper is typed Object, so Myreq, rdr and the connect calls bind late by name; class4 is
        ' asked for entrer, the users' table, and the others for factureachat.
        For Each helper As Object In {invoices, New WindowsApplication10.class3(), New WindowsApplication10.class4()}
            helper.Myreq = "select*from " + If(TypeOf helper Is WindowsApplication10.class4, "entrer", "factureachat")
            helper.Connecting_in_informatique()
            Assert.IsFalse(helper.rdr.Read())
            helper.Disconnecting_in_informatique()
        Next
    End Sub

End Class
