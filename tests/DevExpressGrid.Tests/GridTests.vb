' Tests of the DevExpress grid stand-in (stubs/DevExpress/Grid): row handles under sorting, footer sums, .xls export.
Imports System.Data
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class GridTests

    ''' <summary>
    ''' Builds a grid over table "Table1" of a DataSet, with rows in ID order 3, 1, 2 so that any
    ''' sort reorders them. Columns are added between BeginInit and EndInit, and the view is handed
    ''' back through ByRef.
    ''' </summary>
    Private Shared Function MakeGrid(ByRef view As GridView) As GridControl
        Dim t As New DataTable("Table1")
        t.Columns.Add("ID", GetType(Integer))
        t.Columns.Add("NAME", GetType(String))
        t.Columns.Add("QTY", GetType(Decimal))
        t.Columns.Add("NOTE", GetType(String))
        t.Rows.Add(3, "c", 1.5D, "x")
        t.Rows.Add(1, "a", 2D, "y")
        t.Rows.Add(2, "b", 2.5D, "z")
        Dim ds As New DataSet
        ds.Tables.Add(t)
        view = New GridView
        Dim grid As New GridControl
        CType(grid, System.ComponentModel.ISupportInitialize).BeginInit()
        grid.DataSource = ds
        grid.DataMember = "Table1"
        grid.MainView = view
        view.GridControl = grid
        Dim cols As New List(Of GridColumn)
        For Each f In {"ID", "NAME", "QTY", "NOTE"}
            ' VisibleIndex takes cols.Count before the add, so ID, NAME and QTY get 0, 1 and 2.
            ' NOTE is hidden with -1 and so stays out of the export.
            cols.Add(New GridColumn With {.FieldName = f, .Caption = "Cap " & f, .Visible = f <> "NOTE", .VisibleIndex = If(f = "NOTE", -1, cols.Count)})
        Next
        view.Columns.AddRange(cols.ToArray())
        CType(grid, System.ComponentModel.ISupportInitialize).EndInit()
        Return grid
    End Function

    <Fact>
    Public Sub RowHandleFollowsSortAndMapsToSameDataRow()
        Dim view As GridView = Nothing
        Dim grid = MakeGrid(view)
        Dim table = CType(grid.DataSource, DataSet).Tables("Table1")
        ' Unsorted, handle 1 is the second table row, ID 1.
        view.FocusedRowHandle = 1
        Dim focusedRow = view.GetDataRow(view.FocusedRowHandle)
        Assert.Equal(1, CInt(focusedRow("ID")))

        ' Sorted descending by ID, the handles show 3, 2, 1, so the focused row with ID 1 moves
        ' from handle 1 to handle 2.
        view.Columns("ID").SortOrder = ColumnSortOrder.Descending

        Assert.Equal(3, CInt(view.GetRowCellValue(0, "ID")))
        Assert.Equal(2, CInt(view.GetRowCellValue(1, "ID")))
        ' the focused handle moved with its data row
        Assert.Same(focusedRow, view.GetDataRow(view.FocusedRowHandle))
        Assert.Equal(2, view.FocusedRowHandle)
        ' For every handle, GetDataSourceRowIndex maps it to its table row and GetRowHandle maps
        ' that index back.
        For h = 0 To view.RowCount - 1
            Assert.Same(view.GetDataRow(h), table.Rows(view.GetDataSourceRowIndex(h)))
            Assert.Equal(h, view.GetRowHandle(view.GetDataSourceRowIndex(h)))
        Next
        Assert.Equal(1, view.GetDataSourceRowIndex(view.FocusedRowHandle))
        Assert.Equal("a", view.GetFocusedRowCellValue("NAME"))
    End Sub

    <Fact>
    Public Sub FooterSumFollowsEdits()
        Dim view As GridView = Nothing
        Dim grid = MakeGrid(view)
        Dim qty = view.Columns("QTY")
        ' 1.5 + 2 + 2.5 = 6.
        qty.SummaryItem.SummaryType = SummaryItemType.Sum
        qty.SummaryItem.DisplayFormat = "{0:n2}"
        Assert.Equal(6D, CDec(qty.SummaryItem.SummaryValue))

        Dim changed As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs = Nothing
        AddHandler view.CellValueChanged, Sub(s, e) changed = e
        view.FocusedRowHandle = 0
        ' Handle 0 is the row with ID 3 (1.5). The Integer 1000 is stored as a Decimal, so the sum
        ' becomes 1000 + 2 + 2.5 = 1004.5, and CellValueChanged reports the QTY column.
        view.SetFocusedRowCellValue(qty, 1000)
        Assert.Equal(1000D, CDec(view.GetFocusedRowCellValue("QTY")))
        Assert.Same(qty, changed.Column)
        Assert.Equal(1004.5D, CDec(qty.SummaryItem.SummaryValue))
        ' SummaryText applies DisplayFormat "{0:n2}" under the current culture, so the expected
        ' text is built the same way rather than written out.
        Assert.Equal((1004.5D).ToString("n2"), qty.SummaryText)

        ' an edit straight into the table counts as well
        CType(grid.DataSource, DataSet).Tables("Table1").Rows(2)("QTY") = 0D
        ' Table row 2 is ID 2 (2.5), now 0, so the sum is 1000 + 2 + 0 = 1002 without any grid
        ' edit.
        Assert.Equal(1002D, CDec(qty.SummaryItem.SummaryValue))
    End Sub

    ' A row appended stays out of the table while it is filled, and joins it when the user moves to another row.
    <Fact>
    Public Sub AppendedRowJoinsTableWhenLeft()
        Dim view As GridView = Nothing
        Dim grid = MakeGrid(view)
        Dim table = CType(grid.DataSource, DataSet).Tables("Table1")
        ' NAME may not be null, so the new row cannot join the table until NAME is set.
        table.Columns("NAME").AllowDBNull = False
        ' The grid sits on a shown form, so its inner cell control exists and can move its current
        ' cell.
        Using f As New Form
            f.Controls.Add(grid)
            f.Show()
            view.AddNewRow()
            view.SetFocusedRowCellValue("NAME", "d")
            ' The view already counts the new row while the table still has three.
            Assert.Equal({4, 3}, {view.RowCount, table.Rows.Count})
            ' Moving the inner DataGridView's current cell to row 0 leaves the new row, as a
            ' user's click does, and that commits it as table row 3.
            Dim cells = grid.Controls(0).Controls.OfType(Of DataGridView)().Single()
            cells.CurrentCell = cells.Rows(0).Cells(0)
            Assert.Equal({4, 4}, {view.RowCount, table.Rows.Count})
            Assert.Equal("d", table.Rows(3)("NAME"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportToXlsWritesWorkbookNpoiReads()
        Dim view As GridView = Nothing
        Dim grid = MakeGrid(view)
        ' Ascending by NAME puts a, b, c in sheet rows 1 to 3, under header row 0.
        view.Columns("NAME").SortOrder = ColumnSortOrder.Ascending
        ' A unique temp file name keeps runs apart, and Finally deletes the file even when an
        ' assertion fails.
        Dim path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "dxgrid-" & Guid.NewGuid().ToString("N") & ".xls")
        Try
            grid.ExportToXls(path)
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                Dim wb As New HSSFWorkbook(fs)
                Dim sh = wb.GetSheetAt(0)
                Assert.Equal("Cap ID", sh.GetRow(0).GetCell(0).StringCellValue)
                Assert.Equal("Cap QTY", sh.GetRow(0).GetCell(2).StringCellValue)
                ' NOTE is hidden, so the header has no fourth cell.
                Assert.Null(sh.GetRow(0).GetCell(3))
                ' LastRowNum is zero-based: the header plus three rows gives 3.
                Assert.Equal(3, sh.LastRowNum)
                Assert.Equal("a", sh.GetRow(1).GetCell(1).StringCellValue)
                ' ID and QTY are written as numbers: row 1 is "a" with ID 1, and row 2 is "b" with
                ' QTY 2.5.
                Assert.Equal(1.0, sh.GetRow(1).GetCell(0).NumericCellValue)
                Assert.Equal(2.5, sh.GetRow(2).GetCell(2).NumericCellValue)
            End Using
        Finally
            File.Delete(path)
        End Try
    End Sub

End Class
