' Stand-in for DataMatrix.net (not served): DmtxImageEncoder and DmtxImageEncoderOptions as the
' program calls them. ZXing.Net's DataMatrixWriter makes the ECC200 symbol (square, as libdmtx
' chooses by default); this class paints its modules onto a Bitmap.
Imports System.Collections.Generic
Imports System.Drawing

Namespace DataMatrix.net

    Public Class DmtxImageEncoderOptions
        ''' <summary>Pixels per module.</summary>
        Public Property ModuleSize As Integer = 5
        ''' <summary>Pixels of quiet zone on each side.</summary>
        Public Property MarginSize As Integer = 10
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.White
    End Class

    Public Class DmtxImageEncoder

        Public Function EncodeImage(ByVal val As String, ByVal options As DmtxImageEncoderOptions) As Bitmap
            Dim hints As New Dictionary(Of ZXing.EncodeHintType, Object)
            hints(ZXing.EncodeHintType.DATA_MATRIX_SHAPE) = ZXing.Datamatrix.Encoder.SymbolShapeHint.FORCE_SQUARE
            Dim m As ZXing.Common.BitMatrix = New ZXing.Datamatrix.DataMatrixWriter().encode(val, ZXing.BarcodeFormat.DATA_MATRIX, 0, 0, hints)
            Dim ms As Integer = Math.Max(1, options.ModuleSize)
            Dim margin As Integer = Math.Max(0, options.MarginSize)
            Dim bmp As New Bitmap(m.Width * ms + 2 * margin, m.Height * ms + 2 * margin)
            Using g As Graphics = Graphics.FromImage(bmp), fore As New SolidBrush(options.ForeColor)
                g.Clear(options.BackColor)
                For y As Integer = 0 To m.Height - 1
                    For x As Integer = 0 To m.Width - 1
                        If m(x, y) Then g.FillRectangle(fore, margin + x * ms, margin + y * ms, ms, ms)
                    Next
                Next
            End Using
            Return bmp
        End Function

    End Class

End Namespace
