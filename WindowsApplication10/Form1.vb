' Runs a purchase-invoice entry screen: a product line typed into t1–t9 and the two date pickers
' is saved through two database helpers. db_informatique holds factureachat rows keyed by code,
' invoice number (t9) and invoice date (d2); db_informatique2 holds rows keyed by product code
' alone, whose box, piece and cost totals grow across invoices. Looking up the code in t1 sets the
' shared flag trouve, which makes Button6 merge into existing rows or insert new ones. After each
' save or delete, calculer refreshes TextBox1's total, which is written to listefacture, and the
' ListView is rebuilt. Each database step sets Myreq, calls Connecting_in_informatique, reads rdr
' if needed, then calls Disconnecting_in_informatique.
Imports Microsoft.Reporting.WinForms

Public Class Form1
    Dim sd As Integer
    Dim df As Integer
    Dim s As Integer
    Dim s2 As Integer
    Dim s3 As Integer

    ''' <summary>
    ''' 0 when the last lookup of t1's code among db_informatique2 rows found a match, 1 when it
    ''' didn't; it starts at 0 until t1's Leave or Enter handler first runs.
    ''' </summary>
    Dim trouve As Integer
    ''' <summary>
    ''' Set to 0 in Button6_Click when the current invoice already has a row for this code and date,
    ''' else 1.
    ''' </summary>
    Dim test5 As Integer

    ''' <summary>
    ''' Always queried with code, invoice number and invoice date together, or with invoice number
    ''' and date, so it serves as the per-invoice store.
    ''' </summary>
    Dim db_informatique As class1 = New class1()
    ''' <summary>
    ''' Queried by product code only; saves add each new line's quantities and cost to its rows and
    ''' deletes subtract them.
    ''' </summary>
    Dim db_informatique2 As class2 = New class2()

    Dim dh1 As Double
    Dim dh As Double
    ''' <summary>
    ''' 0 after chercher finds a listefacture row for t9 and d2, else 1; decides between updater and
    ''' inserer.
    ''' </summary>
    Dim test4 As Integer = 1

    ''' <summary>
    ''' Piece and box counts of the last stock row read during a delete, before the deleted line is
    ''' subtracted.
    ''' </summary>
    Dim deltp As Double
    Dim deltc As Double
    ''' <summary>
    ''' Invoice total built up by calculer.
    ''' </summary>
    Dim somme As Double = 0
    ''' <summary>
    ''' Box and piece totals summed by calculer2 or calculer3.
    ''' </summary>
    Dim nbreca As Integer
    Dim nbregp As Integer
    Dim prixca As Double
    Dim priv As Double
    ''' <summary>
    ''' Summed prixg from calculer2 or calculer3, or the stock row's prixg read during a delete.
    ''' </summary>
    Dim prig As Double
    ''' <summary>
    ''' prixg of the invoice line being deleted, subtracted from the stock row's prixg.
    ''' </summary>
    Dim prig1 As Double


    ''' <summary>
    ''' Doubles every single quote so user text can sit inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing is passed back unchanged. Numbers built with CStr from arithmetic
    ''' are concatenated without it.
    ''' </summary>
    Private Function sqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Each navigation button shows another form's default instance and hides this one, which keeps
    ''' its field values while hidden.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Form2.Show()
        Me.Hide()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Form4.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form5.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Totals the current invoice as box price times box count per row, reading items 5 and 2,
    ''' which in the insert column order are prixc and nbrecarton; rows of 3 boxes at 12.5 and 2
    ''' boxes at 40 give 37.5 + 80 = 117.5.
    ''' </summary>
    Private Sub calculer()
        ' The date is matched as d2.Text, so the stored datf must equal the picker's short-date
        ' text exactly.
        db_informatique.Myreq = "select*from factureachat where numfac = '" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
        db_informatique.Connecting_in_informatique()
        ' Reset first so an invoice with no rows shows 0.
        somme = 0
        While (db_informatique.rdr.Read())
            ' The two strings are multiplied through VB's implicit conversion to Double; a
            ' non-numeric stored value throws here.
            somme = somme + db_informatique.rdr.Item(5).ToString() * db_informatique.rdr.Item(2).ToString
        End While
        db_informatique.Disconnecting_in_informatique()
        TextBox1.Text = CStr(somme)

    End Sub

    ''' <summary>
    ''' Adds the invoice header with the total already in TextBox1, so calculer must run before it.
    ''' </summary>
    Private Sub inserer()
        db_informatique.Myreq = "Insert Into listefacture (numf,datf,somm) values('" + sqlText(t9.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(TextBox1.Text) + "')"
        db_informatique.Connecting_in_informatique()
        db_informatique.Disconnecting_in_informatique()

    End Sub
    ''' <summary>
    ''' Scans every listefacture row and compares items 0 and 1 as exact strings with t9 and
    ''' d2.Text; any match sets test4 to 0.
    ''' </summary>
    Private Sub chercher()
        test4 = 1
        db_informatique.Myreq = "select*from listefacture"
        db_informatique.Connecting_in_informatique()
        While (db_informatique.rdr.Read())
            If db_informatique.rdr.Item(0).ToString() = t9.Text And db_informatique.rdr.Item(1).ToString() = d2.Text Then
                test4 = 0
            End If
        End While
        db_informatique.Disconnecting_in_informatique()
    End Sub


    ''' <summary>
    ''' Overwrites the stored total with TextBox1, so it also depends on calculer having run first.
    ''' </summary>
    Private Sub updater()
        db_informatique.Myreq = "update listefacture set somm='" + sqlText(TextBox1.Text) + "' where numf='" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
        db_informatique.Connecting_in_informatique()
        db_informatique.Disconnecting_in_informatique()
    End Sub

    Private Sub chercher2()
        test4 = 1
        db_informatique2.Myreq = "select*from factureachat  "
        db_informatique2.Connecting_in_informatique()
        While (db_informatique.rdr.Read())
            If db_informatique.rdr.Item(0).ToString() = t1.Text And db_informatique.rdr.Item(9).ToString() = d2.Text And db_informatique.rdr.Item(10).ToString() = t9.Text Then
                test4 = 0
            End If
        End While
        db_informatique.Disconnecting_in_informatique()
    End Sub


    ''' <summary>
    ''' Sums box count (item 2), piece count (item 4) and prixg (item 12) over every
    ''' db_informatique2 row with this code, so Button6 can write those sums plus the new line. The
    ''' text values are added by implicit conversion.
    ''' </summary>
    Private Sub calculer2()
        nbreca = 0
        nbregp = 0
        prig = 0

        db_informatique2.Myreq = "select*from factureachat where codep='" + sqlText(t1.Text) + "'"
        db_informatique2.Connecting_in_informatique()
        While db_informatique2.rdr.Read()
            nbreca = nbreca + db_informatique2.rdr.Item(2).ToString()
            nbregp = nbregp + db_informatique2.rdr.Item(4).ToString()
            prig = prig + db_informatique2.rdr.Item(12).ToString()
        End While
        db_informatique2.Disconnecting_in_informatique()

    End Sub
    ''' <summary>
    ''' Same sums, but over the db_informatique row for this code on the current invoice and date;
    ''' with no such row all three stay 0.
    ''' </summary>
    Private Sub calculer3()
        nbreca = 0
        nbregp = 0
        prig = 0
        db_informatique.Myreq = "select*from factureachat where codep='" + sqlText(t1.Text) + "' and numfac = '" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
        db_informatique.Connecting_in_informatique()
        While db_informatique.rdr.Read()
            nbreca = nbreca + db_informatique.rdr.Item(2).ToString()
            nbregp = nbregp + db_informatique.rdr.Item(4).ToString()
            prig = prig + db_informatique.rdr.Item(12).ToString()
        End While
        db_informatique.Disconnecting_in_informatique()

    End Sub


    ''' <summary>
    ''' Rebuilds the list from the current invoice's rows. Item 11 (gangne) is placed before items
    ''' 8, 9 and 10 to match the headers, which leaves numfac in SubItems(10), the box count in
    ''' SubItems(2) and total pieces in SubItems(4) for the delete buttons.
    ''' </summary>
    Private Sub affichelistview()
        db_informatique.Myreq = "select*from factureachat where numfac = '" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
        db_informatique.Connecting_in_informatique()
        ListView1.Items.Clear()
        While db_informatique.rdr.Read()
            Dim ROW As String() = New String() _
            {db_informatique.rdr.Item(0).ToString(), db_informatique.rdr.Item(1).ToString(), db_informatique.rdr.Item(2).ToString, db_informatique.rdr.Item(3).ToString, db_informatique.rdr.Item(4).ToString, db_informatique.rdr.Item(6).ToString, db_informatique.rdr.Item(7).ToString, db_informatique.rdr.Item(11).ToString, db_informatique.rdr.Item(8).ToString(), db_informatique.rdr.Item(9).ToString(), db_informatique.rdr.Item(10).ToString()}

            Dim itm As ListViewItem = New ListViewItem(ROW)
            ListView1.Items.Add(itm)


        End While
        db_informatique.Disconnecting_in_informatique()
    End Sub

    ''' <summary>
    ''' Saves one product line. With trouve 0 it merges: an existing row for this code on this
    ''' invoice gains the new boxes, pieces and cost, or a new row is inserted, and the code's stock
    ''' rows gain the same amounts. With trouve 1 the same new row is inserted through both helpers.
    ''' Every path then recomputes the invoice total, stores it in listefacture, redisplays the list
    ''' and clears the item fields.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Days from invoice date to expiry, e.g. invoice on the 1st and expiry on the 10th gives
        ' 9, which triggers the confirmation below.
        s3 = (d1.Value.Date - d2.Value.Date).Days
        ' Every text field must be non-empty; the date pickers always carry a value.
        If (t1.Text = "" Or t2.Text = "" Or t3.Text = "" Or t4.Text = "" Or t5.Text = "" Or t6.Text = "" Or t7.Text = "" Or t8.Text = "" Or t9.Text = "") Then
            MsgBox("الرجاء عدم ترك الخانات فارغة", MsgBoxStyle.Information, "تنبيه المستخدم")
        ElseIf (trouve = 0) Then
            ' Below 15 days, including negative values, the user must confirm; answering No saves
            ' nothing.
            If (s3 < 15) Then
                If MessageBox.Show(" تاريخ الصلاحية اقل من 15 يوم هل تريد المواصلة؟ ", "صلاحية", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Full scan for a row with the same invoice date, invoice number and code.
                    db_informatique.Myreq = "select*from factureachat"
                    db_informatique.Connecting_in_informatique()
                    test5 = 1
                    While db_informatique.rdr.Read()
                        If (db_informatique.rdr.Item(9).ToString() = d2.Text And db_informatique.rdr.Item(10).ToString() = t9.Text And db_informatique.rdr.Item(0).ToString = t1.Text) Then
                            test5 = 0
                        End If
                    End While
                    db_informatique.Disconnecting_in_informatique()
                    ' Reads that row's current totals; when there is no row they are 0 and the
                    ' insert branch does not use them.
                    calculer3()
                    If test5 = 0 Then
                        ' Adds this line to the existing row: nbregp + t5.Text adds numerically
                        ' because VB converts the text, so 2 boxes saved plus 3 now gives
                        ' nbrecarton 5, and prixg grows by boxes times box price.
                        db_informatique.Myreq = "update factureachat set nomp='" + sqlText(t2.Text) + "', nbrepiece='" + sqlText(t4.Text) + "',prixc='" + sqlText(t6.Text) + "',prixp='" + sqlText(t7.Text) + "',prixvente='" + sqlText(t8.Text) + "',nbregpiece='" + CStr(nbregp + t5.Text) + "',nbrecarton='" + CStr(nbreca + t3.Text) + "', val='" + sqlText(d1.Text) + "',prixg='" + CStr(prig + (t3.Text * t6.Text)) + "'   where codep='" + sqlText(t1.Text) + "' and numfac = '" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
                        db_informatique.Connecting_in_informatique()
                        db_informatique.Disconnecting_in_informatique()
                    Else
                        ' gangne is sale price minus per-piece purchase price (1.5 − 1.25 = 0.25);
                        ' prixg is boxes times box price (2 × 15 = 30).
                        db_informatique.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                        db_informatique.Connecting_in_informatique()
                        db_informatique.Disconnecting_in_informatique()
                    End If

                    ' Every stock row with this code is set to the summed totals plus this line,
                    ' e.g. 4 boxes, 48 pieces and prixg 200 plus 2 boxes of 12 at 50 gives 6, 72
                    ' and 300; names and prices are overwritten with the entered ones.
                    calculer2()
                    db_informatique2.Myreq = "update factureachat set nomp='" + sqlText(t2.Text) + "', nbrepiece='" + sqlText(t4.Text) + "',prixc='" + sqlText(t6.Text) + "',prixp='" + sqlText(t7.Text) + "',prixvente='" + sqlText(t8.Text) + "',nbregpiece='" + CStr(nbregp + t5.Text) + "',nbrecarton='" + CStr(nbreca + t3.Text) + "', val='" + sqlText(d1.Text) + "',prixg='" + CStr(prig + (t3.Text * t6.Text)) + "'  where codep='" + sqlText(t1.Text) + "'"

                    db_informatique2.Connecting_in_informatique()
                    db_informatique2.Disconnecting_in_informatique()
                    ' calculer runs before updater or inserer because both write TextBox1's total.
                    calculer()
                    chercher()
                    If test4 = 0 Then
                        updater()
                    Else
                        inserer()
                    End If

                    affichelistview()
                    vider()
                End If
            Else
                ' Same merge as above, taken without a prompt when the expiry is at least 15 days
                ' after the invoice date.
                db_informatique.Myreq = "select*from factureachat"
                db_informatique.Connecting_in_informatique()
                test5 = 1
                While db_informatique.rdr.Read()
                    If (db_informatique.rdr.Item(9).ToString() = d2.Text And db_informatique.rdr.Item(10).ToString() = t9.Text And db_informatique.rdr.Item(0).ToString = t1.Text) Then
                        test5 = 0
                    End If
                End While
                db_informatique.Disconnecting_in_informatique()
                calculer3()
                If test5 = 0 Then
                    db_informatique.Myreq = "update factureachat set nomp='" + sqlText(t2.Text) + "', nbrepiece='" + sqlText(t4.Text) + "',prixc='" + sqlText(t6.Text) + "',prixp='" + sqlText(t7.Text) + "',prixvente='" + sqlText(t8.Text) + "',nbregpiece='" + CStr(nbregp + t5.Text) + "',nbrecarton='" + CStr(nbreca + t3.Text) + "', val='" + sqlText(d1.Text) + "',prixg='" + CStr(prig + (t3.Text * t6.Text)) + "'   where codep='" + sqlText(t1.Text) + "' and numfac = '" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"
                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()
                Else
                    db_informatique.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()
                End If

                calculer2()
                db_informatique2.Myreq = "update factureachat set nomp='" + sqlText(t2.Text) + "', nbrepiece='" + sqlText(t4.Text) + "',prixc='" + sqlText(t6.Text) + "',prixp='" + sqlText(t7.Text) + "',prixvente='" + sqlText(t8.Text) + "',nbregpiece='" + CStr(nbregp + t5.Text) + "',nbrecarton='" + CStr(nbreca + t3.Text) + "', val='" + sqlText(d1.Text) + "',prixg='" + CStr(prig + (t3.Text * t6.Text)) + "'  where codep='" + sqlText(t1.Text) + "'"

                db_informatique2.Connecting_in_informatique()
                db_informatique2.Disconnecting_in_informatique()
                calculer()
                chercher()
                If test4 = 0 Then
                    updater()
                Else
                    inserer()
                End If

                affichelistview()
                vider()
            End If
        Else
            If s3 < 15 Then
                If MessageBox.Show(" تاريخ الصلاحية اقل من 15 يوم هل تريد المواصلة؟ ", "صلاحية", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' New code: the identical row goes through both helpers, so the stock side
                    ' starts at this line's quantities.
                    db_informatique.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()
                    db_informatique2.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                    db_informatique2.Connecting_in_informatique()
                    db_informatique2.Disconnecting_in_informatique()
                    calculer()
                    chercher()
                    If test4 = 0 Then
                        updater()
                    Else
                        inserer()
                    End If

                    affichelistview()
                    vider()
                End If
            Else
                ' Same double insert without the expiry prompt.
                db_informatique.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                db_informatique.Connecting_in_informatique()
                db_informatique.Disconnecting_in_informatique()

                db_informatique2.Myreq = "Insert Into factureachat (codep,nomp,nbrecarton,nbrepiece,nbregpiece,prixc,prixp,prixvente,val,datf,numfac,gangne,prixg) values('" + sqlText(t1.Text) + "','" + sqlText(t2.Text) + "','" + sqlText(t3.Text) + "','" + sqlText(t4.Text) + "','" + sqlText(t5.Text) + "','" + sqlText(t6.Text) + "','" + sqlText(t7.Text) + "','" + sqlText(t8.Text) + "','" + sqlText(d1.Text) + "','" + sqlText(d2.Text) + "','" + sqlText(t9.Text) + "','" + CStr(t8.Text - t7.Text) + "','" + CStr(t3.Text * t6.Text) + "')"
                db_informatique2.Connecting_in_informatique()
                db_informatique2.Disconnecting_in_informatique()
                calculer()
                chercher()
                If test4 = 0 Then
                    updater()
                Else

                    inserer()
                End If
                affichelistview()
                vider()
            End If

        End If
        ' Focus returns to the code box after a save, a failed check or a declined prompt.
        t1.Focus()
    End Sub


    ''' <summary>
    ''' Only digits and control keys reach the pieces-per-box box; any other character is dropped
    ''' and the box stays red until an accepted key is typed.
    ''' </summary>
    Private Sub t4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t4.KeyPress
        If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False Then
            t4.BackColor = Color.Red
            e.Handled = True
        Else
            t4.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Box price allows digits, control keys and a decimal point.
    ''' </summary>
    Private Sub t6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t6.KeyPress
        If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False And CStr(e.KeyChar) <> "." Then
            t6.BackColor = Color.Red
            e.Handled = True
        Else
            t6.BackColor = Color.White

        End If
        ' A point is dropped when the text already has one, so 12.5 can't gain a second.
        If CStr(e.KeyChar) = "." And sender.Text.IndexOf(".") > -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same price filter as t6, for the sale price.
    ''' </summary>
    Private Sub t8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t8.KeyPress
        If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False And CStr(e.KeyChar) <> "." Then
            t8.BackColor = Color.Red
            e.Handled = True
        Else
            t8.BackColor = Color.White

        End If
        If CStr(e.KeyChar) = "." And sender.Text.IndexOf(".") > -1 Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Same digit-only filter as t4, for the box count.
    ''' </summary>
    Private Sub t3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t3.KeyPress
        If Char.IsControl(e.KeyChar) = False And Char.IsDigit(e.KeyChar) = False Then
            t3.BackColor = Color.Red
            e.Handled = True
        Else
            t3.BackColor = Color.White

        End If

    End Sub

    Private Sub t9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t9.KeyPress


    End Sub

    ''' <summary>
    ''' Recomputes per-piece purchase price t7 = t6 / t4 and total pieces t5 = t4 × t3, e.g. box
    ''' price 24, 12 per box and 3 boxes give 2 and 36. Empty or non-numeric text makes the
    ''' conversion throw and the old value stays; a 0 in t4 divides to infinity instead of throwing.
    ''' </summary>
    Private Sub t4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t4.TextChanged
        Try
            t7.Text = t6.Text / t4.Text
        Catch ex As Exception
        End Try
        Try
            t5.Text = t4.Text * t3.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub t3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            t5.Text = t4.Text * t3.Text

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the per-piece price depends on the box price.
    ''' </summary>
    Private Sub t6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t6.TextChanged
        Try
            t7.Text = t6.Text / t4.Text
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Warns when the sale price is not above the per-piece purchase price, equality included, and
    ''' sends focus back; text that can't be converted skips the check.
    ''' </summary>
    Private Sub t8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t8.Leave
        Try
            Dim n1 As Double = t8.Text
            Dim n2 As Double = t7.Text
            If n1 <= n2 Then
                MsgBox("سعر البيع اقل من سعر الشراء")
                t8.Focus()

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the item fields but keeps t9, d1 and d2, so the next line goes onto the same invoice.
    ''' </summary>
    Private Sub vider()
        t1.Text = ""
        t2.Text = ""
        t3.Text = ""
        t4.Text = ""
        t5.Text = ""
        t6.Text = ""
        t7.Text = ""
        t8.Text = ""

    End Sub

    ''' <summary>
    ''' Starts a new invoice by also clearing the invoice number.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        vider()
        t9.Text = ""
    End Sub

    ''' <summary>
    ''' Deletes each selected invoice line and reverses its effect on stock: its prixg is read, the
    ''' row is deleted, then the code's stock rows are reduced by the listed boxes, pieces and that
    ''' prixg, e.g. 6, 72 and 300 minus 2, 24 and 100 gives 4, 48 and 200. Rows are found by
    ''' d2.Text, so d2 must still hold the date the list was shown for.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If ListView1.SelectedItems.Count > 0 Then
            If MessageBox.Show(" هل تريد حذف الصنف   ", "حذف الصنف المحدد", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                While ListView1.SelectedItems.Count > 0
                    db_informatique.Myreq = "select*from factureachat  where codep='" + sqlText(ListView1.SelectedItems(0).Text) + "' and numfac = '" + sqlText(ListView1.SelectedItems(0).SubItems(10).Text) + "' and datf='" + sqlText(d2.Text) + "'"

                    db_informatique.Connecting_in_informatique()
                    While db_informatique.rdr.Read()
                        ' When several rows match, the last one read wins.
                        prig1 = db_informatique.rdr.Item(12).ToString()
                    End While
                    db_informatique.Disconnecting_in_informatique()
                    db_informatique.Myreq = "Delete From factureachat where codep='" + sqlText(ListView1.SelectedItems(0).Text) + "' and numfac = '" + sqlText(ListView1.SelectedItems(0).SubItems(10).Text) + "' and datf='" + sqlText(d2.Text) + "'"

                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()

                    db_informatique2.Myreq = "select*from factureachat  where codep='" + sqlText(ListView1.SelectedItems(0).Text) + "'"

                    db_informatique2.Connecting_in_informatique()
                    While db_informatique2.rdr.Read()
                        ' These keep the last stock row read; the update below then writes one
                        ' result to every row with this code.
                        deltp = db_informatique2.rdr.Item(4).ToString()
                        deltc = db_informatique2.rdr.Item(2).ToString()
                        prig = db_informatique2.rdr.Item(12).ToString()
                    End While
                    db_informatique2.Disconnecting_in_informatique()
                    db_informatique2.Myreq = "update factureachat set nbregpiece='" + CStr(deltp - ListView1.SelectedItems(0).SubItems(4).Text) + "',nbrecarton='" + CStr(deltc - ListView1.SelectedItems(0).SubItems(2).Text) + "',prixg='" + CStr(prig - prig1) + "' where codep='" + sqlText(ListView1.SelectedItems(0).Text) + "'"
                    db_informatique2.Connecting_in_informatique()
                    db_informatique2.Disconnecting_in_informatique()
                    ' calculer totals by t9, so the stored total fits this invoice only while t9
                    ' still holds the number in SubItems(10).
                    calculer()

                    db_informatique.Myreq = "update listefacture set somm='" + sqlText(TextBox1.Text) + "' where numf='" + sqlText(ListView1.SelectedItems(0).SubItems(10).Text) + "' and datf='" + sqlText(d2.Text) + "'"
                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()

                    ListView1.Items.Remove(ListView1.SelectedItems(0))

                End While
                affichelistview()

            End If
        End If

    End Sub
    ''' <summary>
    ''' Deletes every line of the listed invoice with the same stock reversal as Button10. Each pass
    ''' works on Items(0), and affichelistview rebuilds the list from a table that no longer has
    ''' that row, so the count falls each pass until it reaches 0. The listefacture header for t9
    ''' and d2 is deleted inside the loop, so it is gone once the loop ends.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        If ListView1.Items.Count > 0 Then
            If MessageBox.Show(" هل تريد حذف جميع الاصناف بالفاتورة  ؟  ", "حذف الكل", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                While ListView1.Items.Count > 0


                    db_informatique.Myreq = "select*from factureachat  where codep='" + sqlText(ListView1.Items(0).Text) + "' and numfac = '" + sqlText(ListView1.Items(0).SubItems(10).Text) + "' and datf='" + sqlText(d2.Text) + "'"

                    db_informatique.Connecting_in_informatique()
                    While db_informatique.rdr.Read()
                        prig1 = db_informatique.rdr.Item(12).ToString()
                    End While
                    db_informatique.Disconnecting_in_informatique()
                    db_informatique.Myreq = "Delete From factureachat where codep='" + sqlText(ListView1.Items(0).Text) + "' and numfac = '" + sqlText(ListView1.Items(0).SubItems(10).Text) + "' and datf='" + sqlText(d2.Text) + "'"

                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()

                    db_informatique2.Myreq = "select*from factureachat  where codep='" + sqlText(ListView1.Items(0).Text) + "'"

                    db_informatique2.Connecting_in_informatique()
                    While db_informatique2.rdr.Read()
                        deltp = db_informatique2.rdr.Item(4).ToString()
                        deltc = db_informatique2.rdr.Item(2).ToString()
                        prig = db_informatique2.rdr.Item(12).ToString()
                    End While
                    db_informatique2.Disconnecting_in_informatique()
                    db_informatique2.Myreq = "update factureachat set nbregpiece='" + CStr(deltp - ListView1.Items(0).SubItems(4).Text) + "',nbrecarton='" + CStr(deltc - ListView1.Items(0).SubItems(2).Text) + "',prixg='" + CStr(prig - prig1) + "' where codep='" + sqlText(ListView1.Items(0).Text) + "'"
                    db_informatique2.Connecting_in_informatique()
                    db_informatique2.Disconnecting_in_informatique()
                    calculer()

                    ListView1.Items.Remove(ListView1.Items(0))
                    affichelistview()
                    db_informatique.Myreq = "Delete From listefacture where numf='" + sqlText(t9.Text) + "' and datf='" + sqlText(d2.Text) + "'"

                    db_informatique.Connecting_in_informatique()
                    db_informatique.Disconnecting_in_informatique()
                End While
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the invoice for t9 and d2 together with its total.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        affichelistview()
        calculer()
    End Sub

    ''' <summary>
    ''' Looks the code up among db_informatique2 rows and, on a match, fills name, pack size, prices
    ''' and expiry from it with one box as the default; the last matching row wins. trouve ends 0 on
    ''' a match and 1 otherwise. Setting t3, t4 and t6 also fires their change handlers.
    ''' </summary>
    Private Sub t1_Leave(sender As System.Object, e As System.EventArgs) Handles t1.Leave
        trouve = 1
        db_informatique2.Myreq = "select*from factureachat "
        db_informatique2.Connecting_in_informatique()

        While db_informatique2.rdr.Read()

            If db_informatique2.rdr.Item(0).ToString() = t1.Text Then

                t2.Text = db_informatique2.rdr.Item(1).ToString()
                t3.Text = 1
                t4.Text = db_informatique2.rdr.Item(3).ToString()
                t5.Text = t3.Text * t4.Text
                t6.Text = db_informatique2.rdr.Item(5).ToString()
                ' Per-piece purchase price, e.g. 24 / 12 = 2.
                t7.Text = t6.Text / t4.Text
                t8.Text = db_informatique2.rdr.Item(7).ToString()
                ' Assigning Text makes the picker parse the stored expiry.
                d1.Text = db_informatique2.rdr.Item(8).ToString()

                trouve = 0
            End If

        End While
        db_informatique2.Disconnecting_in_informatique()
    End Sub

    ''' <summary>
    ''' Same lookup as t1_Leave on Enter with a non-empty code, then focus moves to the name. t5
    ''' isn't set here; filling t4 after t3 fires t4_TextChanged, which computes it.
    ''' </summary>
    Private Sub t1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t1.KeyDown
        If e.KeyCode = Keys.Enter And t1.Text <> "" Then

            trouve = 1
            db_informatique2.Myreq = "select*from factureachat "
            db_informatique2.Connecting_in_informatique()

            While db_informatique2.rdr.Read()

                If db_informatique2.rdr.Item(0).ToString() = t1.Text Then

                    t2.Text = db_informatique2.rdr.Item(1).ToString()
                    t3.Text = 1
                    t4.Text = db_informatique2.rdr.Item(3).ToString()
                    t6.Text = db_informatique2.rdr.Item(5).ToString()
                    t7.Text = t6.Text / t4.Text
                    t8.Text = db_informatique2.rdr.Item(7).ToString()
                    d1.Text = db_informatique2.rdr.Item(8).ToString()
                    trouve = 0
                End If

            End While
            db_informatique2.Disconnecting_in_informatique()
            t2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Switches the keyboard input language to the ar-LY culture whenever the name box gets focus.
    ''' </summary>
    Private Sub t2_GotFocus(sender As Object, e As System.EventArgs) Handles t2.GotFocus
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(System.Globalization.CultureInfo.GetCultureInfo("ar-ly"))
    End Sub

    Private Sub t2_Invalidated(sender As System.Object, e As System.Windows.Forms.InvalidateEventArgs) Handles t2.Invalidated

    End Sub

    ''' <summary>
    ''' Enter moves focus along t2, t3, t4, t5, t6, t7, t8, d1, d2, t9 and then the save button; t2,
    ''' t3, t4, t6, t8 and t9 only move on when not empty.
    ''' </summary>
    Private Sub t2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t2.KeyDown
        If e.KeyCode = Keys.Enter And t2.Text <> "" Then
            t3.Focus()
        End If

    End Sub

    Private Sub t3_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t3.KeyDown
        If e.KeyCode = Keys.Enter And t3.Text <> "" Then

            t4.Focus()
        End If
        ' KeyDown fires before the key's character is added, so this uses the previous text;
        ' t3_TextChanged_1 recomputes after the change.
        Try
            t5.Text = t4.Text * t3.Text

        Catch ex As Exception
        End Try

    End Sub

    Private Sub t4_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t4.KeyDown
        If e.KeyCode = Keys.Enter And t4.Text <> "" Then
            t5.Focus()
        End If

    End Sub

    Private Sub t5_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t5.KeyDown

        If e.KeyCode = Keys.Enter Then
            t6.Focus()
        End If
    End Sub

    Private Sub t6_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t6.KeyDown
        If e.KeyCode = Keys.Enter And t6.Text <> "" Then

            t7.Focus()
        End If

    End Sub

    Private Sub t7_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t7.KeyDown
        If e.KeyCode = Keys.Enter Then

            t8.Focus()
        End If


    End Sub

    ''' <summary>
    ''' On Enter, a sale price not above the per-piece purchase price keeps focus in t8; if either
    ''' price can't be converted, focus moves on to d1 without the check.
    ''' </summary>
    Private Sub t8_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t8.KeyDown


        If e.KeyCode = Keys.Enter And t8.Text <> "" Then
            Try
                Dim n1 As Double = t8.Text
                Dim n2 As Double = t7.Text
                If n1 <= n2 Then
                    MsgBox("سعر البيع اقل من سعر الشراء", MsgBoxStyle.Information, "تنبيه المستخدم")
                    t8.Focus()
                Else
                    d1.Focus()
                End If
            Catch ex As Exception
                d1.Focus()
            End Try
        End If


    End Sub


    ''' <summary>
    ''' Expiry must be at least one day after the invoice date, e.g. both on the 5th gives s3 = 0
    ''' and is refused; only a valid date passes focus to d2.
    ''' </summary>
    Private Sub d1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles d1.KeyDown
        s3 = (d1.Value.Date - d2.Value.Date).Days


        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            If s3 <= 0 Then
                MsgBox("تأكد من تاريخ الصلاحية", MsgBoxStyle.Information, "تنبيه المستخدم")
                d1.Focus()
            Else
                d2.Focus()
            End If
        End If

    End Sub
    Private Sub d2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles d2.KeyDown
        If e.KeyCode = Keys.Enter Then
            t9.Focus()
        End If
    End Sub

    Private Sub t9_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles t9.KeyDown
        If e.KeyCode = Keys.Enter And t9.Text <> "" Then
            Button6.Focus()
        End If
    End Sub



    ''' <summary>
    ''' Same check when focus leaves the expiry picker; a refused date pulls focus back.
    ''' </summary>
    Private Sub d1_Leave(sender As System.Object, e As System.EventArgs) Handles d1.Leave
        s3 = (d1.Value.Date - d2.Value.Date).Days
        If s3 <= 0 Then
            MsgBox("تأكد من تاريخ الصلاحية", MsgBoxStyle.Information, "تنبيه المستخدم")
            d1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Wired to t3.TextChanged; recomputes both t7 and t5 so a changed box count updates total
    ''' pieces.
    ''' </summary>
    Private Sub t3_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles t3.TextChanged
        Try
            t7.Text = t6.Text / t4.Text
        Catch ex As Exception
        End Try
        Try
            t5.Text = t4.Text * t3.Text
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' End stops the whole application, including the other forms that were only hidden.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Allows Arabic letters from alef to yeh by code-point range plus the listed hamza forms,
    ''' Backspace, space, digits and Latin letters; every other character, Enter's carriage return
    ''' included, is dropped. Enter still moves focus because t2_KeyDown sees the key first.
    ''' </summary>
    Private Sub t2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t2.KeyPress
        Select Case e.KeyChar
            Case "ا"C To "ي"C, "آ"C, "أ"C, "إ"C, "ؤ"C, "ئ"C, "ء"C, _
                 ControlChars.Back, " "C, "0"C To "9"C, "a"C To "z"C, "A"C To "Z"C
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub t7_TextChanged(sender As System.Object, e As System.EventArgs) Handles t7.TextChanged
    End Sub

    ''' <summary>
    ''' Writes the sale price in t8 to every row with t1's code through both helpers, across all
    ''' invoices, leaving quantities unchanged.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        db_informatique2.Myreq = "update factureachat set prixvente='" + sqlText(t8.Text) + "' where codep='" + sqlText(t1.Text) + "'"
        db_informatique2.Connecting_in_informatique()
        db_informatique2.Disconnecting_in_informatique()
        db_informatique.Myreq = "update factureachat set prixvente='" + sqlText(t8.Text) + "' where codep='" + sqlText(t1.Text) + "'"
        db_informatique.Connecting_in_informatique()
        db_informatique.Disconnecting_in_informatique()
        MsgBox("تم تعديل سعر البيع", MsgBoxStyle.Information, "تعديل سعر البيع")
    End Sub

    ''' <summary>
    ''' Opens Form10 without hiding this form.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Form10.Show()
    End Sub

    Private Sub t2_TextChanged(sender As System.Object, e As System.EventArgs) Handles t2.TextChanged

    End Sub
End Class
