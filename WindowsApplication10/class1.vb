' Runs the query held in Myreq against achat.accdb in the executable's folder, the per-invoice store
' (factureachat lines by invoice number and date, listefacture totals), and leaves the rows in rdr. The caller sets Myreq, calls Connecting_in_informatique, reads rdr, then calls
' Disconnecting_in_informatique.
Imports System.Data.OleDb
Public Class class1

    Private mycon As OleDbConnection
    Private strcon As String
    ''' <summary>
    ''' Stays open, and keeps mycon busy, from Connecting_in_informatique until
    ''' Disconnecting_in_informatique closes it.
    ''' </summary>
    Public rdr As OleDbDataReader
    Public Myreq As String
    Public a As String
    Public b As String
    Private cmd As OleDbCommand

    Public Sub Connecting_in_informatique()
        ' créer une chaine de connexion
        strcon = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Application.StartupPath + "\achat.accdb"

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
