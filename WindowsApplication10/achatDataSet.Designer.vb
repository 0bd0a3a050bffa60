Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: the purchase invoice lines of achat.accdb.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class achatDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablefactureachat As factureachatDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "achatDataSet"
        Me.tablefactureachat = New factureachatDataTable()
        MyBase.Tables.Add(Me.tablefactureachat)
    End Sub
    
    Public ReadOnly Property factureachat() As factureachatDataTable
        Get
            Return Me.tablefactureachat
        End Get
    End Property
    
    '''<summary>
    '''The factureachat table, with its columns in the order that Form1 writes them.
    '''</summary>
    Partial Public Class factureachatDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("factureachat")
            For Each name As String In {"codep", "nomp", "nbrecarton", "nbrepiece", "nbregpiece", "prixc", "prixp", "prixvente", "val", "datf", "numfac", "gangne", "prixg"}
                Me.Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data: the stock rows of achat2.accdb, whose
'''factureachat table has the same columns.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class achat2DataSet
    Inherits achatDataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "achat2DataSet"
    End Sub
End Class

Namespace achatDataSetTableAdapters
    
    '''<summary>
    '''Fills factureachat with the lines of one invoice, by number and date, from achat.accdb.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class factureachatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Protected Overridable ReadOnly Property ConnectionString() As String
            Get
                Return Global.WindowsApplication10.My.MySettings.Default.achatConnectionString
            End Get
        End Property
        
        Public Overridable Overloads Function FillBy(ByVal dataTable As achatDataSet.factureachatDataTable, ByVal numfac As String, ByVal datf As String) As Integer
            Return Me.Fill(dataTable, "SELECT * FROM factureachat WHERE (numfac = ?) AND (datf = ?)", numfac, datf)
        End Function
        
        Protected Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal query As String, ByVal ParamArray values() As Object) As Integer
            Dim connection As New Global.System.Data.OleDb.OleDbConnection(Me.ConnectionString)
            Dim command As New Global.System.Data.OleDb.OleDbCommand(query, connection)
            For Each value As Object In values
                command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.Value = value})
            Next
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            connection.Open
            Try
                Return New Global.System.Data.OleDb.OleDbDataAdapter() With {.SelectCommand = command}.Fill(dataTable)
            Finally
                connection.Close
            End Try
        End Function
    End Class
End Namespace

Namespace achat2DataSetTableAdapters
    
    '''<summary>
    '''Fills factureachat with the stock rows of one purchase invoice number from achat2.accdb.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class factureachatTableAdapter
        Inherits achatDataSetTableAdapters.factureachatTableAdapter
        
        Protected Overrides ReadOnly Property ConnectionString() As String
            Get
                Return Global.WindowsApplication10.My.MySettings.Default.achat2ConnectionString
            End Get
        End Property
        
        Public Overloads Function FillBy(ByVal dataTable As achat2DataSet.factureachatDataTable, ByVal numfac As Integer) As Integer
            Return Me.Fill(dataTable, "SELECT * FROM factureachat WHERE (numfac = ?)", numfac)
        End Function
    End Class
End Namespace

Namespace venteDataSetTableAdapters
    
    '''<summary>
    '''Fills factureachat with the lines of one sales invoice, by number, from vente.accdb.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class factureachatTableAdapter
        Inherits achatDataSetTableAdapters.factureachatTableAdapter
        
        Protected Overrides ReadOnly Property ConnectionString() As String
            Get
                Return Global.WindowsApplication10.My.MySettings.Default.venteConnectionString
            End Get
        End Property
        
        Public Overloads Function FillBy(ByVal dataTable As venteDataSet.factureachatDataTable, ByVal numf As String) As Integer
            Return Me.Fill(dataTable, "SELECT * FROM factureachat WHERE (numf = ?)", numf)
        End Function
    End Class
End Namespace
