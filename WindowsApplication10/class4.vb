' Runs the query in Myreq against admin.accdb in the application's startup folder and leaves the
' rows in rdr. Calls must go Myreq, Connecting_in_informatique, reading rdr, then
' Disconnecting_in_informatique.
Imports System.Data.OleDb
Public Class class4

    Private mycon As OleDbConnection
    Private strcon As String
    Public rdr As OleDbDataReader
    Public Myreq As String
    Public a As String
    Public b As String
    Private cmd As OleDbCommand

    Public Sub Connecting_in_informatique()
        ' créer une chaine de connexion
        strcon = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\admin.accdb"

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
        ' Calling this before Connecting_in_informatique raises a NullReferenceException, because
        ' rdr is still Nothing.
        rdr.Close()
        mycon.Close()
    End Sub
End Class
