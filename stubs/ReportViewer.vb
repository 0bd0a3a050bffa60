' Stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), which no served
' package offers. It holds only the members that the report screens call. Setting the display mode
' loads the embedded report definition that LocalReport names and shows, in a grid, the rows of the
' data source named by the report's data set; when either is missing it shows the error in their
' place, as the real control does.
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub SetDisplayMode(mode As DisplayMode)
            Controls.Clear()
            Dim definition = GetType(ReportViewer).Assembly.GetManifestResourceStream(If(LocalReport.ReportEmbeddedResource, ""))
            If definition Is Nothing Then
                ShowError("The report definition for report '" & LocalReport.ReportEmbeddedResource & "' has not been specified")
                Return
            End If
            Dim dataSetName As String = XDocument.Load(definition).Descendants().First(Function(x) x.Name.LocalName = "DataSet").Attribute("Name").Value
            Dim source As ReportDataSource = LocalReport.DataSources.Find(Function(s) s.Name = dataSetName)
            If source Is Nothing Then
                ShowError("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                Return
            End If
            Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .DataSource = source.Value})
        End Sub

        Private Sub ShowError(message As String)
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "An error occurred during local report processing. " & message})
        End Sub
    End Class

End Namespace
