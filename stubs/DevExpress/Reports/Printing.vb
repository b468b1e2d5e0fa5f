' Stand-in for the DevExpress XtraPrinting types that the XtraReport label designers use:
' PaddingInfo, TextAlignment, ImageSizeMode (and the BarCode generator base class).
Namespace DevExpress.XtraPrinting

    ''' <summary>Inner spacing of a report control, in units of its Dpi (254 = tenths of a millimetre).</summary>
    Public Structure PaddingInfo
        Public Left As Integer, Right As Integer, Top As Integer, Bottom As Integer, Dpi As Single

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer, ByVal dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer)
            Me.New(left, right, top, bottom, 100)
        End Sub

        ''' <summary>The rectangle (in millimetres) less this padding.</summary>
        Friend Function Deflate(ByVal r As RectangleF) As RectangleF
            Dim k As Single = 25.4F / If(Dpi > 0, Dpi, 100)
            Return New RectangleF(r.X + Left * k, r.Y + Top * k, Math.Max(0, r.Width - (Left + Right) * k), Math.Max(0, r.Height - (Top + Bottom) * k))
        End Function
    End Structure

    ''' <summary>Same values as System.Drawing.ContentAlignment.</summary>
    Public Enum TextAlignment
        TopLeft = 1
        TopCenter = 2
        TopRight = 4
        MiddleLeft = 16
        MiddleCenter = 32
        MiddleRight = 64
        BottomLeft = 256
        BottomCenter = 512
        BottomRight = 1024
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
        AutoSize
        CenterImage
        ZoomImage
        Squeeze
    End Enum

End Namespace

Namespace DevExpress.XtraPrinting.BarCode

    ''' <summary>A barcode symbology: turns a text into modules (True = bar).</summary>
    Public MustInherit Class BarCodeGeneratorBase
        Friend MustOverride Function Encode(ByVal text As String) As Boolean()
    End Class

End Namespace
