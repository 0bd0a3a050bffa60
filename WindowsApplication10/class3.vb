' Runs the query held in Myreq against vente.accdb beside the executable and exposes the rows
' through rdr. Set Myreq first, connect, read rdr, then disconnect to close both the reader and
' the connection.
Imports System.Data.OleDb
Public Class class3

    Private mycon As OleDbConnection
    Private strcon As String
    Public rdr As OleDbDataReader
    ''' <summary>
    ''' Must hold the SQL before Connecting_in_informatique, because the command is built from it
    ''' then; changing it later has no effect until the next connect.
    ''' </summary>
    Public Myreq As String
    Public a As String
    Public b As String
    Private cmd As OleDbCommand

    Public Sub Connecting_in_informatique()
        ' créer une chaine de connexion
        strcon = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\vente.accdb"

        'créer une connexion
        mycon = New OleDbConnection(strcon)

        'ouvrir la connexion
        mycon.Open()
        ' créer la requette
        cmd = New OleDbCommand(Myreq, mycon)

        'Executer la requette
        Try
            rdr = cmd.ExecuteReader()
        Catch
            mycon.Close()
            Throw
        End Try
    End Sub

    Public Sub Disconnecting_in_informatique()
        rdr.Close()
        mycon.Close()
    End Sub
End Class
