' Stand-in for DevExpress XtraReports' report and bands (XtraReport, Band, DetailBand): a small
' banded renderer. For each row of the bound table the detail band's bindings are applied
' (raising TextChanged), BeforePrint is raised on the band and its controls, and the visible
' controls are drawn onto pages of PageWidth x PageHeight; the pages are shown in a preview
' window and printed through System.Drawing.Printing.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraReports.UI

    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak = PageBreak.None
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits Collection(Of Band)
        Private ReadOnly _owner As XtraReport

        Friend Sub New(ByVal owner As XtraReport)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal bands As Band())
            For Each b As Band In bands : Add(b) : Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Band)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Private _unit As ReportUnit = ReportUnit.HundredthsOfAnInch
        Private _bands As BandCollection
        Private _currentRow As DataRow

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Margins As Margins = New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter

        Public ReadOnly Property Bands As BandCollection
            Get
                If _bands Is Nothing Then _bands = New BandCollection(Me)
                Return _bands
            End Get
        End Property

        ''' <summary>Setting the unit sets Dpi to match, as the designer expects.</summary>
        Public Property ReportUnit As ReportUnit
            Get
                Return _unit
            End Get
            Set(ByVal value As ReportUnit)
                _unit = value
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254, 100)
            End Set
        End Property

        ''' <summary>
        ''' BeginInit and EndInit are empty in this stub, so the designer's calls around its
        ''' initialization code change nothing; in DevExpress they suspend and then resume the
        ''' report's initialization.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Shows the preview window and returns at once.</summary>
        Public Sub ShowPreview()
            Dim f As New ReportPreviewForm(Me, CreatePages())
            f.Show()
        End Sub

        ''' <summary>Shows the preview window and waits until it is closed.</summary>
        Public Sub ShowPreviewDialog()
            Using f As New ReportPreviewForm(Me, CreatePages())
                f.ShowDialog()
            End Using
        End Sub

        ''' <summary>Page size in millimetres.</summary>
        Friend ReadOnly Property PageSizeMm As SizeF
            Get
                Return New SizeF(ToMm(PageWidth), ToMm(PageHeight))
            End Get
        End Property

        ''' <summary>
        ''' The table whose rows drive the detail band: the one named by DataMember or by the
        ''' bindings ("Table1.COL"), when it has rows; otherwise the first table that has rows
        ''' (SqlDataAdapter.Fill(DataSet) names its table "Table").
        ''' </summary>
        Friend Function DetailTable(ByVal detail As Band) As DataTable
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds Is Nothing Then Return TryCast(DataSource, DataTable)
            Dim name As String = DataMember
            If name = "" Then
                For Each b As XRBinding In AllBindings(detail)
                    If b.TableName <> "" Then name = b.TableName : Exit For
                Next
            End If
            Dim named As DataTable = If(name <> "" AndAlso ds.Tables.Contains(name), ds.Tables(name), Nothing)
            If named IsNot Nothing AndAlso named.Rows.Count > 0 Then Return named
            For Each t As DataTable In ds.Tables
                If t.Rows.Count > 0 Then Return t
            Next
            Return If(named, If(ds.Tables.Count > 0, ds.Tables(0), Nothing))
        End Function

        Private Shared Iterator Function AllBindings(ByVal c As XRControl) As IEnumerable(Of XRBinding)
            For Each b As XRBinding In c.DataBindings : Yield b : Next
            For Each child As XRControl In c.Controls
                For Each b As XRBinding In AllBindings(child) : Yield b : Next
            Next
        End Function

        Private Shared Sub ApplyBindings(ByVal c As XRControl, ByVal row As DataRow)
            For Each b As XRBinding In c.DataBindings
                Dim col As String = b.ColumnName
                c.SetBoundValue(b, If(row IsNot Nothing AndAlso row.Table.Columns.Contains(col), row(col), Nothing))
            Next
            For Each child As XRControl In c.Controls : ApplyBindings(child, row) : Next
        End Sub

        ''' <summary>The named column of the row that the detail band is printing.</summary>
        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            If _currentRow Is Nothing OrElse Not _currentRow.Table.Columns.Contains(columnName) Then Return Nothing
            Return _currentRow(columnName)
        End Function

        ''' <summary>Runs the bands over the data and returns the pages as lists of drawings (millimetres).</summary>
        Friend Function CreatePages() As List(Of List(Of Action(Of Canvas)))
            Dim pages As New List(Of List(Of Action(Of Canvas)))
            Dim page As List(Of Action(Of Canvas)) = Nothing
            Dim y As Single = 0
            Dim size As SizeF = PageSizeMm
            Dim left As Single = ToMm(Margins.Left), top As Single = ToMm(Margins.Top), bottom As Single = size.Height - ToMm(Margins.Bottom)
            RaiseBeforePrint(New PrintEventArgs())
            For Each band As Band In Bands
                ' Only detail bands are laid out in this stub, one band per row of the detail
                ' table; DevExpress also prints report, page and group header and footer bands,
                ' which are skipped here.
                If Not TypeOf band Is DetailBand Then Continue For
                Dim rows As New List(Of DataRow)
                Dim table As DataTable = DetailTable(band)
                If table Is Nothing Then rows.Add(Nothing) Else rows.AddRange(table.Select())
                For Each row As DataRow In rows
                    _currentRow = row
                    ApplyBindings(band, row)
                    Dim e As New PrintEventArgs()
                    band.RaiseBeforePrint(e)
                    If e.Cancel OrElse Not band.Visible Then Continue For
                    Dim h As Single = band.ToMm(band.Height)
                    If page Is Nothing OrElse (page.Count > 0 AndAlso (band.PageBreak = PageBreak.BeforeBand OrElse top + y + h > bottom)) Then
                        page = New List(Of Action(Of Canvas))
                        pages.Add(page)
                        y = 0
                    End If
                    Dim origin As New PointF(left, top + y)
                    page.Add(band.Snapshot(origin))
                    ' Only the band's direct controls raise BeforePrint or can be dropped here;
                    ' DevExpress raises BeforePrint for controls nested inside containers as well.
                    For Each c As XRControl In band.Controls
                        Dim ce As New PrintEventArgs()
                        c.RaiseBeforePrint(ce)
                        If c.Visible AndAlso Not ce.Cancel Then page.Add(c.Snapshot(origin))
                    Next
                    y += h
                    If band.PageBreak = PageBreak.AfterBand Then page = Nothing
                Next
            Next
            If pages.Count = 0 Then pages.Add(New List(Of Action(Of Canvas)))
            Return pages
        End Function

        ''' <summary>Draws one page onto g at dpi pixels per inch.</summary>
        Friend Shared Sub DrawPage(ByVal g As Graphics, ByVal dpi As Single, ByVal page As List(Of Action(Of Canvas)))
            Dim c As New Canvas(g, dpi / 25.4F)
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each draw As Action(Of Canvas) In page : draw(c) : Next
        End Sub

        ''' <summary>One page as a white bitmap at the given resolution.</summary>
        Friend Function RenderPage(ByVal page As List(Of Action(Of Canvas)), ByVal dpi As Single) As Bitmap
            Dim s As SizeF = PageSizeMm
            Dim bmp As New Bitmap(Math.Max(1, CInt(s.Width / 25.4F * dpi)), Math.Max(1, CInt(s.Height / 25.4F * dpi)))
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                DrawPage(g, dpi, page)
            End Using
            Return bmp
        End Function

        ''' <summary>Prints the pages on a printer chosen in the print dialog.</summary>
        Friend Sub PrintPages(ByVal pages As List(Of List(Of Action(Of Canvas))), ByVal owner As IWin32Window)
            Dim s As SizeF = PageSizeMm
            Using doc As New PrintDocument, dlg As New PrintDialog
                doc.DocumentName = Me.GetType().Name
                doc.DefaultPageSettings.PaperSize = New PaperSize("Custom", CInt(s.Width / 0.254F), CInt(s.Height / 0.254F))
                doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
                Dim n As Integer = 0
                AddHandler doc.BeginPrint, Sub(sender As Object, e As PrintEventArgs) n = 0
                AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                              DrawPage(e.Graphics, e.Graphics.DpiX, pages(n))
                                              n += 1
                                              e.HasMorePages = n < pages.Count
                                          End Sub
                dlg.Document = doc
                dlg.UseEXDialog = True
                If dlg.ShowDialog(owner) = DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Class

    ''' <summary>The preview window: one page at a time, with Print and page buttons.</summary>
    Friend Class ReportPreviewForm
        Inherits Form

        Private ReadOnly _report As XtraReport
        Private ReadOnly _pages As List(Of List(Of Action(Of Canvas)))
        Private _index As Integer
        Private ReadOnly _picture As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize, .Location = New Point(10, 10)}
        Private ReadOnly _pageLabel As New ToolStripLabel

        Friend Sub New(ByVal report As XtraReport, ByVal pages As List(Of List(Of Action(Of Canvas))))
            _report = report
            _pages = pages
            Text = "Print Preview - " & report.GetType().Name
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            Dim panel As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
            panel.Controls.Add(_picture)
            Dim bar As New ToolStrip
            bar.Items.Add("Print...", Nothing, Sub(s As Object, e As EventArgs) PrintClicked())
            bar.Items.Add("<", Nothing, Sub(s As Object, e As EventArgs) ShowPage(_index - 1))
            bar.Items.Add(_pageLabel)
            bar.Items.Add(">", Nothing, Sub(s As Object, e As EventArgs) ShowPage(_index + 1))
            bar.Items.Add("Close", Nothing, Sub(s As Object, e As EventArgs) Close())
            Controls.Add(panel)
            Controls.Add(bar)
            ShowPage(0)
        End Sub

        Private Sub ShowPage(ByVal i As Integer)
            If i < 0 OrElse i >= _pages.Count Then Return
            _index = i
            Dim old As Image = _picture.Image
            _picture.Image = _report.RenderPage(_pages(i), 96)
            If old IsNot Nothing Then old.Dispose()
            _pageLabel.Text = String.Format("Page {0} of {1}", i + 1, _pages.Count)
        End Sub

        Private Sub PrintClicked()
            Try
                _report.PrintPages(_pages, Me)
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, Text)
            End Try
        End Sub
    End Class

End Namespace
