' Handles the add, update-row and delete buttons of a form whose job rows live in DataTable1 and
' are shown through GridView1. Add and update run only when RowValidated returns True. Both then
' copy the same set of editor values into a DataRow, storing trimmed text and turning blank text
' into DBNull. Add builds a new row with the next JOB_NO, update overwrites the row focused in the
' grid, and delete removes the focused row and commits the table. Update and delete both hide
' BtnUpdateRow, and the shown methods change only the in-memory DataTable1.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class CSSMOS
    Inherits System.Windows.Forms.Form

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' When RowValidated returns False the click does nothing further here, and this handler
        ' shows no message of its own.
        If RowValidated() Then
            Try
                Dim Row As DataRow
                Row = DataTable1.NewRow
                ' The new key is one more than what FindMaxItem returns for the JOB_NO column,
                ' e.g. 7 gives 8. It is worked out from the rows in DataTable1 alone.
                Row("JOB_NO") = FindMaxItem(DataTable1, "JOB_NO") + 1
                Row("PART_CODE") = LuePartCode.Text.Trim
                ' Each type combo writes both its SelectedValue as the code and its displayed Text
                ' as the name, keeping code and name side by side in the row.
                Row("JOB_TYPE") = CboJobType.SelectedValue
                Row("JOB_TYPE_NAME") = CboJobType.Text
                Row("SALE_TYPE") = CboSaleType.SelectedValue
                Row("SALE_TYPE_NAME") = CboSaleType.Text
                Row("DELIVERY_TYPE") = CboDeliveryType.SelectedValue
                Row("DELIVERY_TYPE_NAME") = CboDeliveryType.Text
                ' Every text field follows one rule: trimmed text, or DBNull when the trimmed text
                ' is empty, e.g. "  12 " is stored as "12" and "   " as DBNull. IIf always
                ' evaluates both branches, which does no harm here because both are plain reads.
                ' Values go in as strings, so a typed column converts them on assignment, and text
                ' that does not parse throws.
                Row("DELIVERY_TO") = IIf(TbxDeliveryTo.Text.Trim = "", DBNull.Value, TbxDeliveryTo.Text.Trim())
                Row("DELIVERY_TIME") = IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim())
                Row("GAIN_PC") = IIf(TbxGainPC.Text.Trim = "", DBNull.Value, TbxGainPC.Text.Trim())
                Row("GAIN_WT") = IIf(TbxGainWT.Text.Trim = "", DBNull.Value, TbxGainWT.Text.Trim())
                Row("DELI_PC") = IIf(TbxDeliPC.Text.Trim = "", DBNull.Value, TbxDeliPC.Text.Trim())
                Row("DELI_WT") = IIf(TbxDeliWT.Text.Trim = "", DBNull.Value, TbxDeliWT.Text.Trim())
                Row("EYE") = IIf(CboEYE.Text.Trim = "", DBNull.Value, CboEYE.Text.Trim())
                Row("SCRAP") = IIf(TbxScrap.Text.Trim = "", DBNull.Value, TbxScrap.Text.Trim())
                Row("SALE_PRICE") = IIf(TbxSalePrice.Text.Trim = "", DBNull.Value, TbxSalePrice.Text.Trim())
                Row("LOT") = IIf(TbxLotPrice.Text.Trim = "", DBNull.Value, TbxLotPrice.Text.Trim())
                Row("PC") = IIf(TbxPCPrice.Text.Trim = "", DBNull.Value, TbxPCPrice.Text.Trim())
                Row("TRUCK") = IIf(TbxTruck.Text.Trim = "", DBNull.Value, TbxTruck.Text.Trim())
                Row("REMARK") = IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim())
                Row("PALLETE_NO") = IIf(TbxPalleteNoSearch.Text.Trim = "", DBNull.Value, TbxPalleteNoSearch.Text.Trim())
                Row("PO_NO") = IIf(TbxPONo.Text.Trim = "", DBNull.Value, TbxPONo.Text.Trim())
                Row("CONDITION") = IIf(TbxCondition.Text.Trim = "", DBNull.Value, TbxCondition.Text.Trim())
                Row("MAT_SPEC") = IIf(TbxMatSpec.Text.Trim = "", DBNull.Value, TbxMatSpec.Text.Trim())
                Row("MAT_SIZE") = IIf(TbxMatSize.Text.Trim = "", DBNull.Value, TbxMatSize.Text.Trim())
                Row("MAT_ALLOY") = IIf(TbxMatAlloy.Text.Trim = "", DBNull.Value, TbxMatAlloy.Text.Trim())
                Row("MAT_TEMPER") = IIf(TbxMatTemper.Text.Trim = "", DBNull.Value, TbxMatTemper.Text.Trim())
                Row("USE_PC") = IIf(TbxUsePC.Text.Trim = "", DBNull.Value, TbxUsePC.Text.Trim())
                Row("USE_WT") = IIf(TbxUseWT.Text.Trim = "", DBNull.Value, TbxUseWT.Text.Trim())
                Row("CUT_W") = IIf(TbxCutW.Text.Trim = "", DBNull.Value, TbxCutW.Text.Trim())
                Row("CUT_L") = IIf(TbxCutL.Text.Trim = "", DBNull.Value, TbxCutL.Text.Trim())
                ' The spin editor is read through its Text rather than a numeric value, so it gets
                ' the same blank-to-DBNull rule as the text boxes.
                Row("SCRAP_RATIO") = IIf(SpnScrapRatio.Text.Trim = "", DBNull.Value, SpnScrapRatio.Text.Trim())
                Row("MAT_COST") = IIf(TbxMatCost.Text.Trim = "", DBNull.Value, TbxMatCost.Text.Trim())
                Row("SELL_PRICE") = IIf(TbxSellPrice.Text.Trim = "", DBNull.Value, TbxSellPrice.Text.Trim())
                Row("RAW_PROFIT") = IIf(TbxRawProfit.Text.Trim = "", DBNull.Value, TbxRawProfit.Text.Trim())
                ' Rows.Add attaches the row with state Added. If this call or any assignment above
                ' throws, the row is never added and the exception message is shown in a message
                ' box.
                DataTable1.Rows.Add(Row)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() Then
            ' A negative handle means no data row is focused (no rows, or a group row). Passing it on
            ' would not give a valid Rows index.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim Row As DataRow
            ' GetDataSourceRowIndex turns the view's row handle, which follows the grid's sorting
            ' and filtering, into a position in the bound data, and that position is then used as
            ' the index into DataTable1.Rows.
            Row = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            ' Unlike the add path, a blank part code is stored here as DBNull rather than as
            ' trimmed empty text.
            Row("PART_CODE") = IIf(LuePartCode.Text.Trim = "", DBNull.Value, LuePartCode.Text.Trim)
            ' The remaining assignments repeat the add path field for field, so adding or renaming
            ' a column needs the same change in both lists.
            Row("JOB_TYPE") = CboJobType.SelectedValue
            Row("JOB_TYPE_NAME") = CboJobType.Text
            Row("SALE_TYPE") = CboSaleType.SelectedValue
            Row("SALE_TYPE_NAME") = CboSaleType.Text
            Row("DELIVERY_TYPE") = CboDeliveryType.SelectedValue
            Row("DELIVERY_TYPE_NAME") = CboDeliveryType.Text
            Row("DELIVERY_TO") = IIf(TbxDeliveryTo.Text.Trim = "", DBNull.Value, TbxDeliveryTo.Text.Trim())
            Row("DELIVERY_TIME") = IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim())
            Row("GAIN_PC") = IIf(TbxGainPC.Text.Trim = "", DBNull.Value, TbxGainPC.Text.Trim())
            Row("GAIN_WT") = IIf(TbxGainWT.Text.Trim = "", DBNull.Value, TbxGainWT.Text.Trim())
            Row("DELI_PC") = IIf(TbxDeliPC.Text.Trim = "", DBNull.Value, TbxDeliPC.Text.Trim())
            Row("DELI_WT") = IIf(TbxDeliWT.Text.Trim = "", DBNull.Value, TbxDeliWT.Text.Trim())
            Row("EYE") = IIf(CboEYE.Text.Trim = "", DBNull.Value, CboEYE.Text.Trim())
            Row("SCRAP") = IIf(TbxScrap.Text.Trim = "", DBNull.Value, TbxScrap.Text.Trim())
            Row("SALE_PRICE") = IIf(TbxSalePrice.Text.Trim = "", DBNull.Value, TbxSalePrice.Text.Trim())
            Row("LOT") = IIf(TbxLotPrice.Text.Trim = "", DBNull.Value, TbxLotPrice.Text.Trim())
            Row("PC") = IIf(TbxPCPrice.Text.Trim = "", DBNull.Value, TbxPCPrice.Text.Trim())
            Row("TRUCK") = IIf(TbxTruck.Text.Trim = "", DBNull.Value, TbxTruck.Text.Trim())
            Row("REMARK") = IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim())
            Row("PALLETE_NO") = IIf(TbxPalleteNoSearch.Text.Trim = "", DBNull.Value, TbxPalleteNoSearch.Text.Trim())
            Row("PO_NO") = IIf(TbxPONo.Text.Trim = "", DBNull.Value, TbxPONo.Text.Trim())
            Row("CONDITION") = IIf(TbxCondition.Text.Trim = "", DBNull.Value, TbxCondition.Text.Trim())
            Row("MAT_SPEC") = IIf(TbxMatSpec.Text.Trim = "", DBNull.Value, TbxMatSpec.Text.Trim())
            Row("MAT_SIZE") = IIf(TbxMatSize.Text.Trim = "", DBNull.Value, TbxMatSize.Text.Trim())
            Row("MAT_ALLOY") = IIf(TbxMatAlloy.Text.Trim = "", DBNull.Value, TbxMatAlloy.Text.Trim())
            Row("MAT_TEMPER") = IIf(TbxMatTemper.Text.Trim = "", DBNull.Value, TbxMatTemper.Text.Trim())
            Row("USE_PC") = IIf(TbxUsePC.Text.Trim = "", DBNull.Value, TbxUsePC.Text.Trim())
            Row("USE_WT") = IIf(TbxUseWT.Text.Trim = "", DBNull.Value, TbxUseWT.Text.Trim())
            Row("CUT_W") = IIf(TbxCutW.Text.Trim = "", DBNull.Value, TbxCutW.Text.Trim())
            Row("CUT_L") = IIf(TbxCutL.Text.Trim = "", DBNull.Value, TbxCutL.Text.Trim())
            Row("SCRAP_RATIO") = IIf(SpnScrapRatio.Text.Trim = "", DBNull.Value, SpnScrapRatio.Text.Trim())
            Row("MAT_COST") = IIf(TbxMatCost.Text.Trim = "", DBNull.Value, TbxMatCost.Text.Trim())
            Row("SELL_PRICE") = IIf(TbxSellPrice.Text.Trim = "", DBNull.Value, TbxSellPrice.Text.Trim())
            Row("RAW_PROFIT") = IIf(TbxRawProfit.Text.Trim = "", DBNull.Value, TbxRawProfit.Text.Trim())
            ' After a successful edit the button is hidden, so another in-place update needs it to
            ' be shown again elsewhere.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Delete only marks the row as Deleted. It stays in Rows until the changes are accepted.
        DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
        ' AcceptChanges removes the deleted row from Rows and also commits every other pending
        ' change in the table. Rows added or edited earlier become Unchanged, so code that looks
        ' at RowState will no longer see them as new or modified.
        DataTable1.AcceptChanges()
        ' The update button is hidden here as well, since the row it would have written to may be
        ' the one just removed.
        BtnUpdateRow.Visible = False
    End Sub
End Class
