' Provides helpers for a master-detail grid form: expanding every master row, taking the maximum
' or sum of a numeric column, renumbering a column, and refreshing pack totals when a master row
' expands. The expand handler sums DataTable2 rows into the DataTable1 rows that share its
' PACK_NO.
Imports Crystal_Report
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Net.NetworkInformation
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Runtime.InteropServices
Imports DataMatrix

Partial Public Class CSPAR2
    Inherits System.Windows.Forms.Form

    Public Sub ExpandAllRows(ByVal View As GridView)
        ' EndUpdate sits in Finally, so redrawing resumes even if an expand throws.
        View.BeginUpdate()

        Try
            Dim itemMaxCount As Integer
            Dim i As Integer

            itemMaxCount = View.DataRowCount

            ' Each index is passed as a row handle; with zero rows the loop never runs.
            For i = 0 To itemMaxCount - 1
                View.SetMasterRowExpanded(i, True)
            Next

        Finally
            View.EndUpdate()
        End Try

    End Sub

    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Row As DataRow
        Dim RetVal As Integer
        Dim ItemValue As Integer

        ' Starting at zero means an empty table, or one with only negative values, returns 0. Val
        ' reads the leading number, so 3, "7a" and 5 give 7.
        RetVal = 0

        For Each Row In DT.Rows
            If (RetVal < Val(Row.Item(ItemColName))) Then
                RetVal = Val(Row.Item(ItemColName))
            End If

        Next

        Return RetVal
    End Function

    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer


        ' Overwrites the column with 1..Count in current row order, so 4, 9, 12 become 1, 2, 3.
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim Row As DataRow
        Dim RetVal As Decimal
        Dim ItemValue As Integer

        RetVal = 0

        For Each Row In DT.Rows
            ' Non-numeric text counts as zero in the sum.
            RetVal = Convert.ToDouble(RetVal) + Val(Row.Item(ItemColName).ToString)
        Next

        Return RetVal
    End Function

    Private Sub GridView1_MasterRowExpanded(ByVal sender As Object, ByVal e As CustomMasterRowEventArgs) Handles GridView1.MasterRowExpanded
        Dim View As GridView = CType(CType(sender, GridView).GetDetailView(e.RowHandle, e.RelationIndex), GridView)
        GridControl1.FocusedView = View
        ' The source row is the detail view's focused row, not e.RowHandle.
        Dim MasterRow As DataRow = View.GetDataRow(View.FocusedRowHandle)
        Dim SumQty As Integer
        Dim row2 As DataRow
        Dim CalDR As DataRow
        Dim row1 As DataRow
        Dim SumWt As Decimal


        SumQty = 0
        ' Deleted rows are skipped because reading their items throws.
        For Each row1 In DataTable2.Rows
            If row1.RowState <> DataRowState.Deleted AndAlso row1.Item("PACK_NO").ToString = MasterRow.Item("PACK_NO").ToString Then
                SumQty = SumQty + Val(row1.Item("COIL_QTY").ToString)
            End If
        Next
        ' Every live DataTable1 row with this PACK_NO gets the total, e.g. coil quantities 2 and 3
        ' give 5.
        For Each CalDR In DataTable1.Rows
            If Not (CalDR.RowState = DataRowState.Deleted) Then
                If CalDR.Item("PACK_NO").ToString = MasterRow.Item("PACK_NO") Then
                    CalDR.Item("TOTAL_QTY") = SumQty
                End If
            End If
        Next

        ' Weight is summed as Decimal, so fractional weights are kept.
        SumWt = 0
        For Each row2 In DataTable2.Rows
            If row2.RowState <> DataRowState.Deleted AndAlso row2.Item("PACK_NO").ToString = MasterRow.Item("PACK_NO").ToString Then
                SumWt = SumWt + Val(row2.Item("COIL_WT").ToString)
            End If
        Next
        For Each CalDR In DataTable1.Rows
            If Not (CalDR.RowState = DataRowState.Deleted) Then
                If CalDR.Item("PACK_NO").ToString = MasterRow.Item("PACK_NO") Then
                    CalDR.Item("TOTAL_WT") = SumWt
                End If
            End If
        Next
    End Sub

End Class
