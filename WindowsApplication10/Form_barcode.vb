' Turns the text typed into Texbarc into a barcode image built by Code128 and stores it as
' PicBarCode's BackgroundImage, which both the print handler and the bitmap save read. The preview
' and print buttons hook PrintDocHandler to the shared PrintDoc, and the page setup button edits
' that same document's settings. The handler draws the image using the offsets and size from the
' four numeric boxes. Printing first passes the copy count through pd_PrintDialog, then copies the
' chosen printer settings onto PrintDoc before calling Print.
Public Class Form_barcode
    Sub PrintBarCodeV()
        pd_PrintDialog.UseEXDialog = True
        pd_PrintDialog.AllowPrintToFile = False
        ' Convert.ToInt16 cannot overflow here because nud_Count is limited to 1 through 1000.
        pd_PrintDialog.PrinterSettings.Copies = Convert.ToInt16(nud_Count.Value)
        If pd_PrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDoc.PrinterSettings = pd_PrintDialog.PrinterSettings
            RemoveHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
            AddHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
        End If
    End Sub

    Private Sub PrintDocHandler(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' X comes from nud_MarginLeft and Y from nud_MarginTop, and the image is scaled to
        ' nud_WidthBarcode by nud_HeightBarcode; with the defaults it is drawn at (5, 29), 185
        ' wide and 85 high, in page units.
        ev.Graphics.DrawImage(PicBarCode.BackgroundImage, Convert.ToSingle(nud_MarginLeft.Value), Convert.ToSingle(nud_MarginTop.Value), Convert.ToSingle(nud_WidthBarcode.Value), Convert.ToSingle(nud_HeightBarcode.Value))
    End Sub
    Private Sub Texbarc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texbarc.TextChanged
        ' Runs on every keystroke, so the stored image always matches the current text; the
        ' image it replaces is disposed.
        Dim previous As Image = PicBarCode.BackgroundImage
        PicBarCode.BackgroundImage = Code128(Texbarc.Text, "A")
        If previous IsNot Nothing Then previous.Dispose()

    End Sub
    Private Sub Butred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butred.Click
        Dim mf As System.Drawing.Graphics
        ' Draws on the control's surface only, so the caption is not part of BackgroundImage and
        ' is neither printed nor saved.
        mf = PicBarCode.CreateGraphics
        mf.DrawString(Textreding.Text, Me.Font, Brushes.Black, 100, 5)
        mf.Dispose()

    End Sub
    Private Sub Butpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butpreview.Click
        If Texbarc.Text = "" Then
            MsgBox("ادخل القيمة", MsgBoxStyle.Critical, "تنبيه")
            Exit Sub
        End If
        RemoveHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
        AddHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
        pd_PrintDialog.PrinterSettings.Copies = Convert.ToInt16(nud_Count.Value)
        PrintPreviewDialog1.Document = PrintDoc
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub Butprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butprint.Click
        Try
            If Texbarc.Text = "" Then
                MsgBox("ادخل القيمة", MsgBoxStyle.Critical, "تنبيه")
                Exit Sub
            End If
            pd_PrintDialog.UseEXDialog = True
            pd_PrintDialog.AllowPrintToFile = False
            pd_PrintDialog.PrinterSettings.Copies = Convert.ToInt16(nud_Count.Value)
            Dim dlgResult As DialogResult = pd_PrintDialog.ShowDialog
            If dlgResult = Windows.Forms.DialogResult.OK Then
                ' Copying the dialog's settings here makes the chosen printer and copy count apply
                ' to PrintDoc.
                PrintDoc.PrinterSettings = pd_PrintDialog.PrinterSettings
                RemoveHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
                AddHandler PrintDoc.PrintPage, AddressOf PrintDocHandler
                PrintDoc.Print()
            ElseIf dlgResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "تنبيه")
        End Try
    End Sub
    Private Sub Butsaver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub butPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPageSetup.Click
        ' Binding PrintDoc means the page settings chosen here are the ones preview and print use.
        PageSetupDialog1.Document = PrintDoc
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Texbarc.Text = "" Then
            MsgBox("من فضلك تأكد من كتابة النص المراد تحويله الى باركود")
        Else
            Dim sfd As New SaveFileDialog
            sfd.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
            sfd.Filter = "All files (*.*)|*.*|Bitmap files (*.bmp)|*.bmp"
            ' FilterIndex is 1-based, so 2 preselects the bitmap filter.
            sfd.FilterIndex = 2
            sfd.RestoreDirectory = True
            sfd.ShowDialog()
            ' A cancelled dialog leaves FileName empty and nothing is written; any name chosen is
            ' still saved in BMP format.
            If sfd.FileName <> "" Then
                PicBarCode.BackgroundImage.Save(sfd.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
            End If
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub

    Private Sub PicBarCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBarCode.Click

    End Sub
End Class
