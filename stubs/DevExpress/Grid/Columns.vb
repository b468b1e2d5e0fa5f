' Stand-in for DevExpress.XtraGrid.Columns: GridColumn (field, caption, visibility, editor, format, summary) and its collections.
Imports System.Collections.ObjectModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property FixedWidth As Boolean
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
    End Class

    ''' <summary>A column of a view: shows FieldName of each row under Caption when Visible.</summary>
    Public Class GridColumn
        Inherits Component

        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _caption As String = ""
        Private _width As Integer = 75
        Private _summary As New GridColumnSummaryItem
        ''' <summary>
        ''' The column's view is a Friend field in this stub, so code outside the stub's assembly
        ''' cannot read it, unlike DevExpress, where GridColumn.View is a public read-only property.
        ''' </summary>
        Friend View As ColumnView

        Public Sub New()
            _summary.Column = Me
            AddHandler AppearanceCell.Changed, Sub() Changed(False)
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property ImageAlignment As StringAlignment
        Public Property MinWidth As Integer = 20
        Public Property Fixed As FixedStyle
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _sortOrder As ColumnSortOrder

        ''' <summary>Sorting by this column; setting it re-sorts the view's rows.</summary>
        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                If value = _sortOrder Then Return
                _sortOrder = value
                If View IsNot Nothing Then View.ApplySort()
            End Set
        End Property

        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New FormatInfo

        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                Return _summary
            End Get
        End Property

        ''' <summary>The footer text of the column's summary, formatted.</summary>
        Public ReadOnly Property SummaryText As String
            Get
                Return _summary.SummaryText
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed(False)
            End Set
        End Property

        ''' <summary>The header text: Caption, or FieldName when there is no caption.</summary>
        Public Function GetTextCaption() As String
            Return If(_caption <> "", _caption, FieldName)
        End Function

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(value, 1) : Changed(False)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(View Is Nothing, 0, View.NextVisibleIndex())
                If Not value Then _visibleIndex = -1
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = If(value < 0, -1, value)
                _visible = value >= 0
                Changed()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
        End Property

        ''' <summary>Tells the view: layout changes (visibility, order) rebuild its columns; others just update this column.</summary>
        Friend Sub Changed(Optional layout As Boolean = True)
            If View Is Nothing Then Return
            If layout Then View.OnColumnsChanged() Else View.OnColumnAppearanceChanged(Me)
        End Sub

        Public Overrides Function ToString() As String
            Return GetTextCaption()
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Friend View As ColumnView

        Public Sub New()
        End Sub
        Friend Sub New(view As ColumnView)
            Me.View = view
        End Sub

        ''' <summary>The column whose FieldName (or else Name) is fieldName; Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c In Me
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Item(fieldName)
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        ''' <summary>Adds a column bound to fieldName (hidden until its VisibleIndex is set).</summary>
        Public Function AddField(fieldName As String) As GridColumn
            Dim c = CreateColumn()
            c.FieldName = fieldName
            c.Name = "col" & fieldName
            Add(c)
            Return c
        End Function

        Protected Overridable Function CreateColumn() As GridColumn
            Return New GridColumn
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = View
            If item.Visible AndAlso item.VisibleIndex < 0 AndAlso View IsNot Nothing Then item.VisibleIndex = View.NextVisibleIndex()
            If View IsNot Nothing Then View.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            If View IsNot Nothing Then View.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            If View IsNot Nothing Then View.OnColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)
        Friend View As ColumnView
        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            If item.Column IsNot Nothing Then item.Column.SortOrder = item.SortOrder
            If View IsNot Nothing Then View.ApplySort()
        End Sub
    End Class

End Namespace
