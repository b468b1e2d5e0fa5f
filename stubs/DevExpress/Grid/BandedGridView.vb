' Stand-in for DevExpress.XtraGrid.Views.BandedGrid: banded views whose GridBands are painted as a header row over
' the DataGridView's column headers; columns show in band order.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class OptionsBand
        Public Property AllowPress As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
    End Class

    Public Class BandedGridOptionsCustomization
        Inherits GridOptionsCustomization
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class BandedGridViewAppearances
        Inherits GridViewAppearances
        Public ReadOnly Property BandPanel As New AppearanceObject
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
        Public Property RowIndex As Integer
        Public Property ColVIndex As Integer
        Public Property OwnerBand As GridBand
    End Class

    Public Class BandedGridColumnCollection
        Inherits GridColumnCollection
        Public Overloads Sub AddRange(columns As BandedGridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Protected Overrides Function CreateColumn() As GridColumn
            Return New BandedGridColumn
        End Function
    End Class

    ''' <summary>A band: a caption over a group of columns.</summary>
    Public Class GridBand
        Inherits Component
        Friend View As BandedGridView
        Private _visible As Boolean = True

        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Caption As String = ""
        Public Property Name As String = ""
        ''' <summary>
        ''' Width and MinWidth are stored only in this stub: BandPanel spans each caption over its
        ''' columns' on-screen rectangles, while in DevExpress the band width sets its columns'
        ''' widths.
        ''' </summary>
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property Fixed As FixedStyle
        Public Property RowCount As Integer = 1
        Public Property Tag As Object
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property Columns As GridBandColumnCollection
        ''' <summary>
        ''' Child bands are not shown in this stub, because VisibleBands walks only the view's
        ''' top-level Bands, so their columns stay hidden; DevExpress nests them under the parent
        ''' band.
        ''' </summary>
        Public ReadOnly Property Children As New GridBandCollection

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If View IsNot Nothing Then View.OnColumnsChanged()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GridBandColumnCollection
        Inherits Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Friend Sub New(band As GridBand)
            _band = band
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            If item.OwnerBand IsNot Nothing AndAlso item.OwnerBand IsNot _band Then item.OwnerBand.Columns.Remove(item)
            MyBase.InsertItem(index, item)
            item.OwnerBand = _band
            If _band.View IsNot Nothing Then _band.View.OnColumnsChanged()
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits Collection(Of GridBand)
        Friend View As BandedGridView
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            MyBase.InsertItem(index, item)
            item.View = View
            If View IsNot Nothing Then View.OnColumnsChanged()
        End Sub
    End Class

    ''' <summary>A grid view with bands over its column headers.</summary>
    Public Class BandedGridView
        Inherits GridView

        Public ReadOnly Property Bands As New GridBandCollection

        Public Sub New()
            Bands.View = Me
        End Sub

        Protected Overrides Function CreateColumnCollection() As GridColumnCollection
            Return New BandedGridColumnCollection
        End Function

        Protected Overrides Function CreateOptionsCustomization() As GridOptionsCustomization
            Return New BandedGridOptionsCustomization
        End Function

        Protected Overrides Function CreateAppearances() As GridViewAppearances
            Return New BandedGridViewAppearances
        End Function

        Public Shadows ReadOnly Property Columns As BandedGridColumnCollection
            Get
                Return CType(MyBase.Columns, BandedGridColumnCollection)
            End Get
        End Property

        Public Shadows ReadOnly Property OptionsCustomization As BandedGridOptionsCustomization
            Get
                Return CType(MyBase.OptionsCustomization, BandedGridOptionsCustomization)
            End Get
        End Property

        Public Shadows ReadOnly Property Appearance As BandedGridViewAppearances
            Get
                Return CType(MyBase.Appearance, BandedGridViewAppearances)
            End Get
        End Property

        ''' <summary>The bands that show, left-fixed bands first.</summary>
        Friend Function VisibleBands() As List(Of GridBand)
            Dim r As New List(Of GridBand)
            For Each b In Bands
                ' Only FixedStyle.Left is honoured here; a right-fixed band is placed among the
                ' unfixed ones, where DevExpress anchors it to the grid's right edge.
                If b.Visible AndAlso b.Fixed = FixedStyle.Left Then r.Add(b)
            Next
            For Each b In Bands
                If b.Visible AndAlso b.Fixed <> FixedStyle.Left Then r.Add(b)
            Next
            Return r
        End Function

        ''' <summary>Visible columns in band order (columns outside every band are hidden); without bands, as a grid view.</summary>
        Public Overrides Function GetVisibleColumns() As List(Of GridColumn)
            If Bands.Count = 0 Then Return MyBase.GetVisibleColumns()
            Dim r As New List(Of GridColumn)
            For Each b In VisibleBands()
                Dim cols As New List(Of BandedGridColumn)
                For Each c In b.Columns
                    If c.Visible AndAlso c.View Is Me Then cols.Add(c)
                Next
                Dim order As New Dictionary(Of BandedGridColumn, Integer)
                For i = 0 To cols.Count - 1
                    order(cols(i)) = i
                Next
                ' All columns of a band share one header row in this stub, ordered by RowIndex and
                ' then by their position in the band; ColVIndex is ignored, whereas DevExpress
                ' stacks each RowIndex as its own row under the band.
                cols.Sort(Function(x, y) If(x.RowIndex <> y.RowIndex, x.RowIndex.CompareTo(y.RowIndex), order(x).CompareTo(order(y))))
                For Each c In cols
                    If b.Fixed = FixedStyle.Left Then c.Fixed = FixedStyle.Left
                    r.Add(c)
                Next
            Next
            Return r
        End Function

        Friend Overrides Function CreateTopPanel() As Control
            Return New BandPanel(Me) With {.Height = 22}
        End Function


        Friend Overrides Sub InvalidateDecorations()
            MyBase.InvalidateDecorations()
            If Grid IsNot Nothing AndAlso Grid.Parent IsNot Nothing Then
                For Each c As Control In Grid.Parent.Controls
                    If TypeOf c Is BandPanel Then c.Visible = Bands.Count > 0 AndAlso OptionsView.ShowColumnHeaders : c.Invalidate()
                Next
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Adds nothing in this stub, so its columns follow the one-row BandedGridView layout, unlike
    ''' DevExpress, where the advanced view places columns freely over several rows.
    ''' </summary>
    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

    ''' <summary>Paints each visible band's caption over the columns it holds.</summary>
    Friend Class BandPanel
        Inherits Control
        Private ReadOnly _view As BandedGridView

        Public Sub New(view As BandedGridView)
            _view = view
            DoubleBuffered = True
            BackColor = SystemColors.Control
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = _view.Grid
            If g Is Nothing Then Return
            Dim baseFont = If(_view.Appearance.BandPanel.Font, Font)
            For Each b In _view.VisibleBands()
                Dim left = Integer.MaxValue, right = Integer.MinValue
                For i = 0 To g.Columns.Count - 1
                    Dim bc = TryCast(g.Columns(i).Tag, BandedGridColumn)
                    If bc Is Nothing OrElse bc.OwnerBand IsNot b Then Continue For
                    Dim r = g.GetColumnDisplayRectangle(i, False)
                    If r.Width <= 0 Then Continue For
                    left = Math.Min(left, r.Left) : right = Math.Max(right, r.Right)
                Next
                If right <= left Then Continue For
                Dim box As New Rectangle(left, 0, right - left - 1, Height - 1)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
                TextRenderer.DrawText(e.Graphics, b.Caption, If(b.AppearanceHeader.Font, baseFont), box, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
    End Class

End Namespace
