' Stand-in for the grid printing part of DevExpress.XtraPrinting: PrintingSystem and PrintableComponentLink print a
' GridControl's main view as a plain table through System.Drawing.Printing, with bricks (text, page info) drawn by a
' CreateMarginalHeaderArea handler in the top margin of every page. Units are 1/100 inch. (BorderSide is declared in the editors stand-in.)
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraPrinting

    ''' <summary>
    ''' Prints a grid as a plain table of text, drawn with System.Drawing.Printing. CreateDocument
    ''' raises the three Create*Area events to collect each handler's text bricks, lets CollectRows
    ''' fill captions, widths, display texts and an optional summary row, and estimates the page
    ''' count. PrintPage draws the margin bricks on every page, the report-header bricks on page one
    ''' only, a caption row, and as many rows as fit. It carries the next row index from page to
    ''' page. RenderPages and Print reset the page and row counters and then drive PrintPage, onto
    ''' bitmaps for the preview or onto a printer.
    ''' </summary>
    Public Enum BrickAlignment
        None
        Near
        Center
        Far
    End Enum

    Public Enum PageInfo
        None
        Number
        NumberOfTotal
        RomanLowNumber
        RomanHiNumber
        DateTime
        UserName
        Total
    End Enum

    ''' <summary>Placeholder named by a class import in the program (src/TALTAFEN07.SaveAndTextInit.vb); no export options are used.</summary>
    Public NotInheritable Class ExportOptions
    End Class

    Public Class Brick
        Public Property Rect As RectangleF
        Public Property Sides As BorderSide
    End Class

    Public Class VisualBrick
        Inherits Brick
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
    End Class

    Public Class TextBrick
        Inherits VisualBrick
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property HorzAlignment As HorzAlignment
        Public Property VertAlignment As VertAlignment

        Friend Overridable Function GetText(page As Integer, pageCount As Integer) As String
            Return Text
        End Function

        Friend Overridable Function GetFlags() As TextFormatFlags
            Dim f = TextFormatFlags.WordBreak
            If HorzAlignment = HorzAlignment.Center Then f = f Or TextFormatFlags.HorizontalCenter
            If HorzAlignment = HorzAlignment.Far Then f = f Or TextFormatFlags.Right
            If VertAlignment = VertAlignment.Center Then f = f Or TextFormatFlags.VerticalCenter
            If VertAlignment = VertAlignment.Bottom Then f = f Or TextFormatFlags.Bottom
            Return f
        End Function
    End Class

    ''' <summary>Page number / count text; Alignment places it in its rectangle.</summary>
    Public Class PageInfoBrick
        Inherits TextBrick
        Public Property PageInfo As PageInfo
        Public Property Format As String = ""
        Public Property Alignment As BrickAlignment
        Public Property AutoWidth As Boolean

        Friend Overrides Function GetText(page As Integer, pageCount As Integer) As String
            Dim s As String
            Select Case PageInfo
                Case PageInfo.Number : s = page.ToString()
                Case PageInfo.NumberOfTotal : s = page & " / " & pageCount
                Case PageInfo.Total : s = pageCount.ToString()
                Case PageInfo.DateTime : s = Date.Now.ToString()
                Case PageInfo.UserName : s = Environment.UserName
                ' RomanLowNumber and RomanHiNumber give an empty string in this stub, unlike
                ' DevExpress, which prints the page number in Roman numerals.
                Case Else : s = ""
            End Select
            ' A Format containing braces is filled with the page number and page count for every
            ' PageInfo kind here, so a DateTime or UserName brick shows numbers. DevExpress
            ' instead formats the brick's own value.
            If Format <> "" AndAlso Format.Contains("{") Then s = String.Format(Format, page, pageCount)
            Return s
        End Function

        Friend Overrides Function GetFlags() As TextFormatFlags
            Dim f = MyBase.GetFlags()
            If Alignment = BrickAlignment.Center Then f = f Or TextFormatFlags.HorizontalCenter
            If Alignment = BrickAlignment.Far Then f = f Or TextFormatFlags.Right
            Return f
        End Function
    End Class

    ''' <summary>Collects the bricks a Create*Area handler draws.</summary>
    Public Class BrickGraphics
        Friend ReadOnly Bricks As New List(Of TextBrick)
        Public Property Font As Font = New Font("Tahoma", 8.25F)
        Public Property BackColor As Color = Color.Transparent

        Public Function DrawString(text As String, foreColor As Color, rect As RectangleF, sides As BorderSide) As TextBrick
            Dim b As New TextBrick With {.Text = text, .ForeColor = foreColor, .Rect = rect, .Sides = sides, .Font = Font}
            Bricks.Add(b)
            Return b
        End Function

        Public Function DrawPageInfo(pageInfo As PageInfo, format As String, foreColor As Color, rect As RectangleF, sides As BorderSide) As PageInfoBrick
            Dim b As New PageInfoBrick With {.PageInfo = pageInfo, .Format = If(format, ""), .ForeColor = foreColor, .Rect = rect, .Sides = sides, .Font = Font}
            Bricks.Add(b)
            Return b
        End Function
    End Class

    Public Class CreateAreaEventArgs
        Inherits EventArgs
        Public ReadOnly Property Graph As BrickGraphics
        Public Sub New(graph As BrickGraphics)
            Me.Graph = graph
        End Sub
    End Class

    Public Class PrintingSystem
        Inherits Component
        Public ReadOnly Property Links As New List(Of LinkBase)
    End Class

    ''' <summary>A printable document: margins, the marginal header bricks, and the table rows taken from the component.</summary>
    Public Class LinkBase
        Inherits Component

        Public Property PrintingSystem As PrintingSystem
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        ''' <summary>
        ''' PaperKind is never read in this stub. PageSize is fixed and only Landscape swaps its
        ''' sides, unlike DevExpress, where PaperKind sets the page size.
        ''' </summary>
        Public Property PaperKind As PaperKind = PaperKind.A4

        Public Event CreateMarginalHeaderArea As EventHandler(Of CreateAreaEventArgs)
        Public Event CreateMarginalFooterArea As EventHandler(Of CreateAreaEventArgs)
        Public Event CreateReportHeaderArea As EventHandler(Of CreateAreaEventArgs)

        Friend HeaderBricks As New List(Of TextBrick)
        Friend FooterBricks As New List(Of TextBrick)
        Friend ReportHeaderBricks As New List(Of TextBrick)
        Friend Captions As New List(Of String)
        Friend Widths As New List(Of Single)
        Friend Rows As New List(Of String())
        Friend FooterRow As String()
        Friend AutoWidth As Boolean
        Private _pageCount As Integer = 1
        Private _nextRow As Integer
        Private _page As Integer
        Private Const RowHeight As Single = 18

        Public Sub New()
        End Sub

        Public Sub New(ps As PrintingSystem)
            PrintingSystem = ps
            If ps IsNot Nothing Then ps.Links.Add(Me)
        End Sub

        ''' <summary>Fills Captions/Widths/Rows from the component (overridden by PrintableComponentLink).</summary>
        Protected Overridable Sub CollectRows()
        End Sub

        ''' <summary>Runs the area handlers, takes the rows and counts the pages.</summary>
        Public Sub CreateDocument()
            Dim g As New BrickGraphics
            RaiseEvent CreateMarginalHeaderArea(Me, New CreateAreaEventArgs(g))
            HeaderBricks = g.Bricks
            g = New BrickGraphics
            RaiseEvent CreateMarginalFooterArea(Me, New CreateAreaEventArgs(g))
            FooterBricks = g.Bricks
            g = New BrickGraphics
            RaiseEvent CreateReportHeaderArea(Me, New CreateAreaEventArgs(g))
            ReportHeaderBricks = g.Bricks
            Captions.Clear() : Widths.Clear() : Rows.Clear() : FooterRow = Nothing
            CollectRows()
            Dim ps = PageSize()
            Dim usable = ps.Height - Margins.Top - Margins.Bottom - RowHeight
            Dim perPage = Math.Max(1, CInt(Math.Floor(usable / RowHeight)))
            Dim total = Rows.Count + If(FooterRow Is Nothing, 0, 1) + If(ReportHeaderBricks.Count > 0, 3, 0)
            _pageCount = Math.Max(1, CInt(Math.Ceiling(total / CDbl(perPage))))
        End Sub

        Private Function PageSize() As SizeF
            Dim s As New SizeF(827, 1169)
            Return If(Landscape, New SizeF(s.Height, s.Width), s)
        End Function

        Private Function MakeDocument() As PrintDocument
            Dim doc As New PrintDocument
            doc.DefaultPageSettings.Margins = Margins
            doc.DefaultPageSettings.Landscape = Landscape
            AddHandler doc.BeginPrint, Sub()
                                          _nextRow = 0 : _page = 0
                                      End Sub
            AddHandler doc.PrintPage, AddressOf PrintPage
            Return doc
        End Function

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            _page += 1
            Dim g = e.Graphics
            Dim left As Single = Margins.Left
            Dim width As Single = e.PageBounds.Width - Margins.Left - Margins.Right
            Dim maxRight = e.PageBounds.Width - Margins.Right
            For Each b In HeaderBricks
                DrawBrick(g, b, left, 0, maxRight)
            Next
            For Each b In FooterBricks
                DrawBrick(g, b, left, e.PageBounds.Height - Margins.Bottom, maxRight)
            Next
            Dim y As Single = Margins.Top
            If _page = 1 Then
                For Each b In ReportHeaderBricks
                    DrawBrick(g, b, left, y, maxRight)
                Next
                If ReportHeaderBricks.Count > 0 Then y += 3 * RowHeight
            End If
            Dim totalW = Widths.Sum()
            Dim scale As Single = If(totalW = 0, 1, If(AutoWidth OrElse totalW > width, width / totalW, 1))
            Using f As New Font("Tahoma", 8.0F), bf As New Font("Tahoma", 8.0F, FontStyle.Bold)
                DrawRow(g, Captions.ToArray(), left, y, scale, bf) : y += RowHeight
                Dim bottom = e.PageBounds.Height - Margins.Bottom
                While _nextRow < Rows.Count AndAlso y + RowHeight <= bottom
                    DrawRow(g, Rows(_nextRow), left, y, scale, f) : y += RowHeight : _nextRow += 1
                End While
                If _nextRow >= Rows.Count AndAlso FooterRow IsNot Nothing AndAlso y + RowHeight <= bottom Then
                    DrawRow(g, FooterRow, left, y, scale, bf)
                    e.HasMorePages = False
                Else
                    e.HasMorePages = _nextRow < Rows.Count OrElse FooterRow IsNot Nothing
                End If
            End Using
        End Sub

        Private Sub DrawRow(g As Graphics, cells As String(), left As Single, y As Single, scale As Single, f As Font)
            Dim x = left
            For i = 0 To Math.Min(cells.Length, Widths.Count) - 1
                Dim w = Widths(i) * scale
                Dim r As New Rectangle(CInt(x), CInt(y), CInt(w), CInt(RowHeight))
                g.DrawRectangle(Pens.Gray, r)
                TextRenderer.DrawText(g, cells(i), f, Rectangle.Inflate(r, -2, 0), Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                x += w
            Next
        End Sub

        ''' <summary>Draws a brick offset by (dx, dy), its rectangle cut at the right margin.</summary>
        Private Sub DrawBrick(g As Graphics, b As TextBrick, dx As Single, dy As Single, maxRight As Single)
            Dim x = dx + b.Rect.X
            Dim r As New Rectangle(CInt(x), CInt(dy + b.Rect.Y), CInt(Math.Max(1, Math.Min(b.Rect.Width, maxRight - x))), CInt(b.Rect.Height))
            Dim f = If(b.Font, SystemFonts.DefaultFont)
            TextRenderer.DrawText(g, b.GetText(_page, _pageCount), f, r, b.ForeColor, b.GetFlags())
            If b.Sides <> BorderSide.None Then g.DrawRectangle(Pens.Black, r)
        End Sub

        ''' <summary>The pages drawn on bitmaps at 100 dpi (one pixel per 1/100 inch).</summary>
        Friend Function RenderPages() As List(Of Bitmap)
            If Captions.Count = 0 AndAlso Rows.Count = 0 Then CreateDocument()
            Dim size = PageSize()
            Dim pages As New List(Of Bitmap)
            _nextRow = 0 : _page = 0
            Dim more = True
            ' This stub renders at most 500 pages into the preview and drops the rest.
            While more AndAlso pages.Count < 500
                Dim bmp As New Bitmap(CInt(size.Width), CInt(size.Height))
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    Dim pageRect As New Rectangle(0, 0, bmp.Width, bmp.Height)
                    Dim marginRect As New Rectangle(Margins.Left, Margins.Top, bmp.Width - Margins.Left - Margins.Right, bmp.Height - Margins.Top - Margins.Bottom)
                    Dim e As New PrintPageEventArgs(g, marginRect, pageRect, Nothing)
                    PrintPage(Me, e)
                    more = e.HasMorePages
                End Using
                pages.Add(bmp)
            End While
            Return pages
        End Function

        ''' <summary>
        ''' A plain form that stacks the page images under a single Print button stands in for the
        ''' DevExpress preview window and its toolbar.
        ''' </summary>
        Public Sub ShowPreview()
            Dim f As New LinkPreviewForm(Me, RenderPages())
            f.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            Using f As New LinkPreviewForm(Me, RenderPages())
                f.ShowDialog()
            End Using
        End Sub

        ''' <summary>Prints on a printer the user picks.</summary>
        Public Sub Print()
            If Captions.Count = 0 AndAlso Rows.Count = 0 Then CreateDocument()
            Try
                Using doc = MakeDocument(), dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                    If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
                End Using
            Catch ex As InvalidPrinterException
                MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub
    End Class

    ''' <summary>The preview window: the pages one under the other, and a Print button.</summary>
    Friend Class LinkPreviewForm
        Inherits Form

        Public Sub New(link As LinkBase, pages As List(Of Bitmap))
            Text = "Print Preview"
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            Dim tools As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
            Dim print As New Button With {.Text = "Print", .AutoSize = True}
            AddHandler print.Click, Sub() link.Print()
            tools.Controls.Add(print)
            tools.Controls.Add(New Label With {.Text = pages.Count & " page(s)", .AutoSize = True, .Padding = New Padding(0, 6, 0, 0)})
            Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DimGray}
            For Each p In pages
                flow.Controls.Add(New PictureBox With {.Image = p, .Size = p.Size, .Margin = New Padding(10)})
            Next
            Controls.Add(flow)
            Controls.Add(tools)
        End Sub
    End Class

    ''' <summary>Prints a component; a GridControl prints its main view's visible columns, rows and footer.</summary>
    Public Class PrintableComponentLink
        Inherits LinkBase

        Public Property Component As IComponent

        Public Sub New()
        End Sub

        Public Sub New(ps As PrintingSystem)
            MyBase.New(ps)
        End Sub

        Protected Overrides Sub CollectRows()
            Dim grid = TryCast(Component, DevExpress.XtraGrid.GridControl)
            Dim view = If(grid Is Nothing, TryCast(Component, ColumnView), TryCast(grid.MainView, ColumnView))
            If view Is Nothing Then Return
            Dim cols = view.GetVisibleColumns()
            Dim gv = TryCast(view, DevExpress.XtraGrid.Views.Grid.GridView)
            AutoWidth = gv IsNot Nothing AndAlso gv.OptionsPrint.AutoWidth
            Dim anySummary = False
            For Each c In cols
                Captions.Add(c.GetTextCaption())
                Widths.Add(c.Width)
                If c.SummaryItem.SummaryType <> DevExpress.Data.SummaryItemType.None Then anySummary = True
            Next
            For h = 0 To view.RowCount - 1
                Dim cells(cols.Count - 1) As String
                For i = 0 To cols.Count - 1
                    cells(i) = view.GetRowCellDisplayText(h, cols(i))
                Next
                Rows.Add(cells)
            Next
            If anySummary Then FooterRow = cols.Select(Function(c) c.SummaryText).ToArray()
        End Sub
    End Class

End Namespace
