<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.factureachatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.achatDataSet = New WindowsApplication10.achatDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.factureachatTableAdapter = New WindowsApplication10.achatDataSetTableAdapters.factureachatTableAdapter()
        CType(Me.factureachatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.achatDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'factureachatBindingSource
        '
        Me.factureachatBindingSource.DataMember = "factureachat"
        Me.factureachatBindingSource.DataSource = Me.achatDataSet
        '
        'achatDataSet
        '
        Me.achatDataSet.DataSetName = "achatDataSet"
        Me.achatDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.factureachatBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication10.Report2.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(284, 262)
        Me.ReportViewer1.TabIndex = 0
        '
        'factureachatTableAdapter
        '
        Me.factureachatTableAdapter.ClearBeforeFill = True
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form10"
        Me.ShowIcon = False
        Me.Text = "طباعة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.factureachatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.achatDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents factureachatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents achatDataSet As WindowsApplication10.achatDataSet
    Friend WithEvents factureachatTableAdapter As WindowsApplication10.achatDataSetTableAdapters.factureachatTableAdapter
End Class
