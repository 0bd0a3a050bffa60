' Stand-in for the Access database engine behind System.Data.OleDb, which Mono lacks. It holds only
' the members that the program calls and hands the work to SQLite (Mono.Data.Sqlite): the file that
' the connection string's Data Source names is a SQLite database. A file that does not exist yet is
' created from the schema of the same name with the extension .sql beside it, when there is one.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Inner As SqliteConnection
        Private ReadOnly file As String

        Public Sub New(connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            Dim dataDirectory As String = If(AppDomain.CurrentDomain.GetData("DataDirectory"), Windows.Forms.Application.StartupPath)
            file = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\", "/")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Sub Open()
            Dim schema As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not IO.File.Exists(file) And IO.File.Exists(schema)
            Inner = New SqliteConnection("Data Source=" + file + ";Version=3")
            Inner.Open()
            If create Then
                Using command As New SqliteCommand(IO.File.ReadAllText(schema), Inner)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' OLE DB binds its ? placeholders by position, as SQLite does for parameters without names.
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Inner)
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            inner = reader
        End Sub

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(dataTable As DataTable) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
