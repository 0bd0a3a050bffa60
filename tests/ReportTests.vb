' The report screens: each fills its data set with the lines of the invoice it is given, and only those.
Public Class ReportTests

    <SetUp>
    Public Sub SetUp()
        DatabaseTests.DeleteDatabases()
    End Sub

    ''' <summary>
    ''' Shared insert of a full purchase line whose only varying values are code, invoice and day.
    ''' </summary>
    Friend Shared Sub AddPurchaseLine(ByVal helper As Object, ByVal code As String, ByVal invoice As String, ByVal day As String)
        Execute(helper, "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + code + "','x','2','12','24','60','5','7','2027-01-01','" + day + "','" + invoice + "','2','120')")
    End Sub

    <Test>
    Public Sub PurchasesReportShowsTheStockRowsOfInvoiceOne()
        AddPurchaseLine(New WindowsApplication10.class2(), "A1", "1", "2026-12-24")
        AddPurchaseLine(New WindowsApplication10.class2(), "B2", "2", "2026-12-24")
        Dim form As WindowsApplication10.Form11 = WindowsApplication10.My.MyProject.Forms.Form11
        form.Show()
        ' Form11 loads only invoice 1, so B2 of invoice 2 is left out; a grid as the viewer's
        ' first control means both the report definition and its data source were found, since a
        ' missing one shows a label instead.
        Assert.AreEqual({"A1"}, form.achat2DataSet.factureachat.Rows.Cast(Of DataRow).Select(Function(r) r("codep")).ToArray())
        Assert.IsInstanceOf(Of DataGridView)(form.ReportViewer1.Controls(0))
        form.Close()
    End Sub

End Class
