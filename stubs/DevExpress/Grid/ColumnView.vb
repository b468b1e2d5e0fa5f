' Stand-in for DevExpress.XtraGrid.Views.Base: BaseView and ColumnView, the data side of a grid view.
' A row handle is the index of a row in the view's list (a DataView over the bound table, so it follows sorting);
' GetDataSourceRowIndex maps it to the row's index in DataTable.Rows.
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports XGC = DevExpress.XtraGrid.GridControl

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String,
                       appearance As DevExpress.Utils.AppearanceObject, graphics As Graphics, bounds As Rectangle)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.DisplayText = displayText
            Me.Appearance = appearance : Me.Graphics = graphics : Me.Bounds = bounds
        End Sub
    End Class

    Public Class ColumnViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class ColumnViewOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    ''' <summary>Base of all views: name, owner grid, update batching, click/key events and .xls export.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Protected Friend UpdateLevel As Integer

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property

        Public Sub BeginUpdate()
            UpdateLevel += 1
        End Sub

        Public Sub EndUpdate()
            If UpdateLevel > 0 Then UpdateLevel -= 1
            If UpdateLevel = 0 Then RefreshData()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub Focus()
            Dim h = GetFocusTarget()
            If h IsNot Nothing Then h.Focus()
        End Sub

        Public Sub ExportToXls(filePath As String)
            ExportToXls(filePath, True)
        End Sub

        Public Overridable Sub ExportToXls(filePath As String, useNativeFormat As Boolean)
        End Sub

        ''' <summary>The control showing this view (Nothing for a view without display).</summary>
        Friend Overridable Function GetHost() As Control
            Return Nothing
        End Function

        Friend Overridable Function GetFocusTarget() As Control
            Return GetHost()
        End Function

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
            If _grid IsNot Nothing Then _grid.RaiseClickFromView(e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
            If _grid IsNot Nothing Then _grid.RaiseDoubleClickFromView(e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled AndAlso _grid IsNot Nothing Then _grid.RaiseKeyDownFromView(e)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            UpdateLevel += 1
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            If UpdateLevel > 0 Then UpdateLevel -= 1
        End Sub
    End Class

    ''' <summary>A view of rows and columns over a list: row handles, focused row and column, cell values,
    ''' summaries, sorting and the editing events. Display is added by GridView.</summary>
    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private _list As IList
        Private _hooked As IBindingList
        Private _focused As Integer = XGC.InvalidRowHandle
        Private _focusedColumn As GridColumn
        Friend DetailSource As IList

        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection

        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event CellValueChanging As EventHandler(Of CellValueChangedEventArgs)
        Public Event ValidatingEditor As EventHandler(Of BaseContainerValidateEditorEventArgs)
        Public Event ValidateRow As EventHandler(Of ValidateRowEventArgs)
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler

        Public Sub New()
            _columns = CreateColumnCollection()
            _columns.View = Me
            SortInfo.View = Me
        End Sub

        Protected Overridable Function CreateColumnCollection() As GridColumnCollection
            Return New GridColumnCollection
        End Function

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        ' ---- binding ----

        ''' <summary>Drops the bound list so that the next access binds again (after DataSource/DataMember changed).</summary>
        Friend Sub ResetSource()
            Unhook()
            _list = Nothing
            OnDataChanged()
        End Sub

        ''' <summary>The list the view shows, bound on first use from the grid's DataSource/DataMember.</summary>
        Friend Function List() As IList
            If _list Is Nothing Then
                Dim l As IList = DetailSource
                If l Is Nothing AndAlso GridControl IsNot Nothing AndAlso GridControl.MainView Is Me Then l = GridControl.ResolveList()
                If l IsNot Nothing Then SetList(l)
            End If
            Return _list
        End Function

        ''' <summary>Binds the view to a list (used for detail views and lookups).</summary>
        Friend Sub SetList(l As IList)
            Unhook()
            _list = l
            _hooked = TryCast(l, IBindingList)
            If _hooked IsNot Nothing Then AddHandler _hooked.ListChanged, AddressOf OnListChanged
            If _columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns Then PopulateColumns()
            ApplySort()
            OnDataChanged()
        End Sub

        Private Sub Unhook()
            If _hooked IsNot Nothing Then RemoveHandler _hooked.ListChanged, AddressOf OnListChanged
            _hooked = Nothing
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If UpdateLevel > 0 Then Return
            OnDataChanged()
        End Sub

        ''' <summary>Keeps the focused row inside the rows and refreshes the display.</summary>
        Friend Overridable Sub OnDataChanged()
            Dim n = RowCount
            If n = 0 Then
                SetFocusedRowCore(XGC.InvalidRowHandle, False)
            ElseIf _focused < 0 Then
                SetFocusedRowCore(0, False)
            ElseIf _focused >= n Then
                SetFocusedRowCore(n - 1, False)
            End If
            RefreshDisplay()
        End Sub

        Public Overrides Sub RefreshData()
            If UpdateLevel > 0 Then Return
            OnDataChanged()
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            If UpdateLevel = 0 AndAlso _list IsNot Nothing Then OnDataChanged()
        End Sub

        ''' <summary>Creates a visible column for each field of the bound list.</summary>
        Public Sub PopulateColumns()
            PopulateColumns(List())
        End Sub

        Public Sub PopulateColumns(dataSource As Object)
            Dim l = XGC.ResolveList(dataSource, "")
            If l Is Nothing Then Return
            Dim props As PropertyDescriptorCollection
            If TypeOf l Is ITypedList Then props = CType(l, ITypedList).GetItemProperties(Nothing) Else If l.Count > 0 Then props = TypeDescriptor.GetProperties(l(0)) Else Return
            For Each p As PropertyDescriptor In props
                If _columns(p.Name) IsNot Nothing Then Continue For
                Dim c = _columns.AddField(p.Name)
                c.Caption = p.Name
                c.VisibleIndex = NextVisibleIndex()
            Next
        End Sub

        Friend Function NextVisibleIndex() As Integer
            Dim m = -1
            For Each c In _columns
                If c.Visible Then m = Math.Max(m, c.VisibleIndex)
            Next
            Return m + 1
        End Function

        ''' <summary>The visible columns in VisibleIndex order.</summary>
        Public Overridable Function GetVisibleColumns() As List(Of GridColumn)
            Dim r As New List(Of GridColumn)
            For Each c In _columns
                If c.Visible Then r.Add(c)
            Next
            Dim idx As New Dictionary(Of GridColumn, Integer)
            For i = 0 To r.Count - 1
                idx(r(i)) = i
            Next
            r.Sort(Function(a, b) If(a.VisibleIndex <> b.VisibleIndex, a.VisibleIndex.CompareTo(b.VisibleIndex), idx(a).CompareTo(idx(b))))
            Return r
        End Function

        Friend Overridable Sub OnColumnsChanged()
        End Sub

        Friend Overridable Sub OnColumnAppearanceChanged(column As GridColumn)
        End Sub

        Friend Overridable Sub RefreshDisplay()
        End Sub

        Friend Overridable Sub SyncFocusToDisplay()
        End Sub

        ' ---- sorting ----

        ''' <summary>Sorts the rows by the columns' SortOrder, keeping the focused row on the same data row.</summary>
        Friend Sub ApplySort()
            Dim dv = TryCast(_list, DataView)
            ' Only a DataView list is sorted in this stub; any other bound IList keeps its own
            ' order, whereas DevExpress sorts rows from any data source.
            If dv Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each si In SortInfo
                If si.Column IsNot Nothing AndAlso si.Column.SortOrder <> ColumnSortOrder.None Then AddSortPart(dv, parts, si.Column)
            Next
            For Each c In _columns
                If c.SortOrder <> ColumnSortOrder.None Then AddSortPart(dv, parts, c)
            Next
            Dim s = String.Join(", ", parts.Distinct())
            If s = dv.Sort Then Return
            Dim keep = GetDataRow(_focused)
            dv.Sort = s
            If keep IsNot Nothing Then
                For h = 0 To dv.Count - 1
                    If dv(h).Row Is keep Then _focused = h : Exit For
                Next
            End If
            RefreshDisplay()
            SyncFocusToDisplay()
        End Sub

        Private Shared Sub AddSortPart(dv As DataView, parts As List(Of String), c As GridColumn)
            If dv.Table Is Nothing OrElse Not dv.Table.Columns.Contains(c.FieldName) Then Return
            parts.Add("[" & c.FieldName & "]" & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC"))
        End Sub

        ''' <summary>Header click: sorts by this column only, toggling ascending/descending.</summary>
        Friend Sub SortByColumn(col As GridColumn)
            Dim nextOrder = If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            SortInfo.Clear()
            For Each c In _columns
                If c IsNot col Then c.SortOrder = ColumnSortOrder.None
            Next
            col.SortOrder = nextOrder
        End Sub

        ' ---- rows and cells ----

        Public ReadOnly Property RowCount As Integer
            Get
                Dim l = List()
                Return If(l Is Nothing, 0, l.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return _list(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return CType(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function

        ''' <summary>The index in the data source (DataTable.Rows) of the row at rowHandle.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            If Not IsValidRowHandle(rowHandle) Then Return XGC.InvalidRowHandle
            Dim dr = GetDataRow(rowHandle)
            If dr IsNot Nothing AndAlso dr.Table IsNot Nothing Then Return dr.Table.Rows.IndexOf(dr)
            Return rowHandle
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            For h = 0 To RowCount - 1
                If GetDataSourceRowIndex(h) = dataSourceIndex Then Return h
            Next
            Return XGC.InvalidRowHandle
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return ReadField(GetRow(rowHandle), fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetRowCellValue(rowHandle, _columns(fieldName), fieldName, value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            SetRowCellValue(rowHandle, column, column.FieldName, value)
        End Sub

        Private Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, fieldName As String, value As Object)
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            WriteField(row, fieldName, value)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return FormatCell(column, GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, _columns(fieldName))
        End Function

        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        ''' <summary>The first row handle from startRowHandle whose cell in column equals value; InvalidRowHandle if none.</summary>
        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            If column Is Nothing Then Return XGC.InvalidRowHandle
            For h = Math.Max(startRowHandle, 0) To RowCount - 1
                If StyleFormatCondition.ValuesEqual(NullToNothing(GetRowCellValue(h, column)), NullToNothing(value)) Then Return h
            Next
            Return XGC.InvalidRowHandle
        End Function

        ''' <summary>Commits a pending new row, then adds a new row at the end of the view and focuses it. The new row
        ''' stays pending (not in the table) until it is committed: another row focused, UpdateCurrentRow, another AddNewRow.</summary>
        Public Sub AddNewRow()
            Dim dv = TryCast(List(), DataView)
            If dv Is Nothing OrElse Not UpdateCurrentRow() Then Return
            dv.AddNew()
            ' The new row gets an ordinary handle at the end of the view and counts in RowCount,
            ' unlike DevExpress, where the row added by AddNewRow has the handle
            ' GridControl.NewItemRowHandle.
            FocusedRowHandle = dv.Count - 1
        End Sub

        ''' <summary>The new row that AddNewRow left pending (the view's last row), else Nothing.</summary>
        Private Function PendingRow() As DataRowView
            Dim r = TryCast(GetRow(RowCount - 1), DataRowView)
            Return If(r IsNot Nothing AndAlso r.IsNew, r, Nothing)
        End Function

        ''' <summary>Adds the pending new row to the table; False, with the error shown, when the table refuses it.</summary>
        Friend Function EndNewRow() As Boolean
            Try
                If PendingRow() IsNot Nothing Then PendingRow().EndEdit()
                Return True
            Catch ex As DataException
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        End Function

        ''' <summary>Discards the pending new row.</summary>
        Public Sub CancelUpdateCurrentRow()
            HideEditor()
            ' Only a pending new row is discarded here; values SetRowCellValue already wrote into
            ' an existing row stay, while DevExpress CancelUpdateCurrentRow also reverts edits to
            ' the focused existing row.
            If PendingRow() IsNot Nothing Then PendingRow().CancelEdit()
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            Dim r = GetRow(rowHandle)
            ' Only DataRowView rows are deleted (marked Deleted in their table); items of other
            ' list types stay in place, while DevExpress removes rows from any editable list.
            If TypeOf r Is DataRowView Then CType(r, DataRowView).Delete()
        End Sub

        ' ---- focus ----

        Public Property FocusedRowHandle As Integer
            Get
                List()
                Return _focused
            End Get
            Set(value As Integer)
                ' Every out-of-range value is clamped into 0..RowCount-1, and an empty view gets
                ' InvalidRowHandle, so negative handles such as group rows or the new item row,
                ' which DevExpress can focus, are not kept here.
                Dim n = RowCount
                Dim v = value
                If n = 0 Then
                    v = XGC.InvalidRowHandle
                ElseIf v < 0 Then
                    v = 0
                ElseIf v >= n Then
                    v = n - 1
                End If
                SetFocusedRowCore(v, True)
            End Set
        End Property

        Friend Sub SetFocusedRowCore(value As Integer, syncDisplay As Boolean)
            If value = _focused Then
                If syncDisplay Then SyncFocusToDisplay()
                Return
            End If
            Dim prev = _focused
            _focused = value
            If syncDisplay Then SyncFocusToDisplay()
            OnFocusedRowChanged(prev, value)
        End Sub

        Friend Overridable Sub OnFocusedRowChanged(prev As Integer, current As Integer)
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, current))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn IsNot Nothing AndAlso _focusedColumn.View Is Me AndAlso _focusedColumn.Visible Then Return _focusedColumn
                Dim vis = GetVisibleColumns()
                Return If(vis.Count = 0, Nothing, vis(0))
            End Get
            Set(value As GridColumn)
                _focusedColumn = value
                SyncFocusToDisplay()
            End Set
        End Property

        Friend Sub SetFocusedColumnCore(value As GridColumn)
            _focusedColumn = value
        End Sub

        Public ReadOnly Property IsLastRow As Boolean
            Get
                Dim n = RowCount
                Return n > 0 AndAlso FocusedRowHandle = n - 1
            End Get
        End Property

        Public ReadOnly Property IsFirstRow As Boolean
            Get
                Return FocusedRowHandle = 0
            End Get
        End Property

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Sub MoveNext()
            FocusedRowHandle = FocusedRowHandle + 1
        End Sub

        Public Sub MovePrev()
            FocusedRowHandle = FocusedRowHandle - 1
        End Sub

        ''' <summary>The selected rows' handles (the focused row when nothing else is selected).</summary>
        Public Overridable Function GetSelectedRows() As Integer()
            ' MultiSelect is ignored in this stub: the result holds at most the focused row, while
            ' DevExpress returns every selected row when MultiSelect is on.
            If IsValidRowHandle(FocusedRowHandle) Then Return {FocusedRowHandle}
            Return New Integer() {}
        End Function

        ' ---- editing ----

        Public Overridable Sub ShowEditor()
        End Sub
        Public Overridable Sub HideEditor()
        End Sub
        Public Overridable Sub CloseEditor()
        End Sub
        Public Overridable Function PostEditor() As Boolean
            Return True
        End Function
        Public Overridable Function UpdateCurrentRow() As Boolean
            Return PostEditor() AndAlso EndNewRow()
        End Function

        ''' <summary>The in-place editor control while a cell is edited, else Nothing.</summary>
        Public Overridable ReadOnly Property ActiveEditor As Control
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Editable As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Friend Function RaiseShowingEditor() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, e)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseShownEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Runs ValidatingEditor for an edited value; returns the (possibly changed) value, or Nothing with ok False.</summary>
        Friend Function ValidateEditorValue(value As Object, ByRef ok As Boolean, ByRef errorText As String) As Object
            Dim e As New BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            ok = e.Valid
            errorText = e.ErrorText
            Return e.Value
        End Function

        Friend Function RaiseValidateRow(rowHandle As Integer, ByRef errorText As String) As Boolean
            Dim e As New ValidateRowEventArgs(rowHandle, GetRow(rowHandle))
            RaiseEvent ValidateRow(Me, e)
            errorText = e.ErrorText
            Return e.Valid
        End Function

        ''' <summary>Writes a value typed by the user into a cell: CellValueChanging, then the value, then CellValueChanged.</summary>
        Friend Sub PushEditedValue(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            SetRowCellValue(rowHandle, column, value)
        End Sub

        ' ---- formatting and summaries ----

        ''' <summary>The text a cell shows: lookup display value, then the editor's or column's display format.</summary>
        Friend Function FormatCell(column As GridColumn, value As Object) As String
            If column.DisplayFormat.FormatType <> DevExpress.Utils.FormatType.None Then Return column.DisplayFormat.GetDisplayText(value)
            If column.ColumnEdit IsNot Nothing Then Return column.ColumnEdit.GetDisplayText(value)
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Friend Shared Function GetMember(o As Object, name As String) As Object
            Dim p = o.GetType().GetProperty(name)
            Return If(p Is Nothing, Nothing, p.GetValue(o, Nothing))
        End Function

        Friend Shared Function LookupDisplay(dataSource As Object, valueMember As String, displayMember As String, value As Object) As String
            Dim l = XGC.ResolveList(dataSource, "")
            If l Is Nothing OrElse String.IsNullOrEmpty(displayMember) Then Return Convert.ToString(value)
            For Each item In l
                If StyleFormatCondition.ValuesEqual(NullToNothing(ReadField(item, If(valueMember, displayMember))), value) Then Return Convert.ToString(ReadField(item, displayMember))
            Next
            Return Convert.ToString(value)
        End Function

        Friend Shared Function LookupValue(dataSource As Object, valueMember As String, displayMember As String, text As String) As Object
            Dim l = XGC.ResolveList(dataSource, "")
            If l Is Nothing OrElse String.IsNullOrEmpty(displayMember) Then Return text
            For Each item In l
                If String.Equals(Convert.ToString(ReadField(item, displayMember)), text, StringComparison.CurrentCultureIgnoreCase) Then Return ReadField(item, If(valueMember, displayMember))
            Next
            Return text
        End Function

        ''' <summary>The summary of a field over all rows of the view.</summary>
        Friend Function ComputeSummary(item As GridSummaryItem, fieldName As String) As Object
            Dim n = RowCount
            If item.SummaryType = SummaryItemType.Count Then Return n
            Dim sum As Decimal = 0, cnt As Integer = 0
            Dim minV As Object = Nothing, maxV As Object = Nothing
            For h = 0 To n - 1
                Dim v = GetRowCellValue(h, fieldName)
                If v Is Nothing OrElse IsDBNull(v) Then Continue For
                Dim d As Decimal
                ' Values that do not convert to Decimal, such as dates, are skipped, so Min and
                ' Max of a date column give Nothing here, where DevExpress compares any comparable
                ' values.
                If Not TryToDecimal(v, d) Then Continue For
                sum += d : cnt += 1
                If minV Is Nothing OrElse d < CDec(minV) Then minV = d
                If maxV Is Nothing OrElse d > CDec(maxV) Then maxV = d
            Next
            Select Case item.SummaryType
                Case SummaryItemType.Sum : Return sum
                Case SummaryItemType.Average : Return If(cnt = 0, CObj(Nothing), sum / cnt)
                Case SummaryItemType.Min : Return minV
                Case SummaryItemType.Max : Return maxV
                Case Else : Return Nothing
            End Select
        End Function

        Friend Shared Function TryToDecimal(v As Object, ByRef d As Decimal) As Boolean
            If TypeOf v Is String Then Return Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d)
            Try
                d = Convert.ToDecimal(v, CultureInfo.CurrentCulture)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Friend Shared Function NullToNothing(v As Object) As Object
            Return If(v Is Nothing OrElse IsDBNull(v), Nothing, v)
        End Function

        Friend Shared Function ReadField(row As Object, fieldName As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim dr As DataRow = If(TypeOf row Is DataRowView, CType(row, DataRowView).Row, TryCast(row, DataRow))
            If dr IsNot Nothing Then
                Dim i = dr.Table.Columns.IndexOf(fieldName)
                If i < 0 Then Return Nothing
                If TypeOf row Is DataRowView Then Return CType(row, DataRowView)(i)
                If dr.RowState = DataRowState.Deleted Then Return dr(i, DataRowVersion.Original)
                Return dr(i)
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function

        Friend Shared Sub WriteField(row As Object, fieldName As String, value As Object)
            Dim dr As DataRow = If(TypeOf row Is DataRowView, CType(row, DataRowView).Row, TryCast(row, DataRow))
            If dr IsNot Nothing Then
                Dim col = dr.Table.Columns(fieldName)
                If col Is Nothing Then Return
                dr(col) = ConvertFor(col.DataType, value)
                Return
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(fieldName, True)
            If p IsNot Nothing AndAlso Not p.IsReadOnly Then p.SetValue(row, value)
        End Sub

        ''' <summary>Converts an edited value for a DataColumn: Nothing/blank to DBNull, text to numbers and dates.</summary>
        Friend Shared Function ConvertFor(t As Type, value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
            If t Is GetType(String) OrElse t Is GetType(Object) Then Return value
            If TypeOf value Is String Then
                Dim s = CStr(value).Trim()
                If s = "" Then Return DBNull.Value
                If t Is GetType(Date) Then Return Date.Parse(s, CultureInfo.CurrentCulture)
                If t Is GetType(Boolean) Then Return Boolean.Parse(s)
                If t.IsPrimitive OrElse t Is GetType(Decimal) Then
                    Return Convert.ChangeType(Decimal.Parse(s, NumberStyles.Any, CultureInfo.CurrentCulture), t, CultureInfo.CurrentCulture)
                End If
            End If
            Return value
        End Function

        Public Overrides Sub ExportToXls(filePath As String, useNativeFormat As Boolean)
            XlsExporter.Export(Me, filePath)
        End Sub
    End Class

End Namespace
