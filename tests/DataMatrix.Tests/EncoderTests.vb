' Tests for the DataMatrix.net stand-in (stubs/DataMatrix): a label's symbol, saved as GIF bytes as
' the program stores it in the barcode2d column, must read back as the same text.
Imports System.Drawing
Imports System.IO
Imports Xunit

Public Class EncoderTests

    <Fact>
    Public Sub GifOfEncodedTextDecodesToSameText()
        Dim text As String = "SPCC 1.20x1219xC; 2,450 KG; ROHS:Y; "
        Dim opt As New DataMatrix.net.DmtxImageEncoderOptions
        opt.ModuleSize = 4
        opt.MarginSize = 4
        Dim bytes As Byte()
        Using bmp As Bitmap = New DataMatrix.net.DmtxImageEncoder().EncodeImage(text, opt), ms As New MemoryStream
            bmp.Save(ms, Imaging.ImageFormat.Gif)
            bytes = ms.ToArray()
        End Using
        Dim reader As New ZXing.BarcodeReader
        reader.Options.PossibleFormats = New List(Of ZXing.BarcodeFormat) From {ZXing.BarcodeFormat.DATA_MATRIX}
        reader.Options.PureBarcode = True
        Using img As New Bitmap(New MemoryStream(bytes))
            Dim result = reader.Decode(img)
            Assert.NotNull(result)
            Assert.Equal(text, result.Text)
        End Using
    End Sub

End Class
