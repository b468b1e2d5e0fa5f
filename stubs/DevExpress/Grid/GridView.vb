' Stand-in for DevExpress.XtraGrid.Views.Grid: GridView shown on a WinForms DataGridView in virtual mode
' (columns from the view's visible GridColumns, values and edits through the view), with a footer of column
' summaries, header-click sorting, per-cell styling events and master-detail by the level tree's relation.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports XGC = DevExpress.XtraGrid.GridControl

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
        RowFocus
        None
    End Enum

    Public Class GridOptionsBehavior
        Inherits ColumnViewOptionsBehavior
    End Class

    Public Class GridOptionsSelection
        Inherits ColumnViewOptionsSelection
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsDetail
        Public Property ShowDetailTabs As Boolean = True
        Public Property EnableDetailToolTip As Boolean
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property UsePrintStyles As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property PrintPreview As Boolean
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
    End Class

    Public Class CustomMasterRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property RelationIndex As Integer
        Public Sub New(rowHandle As Integer, relationIndex As Integer)
            Me.RowHandle = rowHandle : Me.RelationIndex = relationIndex
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property CellValue As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As AppearanceObject, cellValue As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Appearance = appearance : Me.CellValue = cellValue
        End Sub
    End Class

    ''' <summary>A grid view: the ColumnView data side shown on a DataGridView, with footer summaries and master-detail.</summary>
    Public Class GridView
        Inherits ColumnView

        Private _host As Panel
        Friend Grid As ViewGrid
        Private _footer As FooterPanel
        Private ReadOnly _expanded As New HashSet(Of Integer)

        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsCustomization As GridOptionsCustomization = CreateOptionsCustomization()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property Appearance As GridViewAppearances = CreateAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property CustomizationFormBounds As Rectangle
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupPanelText As String = ""

        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)
        Public Event CustomDrawCell As EventHandler(Of RowCellCustomDrawEventArgs)
        Public Event MasterRowExpanded As EventHandler(Of CustomMasterRowEventArgs)
        Public Event MasterRowCollapsed As EventHandler(Of CustomMasterRowEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(grid As XGC)
            GridControl = grid
        End Sub

        Protected Overridable Function CreateOptionsCustomization() As GridOptionsCustomization
            Return New GridOptionsCustomization
        End Function

        Protected Overridable Function CreateAppearances() As GridViewAppearances
            Return New GridViewAppearances
        End Function

        ' ---- display ----

        Friend Overrides Function GetHost() As Control
            EnsureDisplay()
            Return _host
        End Function

        Friend Overrides Function GetFocusTarget() As Control
            EnsureDisplay()
            Return Grid
        End Function

        Private Sub EnsureDisplay()
            If _host IsNot Nothing Then Return
            _host = New Panel With {.Dock = DockStyle.Fill}
            Grid = New ViewGrid(Me) With {.Dock = DockStyle.Fill}
            _footer = New FooterPanel(Me) With {.Dock = DockStyle.Bottom, .Height = 22}
            _host.Controls.Add(Grid)
            _host.Controls.Add(_footer)
            Dim top = CreateTopPanel()
            If top IsNot Nothing Then top.Dock = DockStyle.Top : _host.Controls.Add(top)
            Grid.RebuildColumns()
        End Sub

        ''' <summary>A panel over the column headers (band headers in banded views).</summary>
        Friend Overridable Function CreateTopPanel() As Control
            Return Nothing
        End Function

        Friend Overridable Sub InvalidateDecorations()
            If _footer IsNot Nothing Then
                _footer.Visible = OptionsView.ShowFooter
                _footer.Invalidate()
            End If
        End Sub

        ''' <summary>Rebuilds the grid's columns; once the grid is shown, later in the message loop so that many changes make one rebuild.</summary>
        Friend Overrides Sub OnColumnsChanged()
            If Grid Is Nothing OrElse UpdateLevel > 0 OrElse Grid.Syncing Then Return
            If Not Grid.IsHandleCreated Then Grid.RebuildColumns() : Return
            If _rebuildPending Then Return
            _rebuildPending = True
            Grid.BeginInvoke(New MethodInvoker(Sub()
                                                   _rebuildPending = False
                                                   Grid.RebuildColumns()
                                               End Sub))
        End Sub

        Private _rebuildPending As Boolean

        Friend Overrides Sub OnColumnAppearanceChanged(column As GridColumn)
            If Grid Is Nothing Then Return
            For Each dc As DataGridViewColumn In Grid.Columns
                If dc.Tag Is column Then
                    dc.HeaderText = column.GetTextCaption()
                    If Not OptionsView.ColumnAutoWidth Then dc.Width = column.Width Else dc.FillWeight = column.Width
                End If
            Next
            Grid.Invalidate()
            InvalidateDecorations()
        End Sub

        Friend Overrides Sub RefreshDisplay()
            If Grid IsNot Nothing Then Grid.SyncRows()
            InvalidateDecorations()
        End Sub

        Friend Overrides Sub SyncFocusToDisplay()
            If Grid IsNot Nothing Then Grid.SyncCurrentCell()
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            If UpdateLevel = 0 AndAlso Grid IsNot Nothing Then Grid.RebuildColumns()
        End Sub

        Friend Overrides Sub OnFocusedRowChanged(prev As Integer, current As Integer)
            MyBase.OnFocusedRowChanged(prev, current)
            ShowDetailOfFocusedRow()
        End Sub

        Public Sub UpdateSummary()
            InvalidateDecorations()
        End Sub

        ''' <summary>
        ''' Both group methods have empty bodies in this stub, which shows no group rows; in
        ''' DevExpress they expand or collapse every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        ''' <summary>Sets each visible column's width to fit its caption and cell texts.</summary>
        Public Sub BestFitColumns()
            Dim f = If(Grid IsNot Nothing, Grid.Font, Control.DefaultFont)
            For Each c In GetVisibleColumns()
                Dim w = TextRenderer.MeasureText(c.GetTextCaption(), f).Width
                ' Only the first 500 rows are measured, while DevExpress by default
                ' (BestFitMaxRowCount of -1) measures every row.
                For h = 0 To Math.Min(RowCount, 500) - 1
                    w = Math.Max(w, TextRenderer.MeasureText(GetRowCellDisplayText(h, c), f).Width)
                Next
                c.Width = w + 16
            Next
        End Sub

        Public Overrides Sub ShowEditor()
            EnsureDisplay()
            If _rebuildPending Then _rebuildPending = False : Grid.RebuildColumns()
            Grid.SyncCurrentCell()
            If Grid.CurrentCell IsNot Nothing AndAlso Not Grid.IsCurrentCellInEditMode Then Grid.BeginEdit(True)
        End Sub

        Public Overrides Sub HideEditor()
            If Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode Then Grid.CancelEdit() : Grid.EndEdit()
        End Sub

        Public Overrides Sub CloseEditor()
            PostEditor()
        End Sub

        Public Overrides Function PostEditor() As Boolean
            If Grid Is Nothing OrElse Not Grid.IsCurrentCellInEditMode Then Return True
            Return Grid.EndEdit()
        End Function

        Public Overrides ReadOnly Property ActiveEditor As Control
            Get
                Return If(Grid Is Nothing, Nothing, Grid.EditingControl)
            End Get
        End Property

        Public Overrides Function GetSelectedRows() As Integer()
            If Grid Is Nothing OrElse Not OptionsSelection.MultiSelect Then Return MyBase.GetSelectedRows()
            Dim r As New SortedSet(Of Integer)
            For Each row As DataGridViewRow In Grid.SelectedRows
                r.Add(row.Index)
            Next
            For Each cell As DataGridViewCell In Grid.SelectedCells
                r.Add(cell.RowIndex)
            Next
            If r.Count = 0 Then Return MyBase.GetSelectedRows()
            Return r.ToArray()
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Grid IsNot Nothing AndAlso IsValidRowHandle(rowHandle) Then Grid.Rows(rowHandle).Selected = True
        End Sub

        Public Sub ClearSelection()
            If Grid IsNot Nothing Then Grid.ClearSelection()
        End Sub

        Friend Sub RaiseRowCellStyle(e As RowCellStyleEventArgs)
            RaiseEvent RowCellStyle(Me, e)
        End Sub

        Friend Sub RaiseCustomDrawCell(e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub

        ''' <summary>RepositoryItemButtonEdit in a cell: raises its ButtonClick with an in-place ButtonEdit holding the cell value.</summary>
        Friend Sub RaiseCellButtonClick(rowHandle As Integer, column As GridColumn)
            Dim ri As Object = column.ColumnEdit
            Dim be As New DevExpress.XtraEditors.ButtonEdit
            be.EditValue = GetRowCellValue(rowHandle, column)
            Dim btn As DevExpress.XtraEditors.Controls.EditorButton = Nothing
            ' The repository item's first button is always passed, whichever button was clicked;
            ' DevExpress reports the button actually pressed.
            If ri.Buttons.Count > 0 Then btn = ri.Buttons(0)
            ri.RaiseButtonClick(be, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btn))
        End Sub

        ' ---- master-detail ----

        ''' <summary>The detail view of a master row: the level's template view bound to the row's child rows.</summary>
        Public Function GetDetailView(rowHandle As Integer, relationIndex As Integer) As BaseView
            ' Returns the shared LevelTemplate itself, rebound to this row's child rows on every
            ' call, rather than a separate clone of the template per master row as DevExpress
            ' creates.
            If GridControl Is Nothing OrElse relationIndex < 0 OrElse relationIndex >= GridControl.LevelTree.Nodes.Count Then Return Nothing
            Dim node = GridControl.LevelTree.Nodes(relationIndex)
            Dim detail = TryCast(node.LevelTemplate, ColumnView)
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            If detail Is Nothing OrElse drv Is Nothing Then Return Nothing
            If node.RelationName = "" OrElse Not drv.Row.Table.ChildRelations.Contains(node.RelationName) Then Return Nothing
            detail.DetailSource = drv.CreateChildView(node.RelationName)
            detail.SetList(detail.DetailSource)
            Return detail
        End Function

        Public Sub SetMasterRowExpanded(rowHandle As Integer, expanded As Boolean)
            If Not IsValidRowHandle(rowHandle) Then Return
            If expanded Then
                ' like AllowExpandEmptyDetails = False: a master row without detail rows does not expand
                Dim detail = TryCast(GetDetailView(rowHandle, 0), ColumnView)
                If detail Is Nothing OrElse detail.RowCount = 0 Then ShowDetailOfFocusedRow() : Return
                _expanded.Add(rowHandle)
                RaiseEvent MasterRowExpanded(Me, New CustomMasterRowEventArgs(rowHandle, 0))
                ShowDetailOfFocusedRow()
            Else
                _expanded.Remove(rowHandle)
                RaiseEvent MasterRowCollapsed(Me, New CustomMasterRowEventArgs(rowHandle, 0))
            End If
        End Sub

        Public Function GetMasterRowExpanded(rowHandle As Integer) As Boolean
            Return _expanded.Contains(rowHandle)
        End Function

        Public Sub CollapseAllDetails()
            _expanded.Clear()
        End Sub

        ''' <summary>The detail grid under the master shows the children of the focused master row.</summary>
        Private Sub ShowDetailOfFocusedRow()
            If GridControl Is Nothing OrElse GridControl.MainView IsNot Me OrElse GridControl.DetailNode Is Nothing Then Return
            If IsValidRowHandle(FocusedRowHandle) Then GetDetailView(FocusedRowHandle, 0)
        End Sub
    End Class

    ''' <summary>The DataGridView that displays a GridView (virtual mode: every value comes from the view).</summary>
    Friend Class ViewGrid
        Inherits DataGridView

        Private ReadOnly _view As GridView
        Friend Syncing As Boolean
        Private _rowEdited As Boolean

        Public Sub New(view As GridView)
            _view = view
            VirtualMode = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AutoGenerateColumns = False
            RowHeadersWidth = 24
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            BackgroundColor = SystemColors.Window
            SelectionMode = DataGridViewSelectionMode.CellSelect
            MultiSelect = False
        End Sub

        Private Function GridCol(index As Integer) As GridColumn
            If index < 0 OrElse index >= Columns.Count Then Return Nothing
            Return TryCast(Columns(index).Tag, GridColumn)
        End Function

        Private Shared Function EditorKind(c As GridColumn) As String
            If c.ColumnEdit Is Nothing Then Return ""
            Return c.ColumnEdit.GetType().Name
        End Function

        ''' <summary>Creates one DataGridView column per visible GridColumn.</summary>
        Friend Sub RebuildColumns()
            Syncing = True
            Try
                If IsCurrentCellInEditMode Then EndEdit()
                Rows.Clear()
                Columns.Clear()
                MultiSelect = _view.OptionsSelection.MultiSelect
                SelectionMode = If(MultiSelect, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
                Me.ReadOnly = Not _view.Editable
                For Each gc In _view.GetVisibleColumns()
                    Dim dc As DataGridViewColumn
                    Select Case EditorKind(gc)
                        Case "RepositoryItemCheckEdit" : dc = New DataGridViewCheckBoxColumn
                        Case "RepositoryItemButtonEdit" : dc = New DataGridViewButtonColumn
                        Case "RepositoryItemPictureEdit" : dc = New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                        Case Else : dc = New DataGridViewTextBoxColumn
                    End Select
                    dc.Tag = gc
                    dc.Name = If(gc.Name <> "", gc.Name, gc.FieldName)
                    dc.HeaderText = gc.GetTextCaption()
                    dc.ToolTipText = gc.ToolTip
                    dc.Width = gc.Width
                    dc.MinimumWidth = Math.Max(2, Math.Min(gc.MinWidth, gc.Width))
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    dc.ReadOnly = Not gc.OptionsColumn.AllowEdit OrElse gc.OptionsColumn.ReadOnly OrElse Not gc.OptionsColumn.AllowFocus
                    dc.Resizable = If(gc.OptionsColumn.FixedWidth, DataGridViewTriState.False, DataGridViewTriState.True)
                    Dim ha = gc.AppearanceHeader.TextOptions.HAlignment
                    If ha = HorzAlignment.Default Then ha = _view.Appearance.HeaderPanel.TextOptions.HAlignment
                    dc.HeaderCell.Style.Alignment = ToAlignment(ha, DataGridViewContentAlignment.MiddleLeft)
                    If gc.AppearanceHeader.Font IsNot Nothing Then dc.HeaderCell.Style.Font = gc.AppearanceHeader.Font
                    If gc.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending Then dc.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                    If gc.SortOrder = DevExpress.Data.ColumnSortOrder.Descending Then dc.HeaderCell.SortGlyphDirection = SortOrder.Descending
                    Columns.Add(dc)
                    If gc.Fixed = FixedStyle.Left Then dc.Frozen = True
                Next
                If _view.Appearance.HeaderPanel.Font IsNot Nothing Then ColumnHeadersDefaultCellStyle.Font = _view.Appearance.HeaderPanel.Font
                ColumnHeadersVisible = _view.OptionsView.ShowColumnHeaders
                RowHeadersVisible = _view.OptionsView.ShowIndicator
                If _view.ColumnPanelRowHeight > 0 Then ColumnHeadersHeight = _view.ColumnPanelRowHeight
                If _view.RowHeight > 0 Then RowTemplate.Height = _view.RowHeight
                Dim anyFrozen = False
                For Each dc As DataGridViewColumn In Columns
                    If dc.Frozen Then anyFrozen = True
                Next
                If _view.OptionsView.ColumnAutoWidth AndAlso Not anyFrozen Then
                    For Each dc As DataGridViewColumn In Columns
                        dc.FillWeight = Math.Max(1, dc.Width)
                    Next
                    AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                Else
                    AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                End If
            Finally
                Syncing = False
            End Try
            SyncRows()
        End Sub

        Private Shared Function ToAlignment(h As HorzAlignment, def As DataGridViewContentAlignment) As DataGridViewContentAlignment
            Select Case h
                Case HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return def
            End Select
        End Function

        ''' <summary>Matches the row count to the view and repaints.</summary>
        Friend Sub SyncRows()
            Dim n = _view.RowCount
            If RowCount <> n AndAlso Columns.Count > 0 Then
                Syncing = True
                Try
                    If IsCurrentCellInEditMode Then EndEdit()
                    If n = 0 Then Rows.Clear() Else RowCount = n
                Finally
                    Syncing = False
                End Try
            End If
            Invalidate()
            SyncCurrentCell()
        End Sub

        ''' <summary>Moves the current cell to the view's focused row and column.</summary>
        Friend Sub SyncCurrentCell()
            Dim h = _view.FocusedRowHandle
            If Columns.Count = 0 OrElse h < 0 OrElse h >= RowCount Then Return
            Dim ci = -1
            Dim fc = _view.FocusedColumn
            For i = 0 To Columns.Count - 1
                If Columns(i).Tag Is fc Then ci = i
            Next
            If ci < 0 Then ci = If(CurrentCell Is Nothing, 0, CurrentCell.ColumnIndex)
            If CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = h AndAlso CurrentCell.ColumnIndex = ci Then Return
            Syncing = True
            Try
                CurrentCell = Rows(h).Cells(ci)
            Catch ex As Exception
            Finally
                Syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If Syncing OrElse CurrentCell Is Nothing Then Return
            _view.SetFocusedColumnCore(GridCol(CurrentCell.ColumnIndex))
            _view.SetFocusedRowCore(CurrentCell.RowIndex, False)
        End Sub

        Private Shared Function IsCheckedValue(gc As GridColumn, v As Object) As Boolean
            If TypeOf v Is Boolean Then Return CBool(v)
            Return CType(gc.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).IsChecked(v)
        End Function

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            Dim gc = GridCol(e.ColumnIndex)
            If gc Is Nothing Then Return
            Dim v = _view.GetRowCellValue(e.RowIndex, gc)
            Select Case EditorKind(gc)
                Case "RepositoryItemCheckEdit" : e.Value = IsCheckedValue(gc, v)
                Case "RepositoryItemButtonEdit" : e.Value = _view.FormatCell(gc, v)
                Case "RepositoryItemPictureEdit"
                    If TypeOf v Is Byte() Then
                        Try
                            e.Value = Image.FromStream(New MemoryStream(CType(v, Byte())))
                        Catch ex As ArgumentException
                            e.Value = Nothing
                        End Try
                    Else
                        e.Value = TryCast(v, Image)
                    End If
                Case Else : e.Value = v
            End Select
            MyBase.OnCellValueNeeded(e)
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            Dim gc = GridCol(e.ColumnIndex)
            If gc Is Nothing OrElse e.RowIndex < 0 Then MyBase.OnCellFormatting(e) : Return
            Dim raw = _view.GetRowCellValue(e.RowIndex, gc)
            If TypeOf Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                e.Value = _view.FormatCell(gc, raw)
                e.FormattingApplied = True
            End If
            Dim app As New AppearanceObject
            app.Assign(gc.AppearanceCell)
            For Each fc In _view.FormatConditions
                If fc.Column Is Nothing OrElse Not (fc.ApplyToRow OrElse fc.Column Is gc) Then Continue For
                If Not fc.Matches(_view.GetRowCellValue(e.RowIndex, fc.Column)) Then Continue For
                If fc.Appearance.BackColor <> Color.Empty Then app.BackColor = fc.Appearance.BackColor
                If fc.Appearance.ForeColor <> Color.Empty Then app.ForeColor = fc.Appearance.ForeColor
                If fc.Appearance.Font IsNot Nothing Then app.Font = fc.Appearance.Font
            Next
            _view.RaiseRowCellStyle(New RowCellStyleEventArgs(e.RowIndex, gc, app, raw))
            ' Only BackColor (with alpha forced to 255), ForeColor, Font and horizontal alignment
            ' reach the cell; other appearance settings that DevExpress honours have no effect
            ' here.
            If app.BackColor <> Color.Empty Then e.CellStyle.BackColor = Color.FromArgb(255, app.BackColor)
            If app.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = app.ForeColor
            If app.Font IsNot Nothing Then e.CellStyle.Font = app.Font
            Dim numeric = raw IsNot Nothing AndAlso (TypeOf raw Is Decimal OrElse TypeOf raw Is Double OrElse TypeOf raw Is Integer OrElse TypeOf raw Is Single OrElse TypeOf raw Is Long)
            e.CellStyle.Alignment = ToAlignment(app.TextOptions.HAlignment, If(numeric, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft))
            MyBase.OnCellFormatting(e)
        End Sub

        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            Dim gc = GridCol(e.ColumnIndex)
            If gc IsNot Nothing AndAlso e.RowIndex >= 0 Then
                Dim app As New AppearanceObject
                ' The appearance handed to CustomDrawCell handlers is a fresh object that is never
                ' applied; changes take effect only if the handler paints the cell and sets
                ' Handled, whereas DevExpress draws with the modified appearance.
                Dim a As New RowCellCustomDrawEventArgs(e.RowIndex, gc, e.Value, Convert.ToString(e.FormattedValue), app, e.Graphics, e.CellBounds)
                _view.RaiseCustomDrawCell(a)
                If a.Handled Then e.Handled = True : Return
            End If
            MyBase.OnCellPainting(e)
        End Sub

        Protected Overrides Sub OnCellParsing(e As DataGridViewCellParsingEventArgs)
            MyBase.OnCellParsing(e)
            e.ParsingApplied = True
        End Sub

        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If Not IsCurrentCellInEditMode OrElse Not IsCurrentCellDirty Then Return
            Dim ok As Boolean, err As String = ""
            _view.ValidateEditorValue(e.FormattedValue, ok, err)
            If Not ok Then
                e.Cancel = True
                MessageBox.Show(If(String.IsNullOrEmpty(err), "Invalid value", err), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            MyBase.OnCellValuePushed(e)
            Dim gc = GridCol(e.ColumnIndex)
            If gc Is Nothing Then Return
            Dim v As Object = e.Value
            Dim ri As Object = gc.ColumnEdit
            Select Case EditorKind(gc)
                Case "RepositoryItemCheckEdit"
                    Dim isOn = TypeOf v Is Boolean AndAlso CBool(v)
                    Dim dr = _view.GetDataRow(e.RowIndex)
                    Dim boolField = dr IsNot Nothing AndAlso dr.Table.Columns.Contains(gc.FieldName) AndAlso dr.Table.Columns(gc.FieldName).DataType Is GetType(Boolean)
                    If boolField OrElse TypeOf _view.GetRowCellValue(e.RowIndex, gc) Is Boolean Then
                        v = isOn
                    Else
                        v = ri.ValueFor(isOn)
                    End If
                Case "RepositoryItemLookUpEdit", "RepositoryItemGridLookUpEdit"
                    v = ColumnView.LookupValue(ri.DataSource, CStr(ri.ValueMember), CStr(ri.DisplayMember), Convert.ToString(v))
                Case "RepositoryItemButtonEdit", "RepositoryItemPictureEdit"
                    Return
            End Select
            Try
                _view.PushEditedValue(e.RowIndex, gc, v)
                _rowEdited = True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            Dim gc = GridCol(e.ColumnIndex)
            If gc IsNot Nothing AndAlso gc.ColumnEdit IsNot Nothing AndAlso gc.ColumnEdit.ReadOnly Then e.Cancel = True : Return
            If Not _view.RaiseShowingEditor() Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            Dim tb = TryCast(e.Control, TextBox)
            Dim gc = GridCol(CurrentCell.ColumnIndex)
            If tb IsNot Nothing AndAlso gc IsNot Nothing Then
                Dim items As New AutoCompleteStringCollection
                Dim ri As Object = gc.ColumnEdit
                Select Case EditorKind(gc)
                    Case "RepositoryItemComboBox"
                        For Each it In ri.Items
                            items.Add(Convert.ToString(it))
                        Next
                    Case "RepositoryItemLookUpEdit", "RepositoryItemGridLookUpEdit"
                        Dim l = XGC.ResolveList(ri.DataSource, "")
                        If l IsNot Nothing Then
                            For Each it In l
                                items.Add(Convert.ToString(ColumnView.ReadField(it, CStr(ri.DisplayMember))))
                            Next
                        End If
                End Select
                If items.Count > 0 Then
                    tb.AutoCompleteCustomSource = items
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                Else
                    tb.AutoCompleteMode = AutoCompleteMode.None
                End If
            End If
            _view.RaiseShownEditor()
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            _view.RaiseHiddenEditor()
        End Sub

        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell Then CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            Dim gc = GridCol(e.ColumnIndex)
            If gc IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso EditorKind(gc) = "RepositoryItemButtonEdit" Then _view.RaiseCellButtonClick(e.RowIndex, gc)
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            Dim gc = GridCol(e.ColumnIndex)
            If gc Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            Dim allowed = If(gc.OptionsColumn.AllowSort = DefaultBoolean.Default, _view.OptionsCustomization.AllowSort, gc.OptionsColumn.AllowSort = DefaultBoolean.True)
            If Not allowed Then Return
            If IsCurrentCellInEditMode Then EndEdit()
            _view.SortByColumn(gc)
            ' All other sort glyphs are cleared, so at most one column shows a glyph, while
            ' DevExpress keeps several sorted columns when headers are Shift-clicked.
            For Each dc As DataGridViewColumn In Columns
                dc.HeaderCell.SortGlyphDirection = SortOrder.None
            Next
            Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = If(gc.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.Ascending)
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            _view.InvalidateDecorations()
        End Sub

        Protected Overrides Sub OnScroll(e As ScrollEventArgs)
            MyBase.OnScroll(e)
            _view.InvalidateDecorations()
        End Sub

        Protected Overrides Sub OnRowValidating(e As DataGridViewCellCancelEventArgs)
            MyBase.OnRowValidating(e)
            If Not _rowEdited OrElse Syncing Then Return
            _rowEdited = False
            Dim err As String = ""
            ' A refused row gets an OK-only message box and stays current; DevExpress's default
            ' instead asks whether to correct the value and discards the row's changes on No.
            If Not _view.RaiseValidateRow(e.RowIndex, err) Then
                e.Cancel = True
                MessageBox.Show(If(String.IsNullOrEmpty(err), "Invalid row", err), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        ' The row is left: a new row still pending goes into the table (refused, it stays pending and the error is shown).
        Protected Overrides Sub OnRowLeave(e As DataGridViewCellEventArgs)
            MyBase.OnRowLeave(e)
            If Not Syncing Then _view.EndNewRow()
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If _view.GridControl IsNot Nothing Then _view.GridControl.FocusedView = _view
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _view.RaiseClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            _view.RaiseDoubleClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyData = Keys.Enter Then
                If ProcessEnter() Then e.Handled = True : Return
                MyBase.OnKeyDown(e)
                Return
            End If
            _view.RaiseKeyDown(e)
            If e.Handled Then Return
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso ProcessEnter() Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>Enter: commit an open editor, let the view's KeyDown see the key, then (EnterMoveNextColumn) move to
        ''' the next column. False leaves the key to the DataGridView (move down).</summary>
        Private Function ProcessEnter() As Boolean
            If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return True
            Dim e As New KeyEventArgs(Keys.Enter)
            _view.RaiseKeyDown(e)
            If e.Handled Then Return True
            If _view.OptionsNavigation.EnterMoveNextColumn Then MoveNextColumn() : Return True
            Return False
        End Function

        Private Sub MoveNextColumn()
            If CurrentCell Is Nothing Then Return
            Dim c = CurrentCell.ColumnIndex + 1, r = CurrentCell.RowIndex
            While c < Columns.Count AndAlso Columns(c).ReadOnly
                c += 1
            End While
            If c >= Columns.Count Then
                If r >= RowCount - 1 Then Return
                c = 0 : r += 1
            End If
            Try
                CurrentCell = Rows(r).Cells(c)
            Catch ex As InvalidOperationException
            End Try
        End Sub
    End Class

    ''' <summary>The footer under a view's grid: each column's summary text under that column.</summary>
    Friend Class FooterPanel
        Inherits Control
        Private ReadOnly _view As GridView

        Public Sub New(view As GridView)
            _view = view
            DoubleBuffered = True
            BackColor = SystemColors.Control
            Visible = view.OptionsView.ShowFooter
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = _view.Grid
            If g Is Nothing Then Return
            For i = 0 To g.Columns.Count - 1
                Dim gc = TryCast(g.Columns(i).Tag, GridColumn)
                If gc Is Nothing OrElse gc.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.None Then Continue For
                Dim r = g.GetColumnDisplayRectangle(i, False)
                If r.Width <= 0 Then Continue For
                Dim box As New Rectangle(r.X, 2, r.Width, Height - 4)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
                TextRenderer.DrawText(e.Graphics, gc.SummaryText, Font, box, ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
    End Class

End Namespace
