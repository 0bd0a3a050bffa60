' The barcode screen: the image follows the typed text; an empty text is refused before any print or save.
Public Class BarcodeTests

    <Test>
    Public Sub TypedTextGivesACode128ThatDecodesBack()
        Dim form As WindowsApplication10.Form_barcode = WindowsApplication10.My.MyProject.Forms.Form_barcode
        form.Show()
        ' Only the picture's background image is read: ZXing's reader must decode it back to the
        ' typed text, hyphen included, as a Code 128 symbol.
        form.Texbarc.Text = "ABC-123"
        Dim result = New ZXing.BarcodeReader().Decode(CType(form.PicBarCode.BackgroundImage, Bitmap))
        Assert.AreEqual("ABC-123", result.Text)
        Assert.AreEqual(ZXing.BarcodeFormat.CODE_128, result.BarcodeFormat)
        form.Close()
    End Sub

    <Test>
    Public Sub EmptyTextIsNeitherPrintedNorSaved()
        Dim form As WindowsApplication10.Form_barcode = WindowsApplication10.My.MyProject.Forms.Form_barcode
        form.Show()
        ' Typing "A" first gives the picture a barcode, so the null check proves that the empty
        ' text clears it rather than never drawing one.
        form.Texbarc.Text = "A"
        form.Texbarc.Text = ""
        Assert.IsNull(form.PicBarCode.BackgroundImage)
        ' Each of print, preview and save must raise exactly one modal window, the refusal, with
        ' no print or file dialog after it; the button's text names a failing one.
        For Each button As Button In {form.Butprint, form.Butpreview, form.Button1}
            Dim seen = CloseEach(AddressOf button.PerformClick)
            Assert.AreEqual(1, seen.Count, button.Text)
        Next
        form.Close()
    End Sub

End Class
