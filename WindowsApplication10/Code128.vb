' Code128 draws the Code 128 barcode of a text with ZXing.Net, for Form_barcode's picture, in the
' code set named ("A", "B" or "C"); a text that set cannot hold (lower case letters in set A) is
' drawn in the code sets that ZXing chooses. An empty text has no barcode: the result is Nothing.
Module Barcode
    Public Function Code128(ByVal text As String, ByVal codeSet As String) As Image
        If text = "" Then Return Nothing
        Dim options As New ZXing.OneD.Code128EncodingOptions With {.Width = 280, .Height = 55, .Margin = 2,
            .ForceCodeset = [Enum].Parse(GetType(ZXing.OneD.Code128EncodingOptions.Codesets), codeSet)}
        Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.CODE_128, .Options = options}
        Try
            Return writer.Write(text)
        Catch ex As ArgumentException
            options.Hints.Remove(ZXing.EncodeHintType.FORCE_CODE_SET)
            Return writer.Write(text)
        End Try
    End Function
End Module
