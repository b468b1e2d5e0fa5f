' Stand-in for DevExpress.XtraGrid: GridControl (a control hosting its views' DataGridViews), the level tree for
' master-detail, the view/repository collections, summary items, format conditions and the embedded navigator settings.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    ''' <summary>The grid control: binds its DataSource/DataMember to MainView and shows the view (and, with a level
    ''' tree, the detail view of the focused master row below it).</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        ''' <summary>
        ''' DevExpress defines NewItemRowHandle as Integer.MinValue + 1; this stub uses a different
        ''' constant, so code that stores or compares the literal number would not match the
        ''' library.
        ''' </summary>
        Public Const NewItemRowHandle As Integer = -999998

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _focusedView As BaseView
        Private _initializing As Boolean
        Private _split As SplitContainer

        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property LevelTree As New GridLevelTree
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public Property UseEmbeddedNavigator As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Size = New Size(400, 200)
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Rebind()
                LayoutViews()
            End Set
        End Property

        ''' <summary>The view that has focus: MainView, or a detail view the program focused.</summary>
        Public Property FocusedView As BaseView
            Get
                Return If(_focusedView, _mainView)
            End Get
            Set(value As BaseView)
                _focusedView = value
            End Set
        End Property

        Public ReadOnly Property IsFocused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        ''' <summary>Writes the main view's visible columns and rows to an .xls workbook.</summary>
        Public Sub ExportToXls(filePath As String)
            If _mainView IsNot Nothing Then _mainView.ExportToXls(filePath)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebind()
            LayoutViews()
        End Sub

        ''' <summary>The detail level node (first node of the level tree), if any.</summary>
        Friend ReadOnly Property DetailNode As GridLevelNode
            Get
                If LevelTree.Nodes.Count = 0 Then Return Nothing
                Return LevelTree.Nodes(0)
            End Get
        End Property

        Friend Sub Rebind()
            If _initializing Then Return
            Dim cv = TryCast(_mainView, ColumnView)
            If cv IsNot Nothing Then cv.ResetSource()
        End Sub

        ''' <summary>Resolves DataSource/DataMember to a list: a new DataView over a table, or the list itself.</summary>
        Friend Function ResolveList() As IList
            Return ResolveList(_dataSource, _dataMember)
        End Function

        Friend Shared Function ResolveList(source As Object, member As String) As IList
            If source Is Nothing Then Return Nothing
            If TypeOf source Is DataSet Then
                Dim ds = CType(source, DataSet)
                Dim name = If(member, "").Split("."c)(0)
                If name = "" Then
                    If ds.Tables.Count = 0 Then Return Nothing
                    Return New DataView(ds.Tables(0))
                End If
                If Not ds.Tables.Contains(name) Then Return Nothing
                Return New DataView(ds.Tables(name))
            End If
            If TypeOf source Is DataTable Then Return New DataView(CType(source, DataTable))
            If TypeOf source Is DataView Then Return CType(source, DataView)
            If TypeOf source Is IListSource Then Return CType(source, IListSource).GetList()
            Return TryCast(source, IList)
        End Function

        ''' <summary>Places the main view's grid, and the detail template's grid under it when the level tree has a node.</summary>
        Friend Sub LayoutViews()
            ' Unlike DevExpress, which opens detail views inside the master grid under each
            ' expanded row, this stub shows only the first level node's template in a split pane
            ' below the master view.
            If _initializing OrElse _mainView Is Nothing Then Return
            Dim mainHost = _mainView.GetHost()
            If mainHost Is Nothing Then Return
            Dim node = DetailNode
            Dim detail = If(node Is Nothing, Nothing, TryCast(node.LevelTemplate, GridView))
            SuspendLayout()
            If detail Is Nothing Then
                If mainHost.Parent IsNot Me Then Controls.Clear() : mainHost.Dock = DockStyle.Fill : Controls.Add(mainHost)
            Else
                detail.GridControl = Me
                If _split Is Nothing Then
                    _split = New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}
                    ' Mono puts Panel2 first in the tab order: the main view takes the focus first, as with DevExpress.
                    _split.Panel1.TabIndex = 0 : _split.Panel2.TabIndex = 1
                    Controls.Clear() : Controls.Add(_split)
                End If
                mainHost.Dock = DockStyle.Fill
                If mainHost.Parent IsNot _split.Panel1 Then _split.Panel1.Controls.Add(mainHost)
                Dim dh = detail.GetHost()
                dh.Dock = DockStyle.Fill
                If dh.Parent IsNot _split.Panel2 Then _split.Panel2.Controls.Add(dh)
            End If
            ' The navigator is built only once, when it is first added, so Buttons visibility
            ' changed later is not reflected, while the DevExpress navigator follows those
            ' settings.
            If UseEmbeddedNavigator AndAlso EmbeddedNavigator.Parent IsNot Me Then EmbeddedNavigator.Build(Me) : Controls.Add(EmbeddedNavigator)
            ResumeLayout()
        End Sub

        Friend Sub RaiseClickFromView(e As EventArgs)
            OnClick(e)
        End Sub
        Friend Sub RaiseDoubleClickFromView(e As EventArgs)
            OnDoubleClick(e)
        End Sub
        Friend Sub RaiseKeyDownFromView(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>One level of master-detail: the relation name and the template view that shows the detail rows.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelTree
        Inherits GridLevelNode
    End Class

    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

    ''' <summary>A footer summary of a column: SummaryType over the view's rows, formatted by DisplayFormat ("{0:n2}").</summary>
    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Public Property DisplayFormat As String = ""
        Public Property FieldName As String = ""
        Public Property Tag As Object
        Friend Column As DevExpress.XtraGrid.Columns.GridColumn

        ''' <summary>The summary computed now over the rows of the column's view (Nothing when there is no summary).</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If Column Is Nothing OrElse Column.View Is Nothing Then Return Nothing
                Return Column.View.ComputeSummary(Me, If(FieldName <> "", FieldName, Column.FieldName))
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                If SummaryType = DevExpress.Data.SummaryItemType.None Then Return ""
                Dim v = SummaryValue
                If v Is Nothing Then Return ""
                Dim fmt = DisplayFormat
                If fmt = "" Then fmt = If(SummaryType = DevExpress.Data.SummaryItemType.Count, "{0}", "{0:n2}")
                If Not fmt.Contains("{") Then fmt = "{0:" & fmt & "}"
                Try
                    Return String.Format(fmt, v)
                Catch ex As FormatException
                    Return Convert.ToString(v)
                End Try
            End Get
        End Property
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
    End Class

    ''' <summary>Colours cells (or whole rows) whose column value equals Value1.</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property Condition As FormatConditionEnum
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean

        Friend Function Matches(value As Object) As Boolean
            Dim a = If(value Is Nothing OrElse IsDBNull(value), Nothing, value)
            Dim b = If(Value1 Is Nothing OrElse IsDBNull(Value1), Nothing, Value1)
            ' Only Equal and NotEqual are evaluated here; every other condition, such as Between,
            ' Less or Expression, never matches in this stub, whereas DevExpress applies them.
            Select Case Condition
                Case FormatConditionEnum.Equal
                    Return ValuesEqual(a, b)
                Case FormatConditionEnum.NotEqual
                    Return Not ValuesEqual(a, b)
                Case Else
                    Return False
            End Select
        End Function

        Friend Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If a.Equals(b) Then Return True
            Dim da, db As Decimal
            If Decimal.TryParse(Convert.ToString(a), da) AndAlso Decimal.TryParse(Convert.ToString(b), db) Then Return da = db
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits Collection(Of StyleFormatCondition)
        Public Sub AddRange(conditions As StyleFormatCondition())
            For Each c In conditions
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>The embedded navigator (UseEmbeddedNavigator): a strip under the grid with a button for each of the
    ''' editing buttons the program leaves visible, acting on the grid's focused view; it takes no focus from the grid.</summary>
    Public Class ControlNavigator
        Inherits ToolStrip
        Public Property TextStringFormat As String = ""
        Public ReadOnly Property Buttons As New NavigatorButtons

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.Bottom
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Friend Sub Build(grid As GridControl)
            ' Only the Append, Remove, EndEdit and CancelEdit buttons are created; the First,
            ' Prev, Next, Last, page and Edit buttons and the record text of TextStringFormat,
            ' which the DevExpress navigator shows, are left out.
            Items.Clear()
            AddButton(grid, Buttons.Append, "Append", "+", Sub(v) v.AddNewRow())
            AddButton(grid, Buttons.Remove, "Remove", "-", Sub(v) v.DeleteRow(v.FocusedRowHandle))
            AddButton(grid, Buttons.EndEdit, "EndEdit", ChrW(&H221A), Sub(v) v.UpdateCurrentRow())
            AddButton(grid, Buttons.CancelEdit, "CancelEdit", ChrW(&HD7), Sub(v) v.CancelUpdateCurrentRow())
        End Sub

        Private Sub AddButton(grid As GridControl, button As NavigatorButton, name As String, text As String, act As Action(Of Views.Base.ColumnView))
            If Not button.Visible Then Return
            Dim b As New ToolStripButton(text) With {.Name = name, .ToolTipText = name}
            AddHandler b.Click, Sub() If TypeOf grid.FocusedView Is Views.Base.ColumnView Then act(CType(grid.FocusedView, Views.Base.ColumnView))
            Items.Add(b)
        End Sub
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton
        Public ReadOnly Property PrevPage As New NavigatorButton
        Public ReadOnly Property Prev As New NavigatorButton
        Public ReadOnly Property [Next] As New NavigatorButton
        Public ReadOnly Property NextPage As New NavigatorButton
        Public ReadOnly Property Last As New NavigatorButton
        Public ReadOnly Property Append As New NavigatorButton
        Public ReadOnly Property Remove As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
    End Class

End Namespace
