' Fills the purchase invoice table from the number and date boxes on Form1 when the form loads,
' then shows the report in print layout.
Imports Microsoft.Reporting.WinForms

Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillInvoice(Form1.t9.Text, Form1.d2.Text)
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
    End Sub
    Public Shared Sub FillInvoice(ByVal number As String, ByVal invoiceDate As String)
        ' An empty box compares equal to Nothing here, so no fill happens and the report stays
        ' empty.
        If Not (Form1.t9.Text = Nothing) Then
            Form10.factureachatTableAdapter.FillBy(Form10.achatDataSet.factureachat, number, invoiceDate)
        End If
    End Sub
End Class
