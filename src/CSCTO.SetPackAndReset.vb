' Builds packing rows from the item selected in the first grid and lets the user edit or discard
' them. The pack button reads the selected item from the slit, cut or reroll table named by the
' job-type text box. It splits the item's delivered pieces into the number of packs on one spinner
' and any surplus pieces into the number on the keep spinner, then appends one row per pack to
' DataTable_Packing, which the second grid edits. Editing a row's QTY there recomputes its weight,
' moving focus in the first grid shows the keep spinner only where surplus exists, and reset
' empties the packing table.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors

Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three job-type branches share one split scheme, and a job type matching none of them
    ''' adds nothing. Slit and cut both copy TEMP_MAT_NO into PACK_NO and may add keep rows, and
    ''' only slit copies ID and OD. Reroll leaves PACK_NO null and adds no keep rows.
    ''' </summary>
    Private Sub BtnSetPack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetPack.Click
        If TbxJobType.Text.Trim = "Slit" Then
            ' GetSelectedRows(0) takes the first selected row handle, and GetDataSourceRowIndex
            ' maps it to the table row, so grid sorting does not change which item is read.
            Dim _tmpDataRow As DataRow = DataTable_SlitItem.Rows(GridView1.GetDataSourceRowIndex(GridView1.GetSelectedRows(0)))
            Dim _DeliPc As Integer = Val(_tmpDataRow("DELI_PC"))
            ' Pieces gained beyond the delivered count; these fill the keep-to-stock packs.
            Dim _KeepPc As Integer = Val(_tmpDataRow("GAIN_PC")) - _DeliPc
            '--------------- PACK ------------------------
            Dim _CalQty As Integer = _DeliPc \ SpnPack.EditValue
            ' Every pack but the last gets the floor share and the last takes the remainder, so
            ' the packs always sum to the delivered count; 10 pieces in 3 packs gives 3, 3 and 4.
            Dim _LastQty As Integer = _DeliPc - (_CalQty * (SpnPack.EditValue - 1))
            '--------------- KEEP ------------------------
            Dim _CalKeepQty As Integer = _KeepPc \ SpnKeepPack.EditValue
            ' Same split for surplus pieces: 5 pieces in 2 keep packs gives 5 \ 2 = 2 for the
            ' first and 5 - 2 = 3 for the last.
            Dim _LastKeepQty As Integer = _KeepPc - (_CalKeepQty * (SpnKeepPack.EditValue - 1))
            '---------------------------------------------
            Dim _PcWt As Decimal = IIf(_DeliPc = 0, 0, Val(_tmpDataRow("DELI_WT")) / _DeliPc)
            '---------------------------------------------
            For _RowIndex As Integer = 1 To SpnPack.EditValue
                Dim _newRow As DataRow = DataTable_Packing.NewRow
                ' Each row is added before the next iteration, so the next FindMaxItem call sees
                ' it and ITEM numbers keep rising across both delivery and keep rows.
                _newRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
                _newRow("PACK_NO") = _tmpDataRow("TEMP_MAT_NO")
                _newRow("RESULT_TYPE") = _tmpDataRow("RESULT_TYPE")
                _newRow("CUST_PO_NO") = _tmpDataRow("CUST_PO_NO")
                _newRow("PART_CODE") = _tmpDataRow("PART_CODE")
                _newRow("SIZE") = _tmpDataRow("SIZE")
                _newRow("ID") = _tmpDataRow("ID")
                _newRow("OD") = _tmpDataRow("OD")
                ' Only the final pack carries the remainder quantity.
                _newRow("QTY") = IIf(_RowIndex = SpnPack.EditValue, _LastQty, _CalQty)
                _newRow("PC_WT") = Decimal.Round(_PcWt, 3)
                ' WT uses the unrounded per-piece weight, not the stored PC_WT: with 10 kg over 3
                ' pieces, PC_WT is 3.333 but a 3-piece pack gets WT 10.000 rather than 9.999. When
                ' DELI_PC is zero the per-piece weight is zero, so every weight is zero.
                _newRow("WT") = Decimal.Round(CDec(_PcWt * Val(_newRow("QTY"))), 3)
                ' REMARK starts empty; PACK_TYPE stays null unless a pack style is chosen, in
                ' which case the lookup's PACK_TYPE column is stored.
                _newRow("REMARK") = DBNull.Value
                '---------------------------------------------------------
                _newRow("PACK_TYPE") = IIf(LuePackStyle.Text.Trim = "", DBNull.Value, LuePackStyle.GetColumnValue("PACK_TYPE"))
                '---------------------------------------------------------
                DataTable_Packing.Rows.Add(_newRow)
            Next

            ' Keep rows are added whenever gained and delivered counts differ, using the keep
            ' spinner's value even while the focus handler hides it. Their weights use the same
            ' per-piece weight derived from the delivered weight.
            If _tmpDataRow("GAIN_PC") <> _tmpDataRow("DELI_PC") Then
                For _RowIndex As Integer = 1 To SpnKeepPack.EditValue
                    Dim _newRow As DataRow = DataTable_Packing.NewRow
                    _newRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
                    _newRow("PACK_NO") = _tmpDataRow("TEMP_MAT_NO")
                    ' Surplus rows are tagged keep-to-stock and carry no customer PO.
                    _newRow("RESULT_TYPE") = "Keep to Stock"
                    _newRow("CUST_PO_NO") = DBNull.Value
                    _newRow("PART_CODE") = _tmpDataRow("PART_CODE")
                    _newRow("SIZE") = _tmpDataRow("SIZE")
                    _newRow("ID") = _tmpDataRow("ID")
                    _newRow("OD") = _tmpDataRow("OD")
                    ' The remainder goes to the last keep pack, as with delivery packs.
                    _newRow("QTY") = IIf(_RowIndex = SpnKeepPack.EditValue, _LastKeepQty, _CalKeepQty)
                    _newRow("PC_WT") = Decimal.Round(_PcWt, 3)
                    _newRow("WT") = Decimal.Round(CDec(_PcWt * Val(_newRow("QTY"))), 3)
                    _newRow("REMARK") = DBNull.Value
                    '---------------------------------------------------------
                    _newRow("PACK_TYPE") = IIf(LuePackStyle.Text.Trim = "", DBNull.Value, LuePackStyle.GetColumnValue("PACK_TYPE"))
                    '---------------------------------------------------------
                    DataTable_Packing.Rows.Add(_newRow)
                Next
            End If
        ElseIf TbxJobType.Text.Trim = "Cut" Then
            ' Mirrors the slit branch but reads DataTable_CutItem and does not copy ID or OD.
            Dim _tmpDataRow As DataRow = DataTable_CutItem.Rows(GridView1.GetDataSourceRowIndex(GridView1.GetSelectedRows(0)))
            Dim _DeliPc As Integer = Val(_tmpDataRow("DELI_PC"))
            Dim _KeepPc As Integer = Val(_tmpDataRow("GAIN_PC")) - _DeliPc
            '--------------- PACK ------------------------
            Dim _CalQty As Integer = _DeliPc \ SpnPack.EditValue
            Dim _LastQty As Integer = _DeliPc - (_CalQty * (SpnPack.EditValue - 1))
            '--------------- KEEP ------------------------
            Dim _CalKeepQty As Integer = _KeepPc \ SpnKeepPack.EditValue
            Dim _LastKeepQty As Integer = _KeepPc - (_CalKeepQty * (SpnKeepPack.EditValue - 1))
            '---------------------------------------------
            Dim _PcWt As Decimal = IIf(_DeliPc = 0, 0, Val(_tmpDataRow("DELI_WT")) / _DeliPc)
            '---------------------------------------------
            For _RowIndex As Integer = 1 To SpnPack.EditValue
                Dim _newRow As DataRow = DataTable_Packing.NewRow
                _newRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
                _newRow("PACK_NO") = _tmpDataRow("TEMP_MAT_NO")
                _newRow("RESULT_TYPE") = _tmpDataRow("RESULT_TYPE")
                _newRow("CUST_PO_NO") = _tmpDataRow("CUST_PO_NO")
                _newRow("PART_CODE") = _tmpDataRow("PART_CODE")
                _newRow("SIZE") = _tmpDataRow("SIZE")
                _newRow("QTY") = IIf(_RowIndex = SpnPack.EditValue, _LastQty, _CalQty)
                _newRow("PC_WT") = Decimal.Round(_PcWt, 3)
                _newRow("WT") = Decimal.Round(CDec(_PcWt * Val(_newRow("QTY"))), 3)
                _newRow("REMARK") = DBNull.Value
                '---------------------------------------------------------
                _newRow("PACK_TYPE") = IIf(LuePackStyle.Text.Trim = "", DBNull.Value, LuePackStyle.GetColumnValue("PACK_TYPE"))
                '---------------------------------------------------------
                DataTable_Packing.Rows.Add(_newRow)
            Next

            If _tmpDataRow("GAIN_PC") <> _tmpDataRow("DELI_PC") Then
                For _RowIndex As Integer = 1 To SpnKeepPack.EditValue
                    Dim _newRow As DataRow = DataTable_Packing.NewRow
                    _newRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
                    _newRow("PACK_NO") = _tmpDataRow("TEMP_MAT_NO")
                    _newRow("RESULT_TYPE") = "Keep to Stock"
                    _newRow("CUST_PO_NO") = DBNull.Value
                    _newRow("PART_CODE") = _tmpDataRow("PART_CODE")
                    _newRow("SIZE") = _tmpDataRow("SIZE")
                    _newRow("QTY") = IIf(_RowIndex = SpnKeepPack.EditValue, _LastKeepQty, _CalKeepQty)
                    _newRow("PC_WT") = Decimal.Round(_PcWt, 3)
                    _newRow("WT") = Decimal.Round(CDec(_PcWt * Val(_newRow("QTY"))), 3)
                    _newRow("REMARK") = DBNull.Value
                    '---------------------------------------------------------
                    _newRow("PACK_TYPE") = IIf(LuePackStyle.Text.Trim = "", DBNull.Value, LuePackStyle.GetColumnValue("PACK_TYPE"))
                    '---------------------------------------------------------
                    DataTable_Packing.Rows.Add(_newRow)
                Next
            End If
        ElseIf TbxJobType.Text.Trim = "Reroll" Then
            ' Reads DataTable_RerollItem and builds delivery packs only.
            Dim _tmpDataRow As DataRow = DataTable_RerollItem.Rows(GridView1.GetDataSourceRowIndex(GridView1.GetSelectedRows(0)))
            Dim _DeliPc As Integer = Val(_tmpDataRow("DELI_PC"))
            Dim _KeepPc As Integer = Val(_tmpDataRow("GAIN_PC")) - _DeliPc
            '--------------- PACK ------------------------
            Dim _CalQty As Integer = _DeliPc \ SpnPack.EditValue
            Dim _LastQty As Integer = _DeliPc - (_CalQty * (SpnPack.EditValue - 1))
            '--------------- KEEP ------------------------
            Dim _CalKeepQty As Integer = _KeepPc \ SpnKeepPack.EditValue
            Dim _LastKeepQty As Integer = _KeepPc - (_CalKeepQty * (SpnKeepPack.EditValue - 1))
            '---------------------------------------------
            Dim _PcWt As Decimal = IIf(_DeliPc = 0, 0, Val(_tmpDataRow("DELI_WT")) / _DeliPc)
            '---------------------------------------------
            For _RowIndex As Integer = 1 To SpnPack.EditValue
                Dim _newRow As DataRow = DataTable_Packing.NewRow
                _newRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
                ' Reroll packs get no PACK_NO, unlike slit and cut.
                _newRow("PACK_NO") = DBNull.Value
                _newRow("RESULT_TYPE") = _tmpDataRow("RESULT_TYPE")
                _newRow("CUST_PO_NO") = _tmpDataRow("CUST_PO_NO")
                _newRow("PART_CODE") = _tmpDataRow("PART_CODE")
                _newRow("SIZE") = _tmpDataRow("SIZE")
                _newRow("QTY") = IIf(_RowIndex = SpnPack.EditValue, _LastQty, _CalQty)
                _newRow("PC_WT") = Decimal.Round(_PcWt, 3)
                _newRow("WT") = Decimal.Round(CDec(_PcWt * Val(_newRow("QTY"))), 3)
                _newRow("REMARK") = DBNull.Value
                '---------------------------------------------------------
                _newRow("PACK_TYPE") = IIf(LuePackStyle.Text.Trim = "", DBNull.Value, LuePackStyle.GetColumnValue("PACK_TYPE"))
                '---------------------------------------------------------
                DataTable_Packing.Rows.Add(_newRow)
            Next
        End If
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' Focus is a method call that tries to move input focus to GridControl2 and returns
        ' whether it succeeded. The recalculation runs only then, and only for edits to QTY.
        If GridControl2.Focus AndAlso e.Column Is GridView2.Columns.Item("QTY") Then
            ' Maps the edited grid row to its DataTable_Packing row through the data-source index,
            ' so sorting in the second grid does not matter.
            Dim _DataRow As DataRow = DataTable_Packing.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
            ' The new weight is QTY times the stored, already rounded PC_WT and is not rounded
            ' again, so it can differ from the weight set when the pack was built. Val turns an
            ' empty or non-numeric QTY into zero.
            _DataRow.Item("WT") = Val(_DataRow.Item("QTY").ToString) * Val(_DataRow.Item("PC_WT"))
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' With no focused row, as when the grid is empty, there are no cell values to read.
        If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        ' Both spellings of the finished-goods result type are accepted; any other result type
        ' hides the keep spinner.
        If GridView1.GetFocusedRowCellValue("RESULT_TYPE").ToString = "Customer Finish Goods" Or GridView1.GetFocusedRowCellValue("RESULT_TYPE").ToString = "Customer Finished Goods" Then
            ' The keep spinner and its label show only when gained and delivered piece counts
            ' differ.
            If GridView1.GetFocusedRowCellValue("GAIN_PC") <> GridView1.GetFocusedRowCellValue("DELI_PC") Then
                SpnKeepPack.Visible = True
                LblKeepPack.Visible = True
            Else
                SpnKeepPack.Visible = False
                LblKeepPack.Visible = False
            End If
        Else
            SpnKeepPack.Visible = False
            LblKeepPack.Visible = False
        End If
    End Sub

    Private Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReset.Click
        ' Removes every packing row, discarding built packs and QTY edits, so packs can be built
        ' again from the selected item.
        DataTable_Packing.Clear()
    End Sub

End Class
