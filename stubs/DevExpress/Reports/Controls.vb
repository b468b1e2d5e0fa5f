' Stand-in for DevExpress XtraReports report controls (XRControl, XRLabel, XRLine, XRPictureBox,
' XRBarCode, XRCode128Generator, bindings). Each control keeps its settings and, per data row,
' hands the renderer a drawing of its current state (see XtraReport.vb). Units: Location/Size in
' 1/Dpi inch (Dpi 254 = tenths of a millimetre); positions are worked out in millimetres and drawn
' in pixels through Canvas.
Imports System.Collections.ObjectModel
Imports System.IO
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>Which style settings a control takes from its parent; only stored.</summary>
    Public Class StyleUsing
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
    End Class

    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName : Me.DataSource = dataSource
            Me.DataMember = If(dataMember, "") : Me.FormatString = If(formatString, "")
        End Sub

        ''' <summary>"Table1.COL" gives "Table1"; "COL" gives "".</summary>
        Friend ReadOnly Property TableName As String
            Get
                Dim i As Integer = DataMember.LastIndexOf("."c)
                Return If(i < 0, "", DataMember.Substring(0, i))
            End Get
        End Property

        Friend ReadOnly Property ColumnName As String
            Get
                Return DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
            End Get
        End Property
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)
        Public Sub AddRange(ByVal bindings As XRBinding())
            For Each b As XRBinding In bindings : Add(b) : Next
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits Collection(Of XRControl)
        Private ReadOnly _owner As XRControl

        Friend Sub New(ByVal owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal controls As XRControl())
            For Each c As XRControl In controls : Add(c) : Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRControl
        Inherits Component

        Private _text As String = ""
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _controls As XRControlCollection

        Public Property Name As String = ""
        Public Property Dpi As Single = 100
        Public Property Location As Point
        Public Property Size As Size
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property Borders As BorderSide = BorderSide.None
        ''' <summary>Border width in screen pixels (1/96 inch).</summary>
        Public Property BorderWidth As Single = 1
        Public Property Padding As PaddingInfo = New PaddingInfo(2, 2, 0, 0, 100)
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property CanGrow As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property ParentStyleUsing As New StyleUsing
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Friend Property Parent As XRControl

        Public Event TextChanged As EventHandler
        Public Event BeforePrint As PrintEventHandler

        Public ReadOnly Property Controls As XRControlCollection
            Get
                If _controls Is Nothing Then _controls = New XRControlCollection(Me)
                Return _controls
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                If value = _text Then Return
                _text = value
                RaiseEvent TextChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Own font, else the parent's, else Times New Roman 9.75.</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                _font = New Font("Times New Roman", 9.75F)
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                Return If(Parent IsNot Nothing, Parent.ForeColor, Color.Black)
            End Get
            Set(ByVal value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Friend Function ToMm(ByVal v As Single) As Single
            Return v * 25.4F / If(Dpi > 0, Dpi, 100)
        End Function

        Friend Sub RaiseBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        ''' <summary>Sets a bound property from a data value (DBNull counts as nothing).</summary>
        Friend Overridable Sub SetBoundValue(ByVal b As XRBinding, ByVal value As Object)
            If IsDBNull(value) Then value = Nothing
            If b.PropertyName = "Text" Then
                If value Is Nothing Then
                    Text = ""
                ElseIf b.FormatString <> "" Then
                    Text = String.Format(b.FormatString, value)
                Else
                    Text = Convert.ToString(value)
                End If
            Else
                CallByName(Me, b.PropertyName, CallType.Let, value)
            End If
        End Sub

        ''' <summary>A drawing of the control as it is now, placed at origin (millimetres).</summary>
        Friend Function Snapshot(ByVal origin As PointF) As Action(Of Canvas)
            Dim r As New RectangleF(origin.X + ToMm(Location.X), origin.Y + ToMm(Location.Y), ToMm(Size.Width), ToMm(Size.Height))
            Dim back As Color = BackColor, sides As BorderSide = Borders, bc As Color = BorderColor
            Dim bw As Single = BorderWidth * 25.4F / 96
            Dim content As Action(Of Canvas) = DrawContent(r)
            Return Sub(g As Canvas)
                       Dim pr As RectangleF = g.R(r)
                       If back.A > 0 Then
                           Using b As New SolidBrush(back) : g.G.FillRectangle(b, pr) : End Using
                       End If
                       content(g)
                       If sides <> BorderSide.None Then
                           Using p As New Pen(bc, Math.Max(1, bw * g.K))
                               If (sides And BorderSide.Left) <> 0 Then g.G.DrawLine(p, pr.Left, pr.Top, pr.Left, pr.Bottom)
                               If (sides And BorderSide.Top) <> 0 Then g.G.DrawLine(p, pr.Left, pr.Top, pr.Right, pr.Top)
                               If (sides And BorderSide.Right) <> 0 Then g.G.DrawLine(p, pr.Right, pr.Top, pr.Right, pr.Bottom)
                               If (sides And BorderSide.Bottom) <> 0 Then g.G.DrawLine(p, pr.Left, pr.Bottom, pr.Right, pr.Bottom)
                           End Using
                       End If
                   End Sub
        End Function

        ''' <summary>Captures the control's own content for drawing into r (millimetres).</summary>
        Friend Overridable Function DrawContent(ByVal r As RectangleF) As Action(Of Canvas)
            Return Sub(g As Canvas)
                   End Sub
        End Function

        Friend Shared Function MakeFormat(ByVal a As TextAlignment, ByVal wrap As Boolean) As StringFormat
            Dim sf As New StringFormat
            Dim n As Integer = CInt(a)
            ' The centre bits (0x222) and right bits (0x444) set the horizontal alignment, and
            ' everything else falls to Near. As a result, the DevExpress justify alignments
            ' (TopJustify, MiddleJustify and BottomJustify) are drawn left-aligned here, whereas
            ' DevExpress justifies their text.
            sf.Alignment = If((n And &H222) <> 0, StringAlignment.Center, If((n And &H444) <> 0, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If(n >= 256, StringAlignment.Far, If(n >= 16, StringAlignment.Center, StringAlignment.Near))
            If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            Return sf
        End Function

        Friend Shared Sub DrawText(ByVal g As Canvas, ByVal text As String, ByVal f As Font, ByVal c As Color, ByVal r As RectangleF, ByVal a As TextAlignment, ByVal wrap As Boolean)
            If text = "" OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using b As New SolidBrush(c), sf As StringFormat = MakeFormat(a, wrap), pf As Font = g.ScaleFont(f)
                g.G.DrawString(text, pf, b, g.R(r), sf)
            End Using
        End Sub
    End Class

    ''' <summary>A page being drawn: Graphics in pixels, K pixels per millimetre.</summary>
    Friend Class Canvas
        Friend ReadOnly G As Graphics, K As Single

        Friend Sub New(ByVal g As Graphics, ByVal pixelsPerMm As Single)
            Me.G = g : K = pixelsPerMm
            g.PageUnit = GraphicsUnit.Pixel
        End Sub

        Friend Function R(ByVal mm As RectangleF) As RectangleF
            Return New RectangleF(mm.X * K, mm.Y * K, mm.Width * K, mm.Height * K)
        End Function

        ''' <summary>The font at this page's scale, sized in pixels (libgdiplus mis-sizes text under other page units).</summary>
        Friend Function ScaleFont(ByVal f As Font) As Font
            Return New Font(f.FontFamily, Math.Max(1, f.SizeInPoints * 25.4F / 72 * K), f.Style, GraphicsUnit.Pixel)
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl

        Friend Overrides Function DrawContent(ByVal r As RectangleF) As Action(Of Canvas)
            Dim t As String = Text, f As Font = Font, c As Color = ForeColor, a As TextAlignment = TextAlignment, w As Boolean = WordWrap
            Dim inner As RectangleF = Padding.Deflate(r)
            Return Sub(g As Canvas) DrawText(g, t, f, c, inner, a, w)
        End Function
    End Class

    ''' <summary>A horizontal line across the middle of its box.</summary>
    Public Class XRLine
        Inherits XRControl

        ''' <summary>In units of Dpi.</summary>
        Public Property LineWidth As Integer = 1

        ''' <summary>
        ''' Only a horizontal stroke across the middle of the box is drawn, and there is no
        ''' direction setting. The DevExpress XRLine also draws vertical and slanted lines through
        ''' its LineDirection property.
        ''' </summary>
        Friend Overrides Function DrawContent(ByVal r As RectangleF) As Action(Of Canvas)
            Dim c As Color = ForeColor, w As Single = ToMm(LineWidth)
            Return Sub(g As Canvas)
                       Dim pr As RectangleF = g.R(r)
                       Using p As New Pen(c, Math.Max(1, w * g.K))
                           g.G.DrawLine(p, pr.Left, pr.Top + pr.Height / 2, pr.Right, pr.Top + pr.Height / 2)
                       End Using
                   End Sub
        End Function
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal

        ''' <summary>Image bindings take an Image or the bytes of one (the barcode2d GIF column).</summary>
        Friend Overrides Sub SetBoundValue(ByVal b As XRBinding, ByVal value As Object)
            If b.PropertyName <> "Image" Then MyBase.SetBoundValue(b, value) : Return
            If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length > 0 Then
                Image = Image.FromStream(New MemoryStream(CType(value, Byte())))
            Else
                Image = TryCast(value, Image)
            End If
        End Sub

        Friend Overrides Function DrawContent(ByVal r As RectangleF) As Action(Of Canvas)
            Dim img As Image = Image, mode As ImageSizeMode = Sizing
            Return Sub(g As Canvas)
                       If img Is Nothing Then Return
                       Dim w As Single = img.Width * 25.4F / img.HorizontalResolution, h As Single = img.Height * 25.4F / img.VerticalResolution
                       Dim d As RectangleF
                       ' AutoSize only stretches the image into the existing box here, while
                       ' DevExpress resizes the control to fit the image. Tile falls to Case Else
                       ' and is drawn once at the top-left, while DevExpress repeats the image
                       ' across the box.
                       Select Case mode
                           Case ImageSizeMode.StretchImage, ImageSizeMode.AutoSize
                               d = r
                           Case ImageSizeMode.ZoomImage, ImageSizeMode.Squeeze
                               Dim k As Single = Math.Min(r.Width / w, r.Height / h)
                               If mode = ImageSizeMode.Squeeze Then k = Math.Min(k, 1)
                               d = New RectangleF(r.X + (r.Width - w * k) / 2, r.Y + (r.Height - h * k) / 2, w * k, h * k)
                           Case ImageSizeMode.CenterImage
                               d = New RectangleF(r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                           Case Else
                               d = New RectangleF(r.X, r.Y, w, h)
                       End Select
                       Dim clip As Region = g.G.Clip
                       g.G.SetClip(g.R(r))
                       g.G.DrawImage(img, g.R(d))
                       g.G.Clip = clip
                   End Sub
        End Function
    End Class

    ''' <summary>Bars of its Symbology for Text, Module (units of Dpi) per narrowest bar, the text under or over them.</summary>
    Public Class XRBarCode
        Inherits XRControl

        Public Property [Module] As Single = 2
        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase = New BarCode.XRCode128Generator()
        ''' <summary>Where the bars sit in the box (the horizontal part is used).</summary>
        Public Property Alignment As TextAlignment = TextAlignment.TopLeft
        Public Property ShowText As Boolean = True

        Public Sub New()
            TextAlignment = TextAlignment.BottomCenter
            Padding = New PaddingInfo(10, 10, 0, 0, 100)
        End Sub

        Public Property PaddingInfo As PaddingInfo
            Get
                Return Padding
            End Get
            Set(ByVal value As PaddingInfo)
                Padding = value
            End Set
        End Property

        Friend Overrides Function DrawContent(ByVal r As RectangleF) As Action(Of Canvas)
            Dim t As String = Text, f As Font = Font, c As Color = ForeColor, ta As TextAlignment = TextAlignment
            Dim inner As RectangleF = Padding.Deflate(r), m As Single = ToMm([Module])
            Dim bars As Boolean() = Nothing
            Try
                If t <> "" AndAlso Symbology IsNot Nothing Then bars = Symbology.Encode(t)
            Catch ex As ArgumentException
                bars = Nothing ' a character the symbology cannot carry: text only
            End Try
            Dim al As Integer = CInt(Alignment), showT As Boolean = ShowText
            Return Sub(g As Canvas)
                       Dim barRect As RectangleF = inner
                       If showT AndAlso t <> "" Then
                           Dim th As Single = f.SizeInPoints * 25.4F / 72 * 1.2F
                           If CInt(ta) >= 256 Then
                               barRect.Height -= th
                           ElseIf CInt(ta) < 16 Then
                               barRect.Y += th : barRect.Height -= th
                           End If
                           DrawText(g, t, f, c, inner, ta, False)
                       End If
                       If bars Is Nothing OrElse barRect.Height <= 0 Then Return
                       Dim total As Single = bars.Length * m
                       Dim x As Single = barRect.X
                       If (al And &H222) <> 0 Then x += (barRect.Width - total) / 2
                       If (al And &H444) <> 0 Then x += barRect.Width - total
                       Dim clip As Region = g.G.Clip
                       g.G.SetClip(g.R(inner))
                       Using b As New SolidBrush(c)
                           Dim i As Integer = 0
                           While i < bars.Length
                               If bars(i) Then
                                   Dim j As Integer = i
                                   While j < bars.Length AndAlso bars(j) : j += 1 : End While
                                   g.G.FillRectangle(b, g.R(New RectangleF(x + i * m, barRect.Y, (j - i) * m, barRect.Height)))
                                   i = j
                               Else
                                   i += 1
                               End If
                           End While
                       End Using
                       g.G.Clip = clip
                   End Sub
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI.BarCode

    ''' <summary>Code 128 (code sets chosen automatically) through ZXing.Net's Code128Writer.</summary>
    Public Class XRCode128Generator
        Inherits DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase

        Friend Overrides Function Encode(ByVal text As String) As Boolean()
            Return New ZXing.OneD.Code128Writer().encode(text)
        End Function
    End Class

End Namespace
