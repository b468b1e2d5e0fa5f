' Supports a form whose grids show packs as master rows with their coils as detail rows. It
' provides helpers to expand every master row, find a column's largest value, renumber rows and
' sum a column. When a master row in GridView1 or GridView2 is expanded, its handler focuses the
' new detail view and reads the focused row's PACK_NO. It then totals COIL_QTY and COIL_WT for
' that pack over DataTable1 or DataTable2. It writes both totals into the matching non-deleted
' rows of DataTable_RemainMat or DataTable_FG.
Imports System.Data.SqlClient
Imports DataMatrix.net

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    Public Sub ExpandAllRows(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView)
        ' BeginUpdate holds off redrawing while every row expands, and the Finally block makes
        ' sure EndUpdate runs even if an expand throws, so the view is not left locked.
        View.BeginUpdate()
        Try
            Dim count As Integer = View.DataRowCount
            Dim i As Integer
            ' With zero data rows the loop body never runs.
            For i = 0 To count - 1
                View.SetMasterRowExpanded(i, True)
            Next
        Finally
            View.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' Starts at 0, so an empty table or one with only non-positive values returns 0. With values
    ''' 3, 7 and 5 it returns 7.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim nCurrItemAdded As Integer = 0

        Dim DTRow As DataRow
        For Each DTRow In DT.Rows
            ' Val reads only a leading number, so text that is not numeric counts as 0.
            If nCurrItemAdded < Val(DTRow(ItemColName)) Then
                nCurrItemAdded = Val(DTRow(ItemColName))
            End If
        Next

        Return nCurrItemAdded
    End Function
    ''' <summary>
    ''' Overwrites the column with 1-based positions in Rows order, so items 4, 9 and 2 become 1, 2
    ''' and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer

        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim nCurrItemAdded As Decimal = 0.0

        Dim DTRow As DataRow
        For Each DTRow In DT.Rows
            ' ToString turns DBNull into an empty string, which Val reads as 0. So "1.5", "2.25"
            ' and a null add up to 3.75.
            nCurrItemAdded = nCurrItemAdded + Val(DTRow(ItemColName).ToString)
        Next

        Return nCurrItemAdded
    End Function

    Private Sub GridView1_MasterRowExpanded(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles GridView1.MasterRowExpanded
        ' The expanded row's detail view is fetched and focused so that its FocusedRowHandle
        ' identifies the pack to total.
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetDetailView(e.RowHandle, e.RelationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
        GridControl_MAT.FocusedView = gridView
        Dim row As DataRow = gridView.GetDataRow(gridView.FocusedRowHandle)
        Dim nTotalCoilInPack As Integer = 0
        Dim nTotalWeightInPack As Decimal
        For Each RemainMat_row_edit As DataRow In Me.DataTable1.Rows
            If RemainMat_row_edit("PACK_NO").ToString = row("PACK_NO").ToString Then
                ' Two coil rows in the same pack with COIL_QTY 1 and 2 give a pack total of 3.
                nTotalCoilInPack = nTotalCoilInPack + Val(RemainMat_row_edit("COIL_QTY").ToString)
            End If
        Next
        For Each Pack_row As DataRow In DataTable_RemainMat.Rows
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If Pack_row.RowState <> DataRowState.Deleted Then
                ' Pack rows in this table are matched on PALLETE_NO against the detail row's
                ' PACK_NO.
                If Pack_row("PALLETE_NO").ToString = row("PACK_NO") Then
                    Pack_row("TOTAL_QTY") = nTotalCoilInPack
                End If
            End If
        Next

        nTotalWeightInPack = 0.0
        ' A second pass over the same rows sums weight instead of quantity.
        For Each RemainMat_row_edit As DataRow In Me.DataTable1.Rows
            If RemainMat_row_edit("PACK_NO").ToString = row("PACK_NO").ToString Then
                nTotalWeightInPack = nTotalWeightInPack + Val(RemainMat_row_edit("COIL_WT").ToString)
            End If
        Next

        For Each Pack_row As DataRow In DataTable_RemainMat.Rows
            If Pack_row.RowState <> DataRowState.Deleted Then
                If Pack_row("PALLETE_NO").ToString = row("PACK_NO") Then
                    Pack_row("TOTAL_WT") = nTotalWeightInPack
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Mirrors the GridView1 handler for the other grid. It totals DataTable2 and matches
    ''' DataTable_FG on its own PACK_NO column.
    ''' </summary>
    Private Sub GridView2_MasterRowExpanded(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles GridView2.MasterRowExpanded
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetDetailView(e.RowHandle, e.RelationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
        GridControl_FG.FocusedView = gridView
        Dim row As DataRow = gridView.GetDataRow(gridView.FocusedRowHandle)
        Dim nTotalCoilInPack As Integer = 0
        Dim nTotalWeightInPack As Decimal
        For Each RemainMat_row_edit As DataRow In Me.DataTable2.Rows
            If RemainMat_row_edit("PACK_NO").ToString = row("PACK_NO").ToString Then
                nTotalCoilInPack = nTotalCoilInPack + Val(RemainMat_row_edit("COIL_QTY").ToString)
            End If
        Next
        For Each Pack_row As DataRow In DataTable_FG.Rows
            If Pack_row.RowState <> DataRowState.Deleted Then
                If Pack_row("PACK_NO").ToString = row("PACK_NO") Then
                    Pack_row("TOTAL_QTY") = nTotalCoilInPack
                End If
            End If
        Next

        nTotalWeightInPack = 0.0
        For Each RemainMat_row_edit As DataRow In Me.DataTable2.Rows
            If RemainMat_row_edit("PACK_NO").ToString = row("PACK_NO").ToString Then
                nTotalWeightInPack = nTotalWeightInPack + Val(RemainMat_row_edit("COIL_WT").ToString)
            End If
        Next

        For Each Pack_row As DataRow In DataTable_FG.Rows
            If Pack_row.RowState <> DataRowState.Deleted Then
                If Pack_row("PACK_NO").ToString = row("PACK_NO") Then
                    Pack_row("TOTAL_WT") = nTotalWeightInPack
                End If
            End If
        Next

    End Sub

End Class
