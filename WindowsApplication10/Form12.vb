' Shows the sales invoice numbered one below Form6.TextBox3 in print layout.
Imports Microsoft.Reporting.WinForms

Public Class Form12

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CDbl throws if the box is not numeric; "15" becomes 14.0 and then "14".
        Me.factureachatTableAdapter.FillBy(Me.venteDataSet.factureachat, CStr(CDbl(Form6.TextBox3.Text) - 1))
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
    End Sub
End Class
