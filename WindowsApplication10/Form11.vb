' Loads purchase invoice 1 into the report when the form loads, then switches the viewer to print
' layout.
Imports Microsoft.Reporting.WinForms

Public Class Form11

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillInvoice(1)
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
    End Sub
    Public Shared Sub FillInvoice(ByVal number As Long)
        ' CInt throws an OverflowException for values outside the Integer range.
        Form11.factureachatTableAdapter.FillBy(Form11.achat2DataSet.factureachat, CInt(number))
    End Sub

End Class
