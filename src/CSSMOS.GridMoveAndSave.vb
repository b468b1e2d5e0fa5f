' Keeps a grid of order-sheet detail rows and a set of editor controls in step, lets the user
' reorder those rows, and writes them all to the database. Clicking a row or moving focus in
' GridView1 copies the focused row's columns into the editors and loads the part and material
' details for it. The move buttons shift a row by one place in DataTable1 itself, so the saved
' order follows the table order. Saving runs one stored-procedure call per DataTable1 row inside a
' single transaction, with the customer PO number and login user shared by every call.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class CSSMOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the editors from the row the user clicked, so it can be inspected or edited before the
    ''' update button is used.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' The whole handler is skipped unless GridControl1 itself has focus; when it has focus but
        ' DataTable1 is empty, the update button is hidden instead.
        If GridControl1.IsFocused = True Then

        If Me.DataTable1.Rows.Count > 0 Then
            ' Each editor is filled from the focused row by column name, so these names must match
            ' DataTable1's columns; for example PALLETE_NO feeds the pallet search box that later
            ' drives GetMaterialDetail.
            Me.TbxJobNo.Text = Me.GridView1.GetFocusedRowCellValue("JOB_NO").ToString
            Me.LuePartCode.Text = Me.GridView1.GetFocusedRowCellValue("PART_CODE").ToString
            ' Combo boxes are set through SelectedValue, so the stored code picks the matching
            ' item rather than setting display text.
            Me.CboJobType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("JOB_TYPE").ToString
            Me.CboSaleType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("SALE_TYPE").ToString
            Me.CboDeliveryType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TYPE").ToString
            Me.TbxDeliveryTo.Text = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TO").ToString
            Me.TbxDeliveryTime.Text = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TIME").ToString

            Me.TbxGainPC.Text = Me.GridView1.GetFocusedRowCellValue("GAIN_PC").ToString
            Me.TbxGainWT.Text = Me.GridView1.GetFocusedRowCellValue("GAIN_WT").ToString
            Me.TbxDeliPC.Text = Me.GridView1.GetFocusedRowCellValue("DELI_PC").ToString
            Me.TbxDeliWT.Text = Me.GridView1.GetFocusedRowCellValue("DELI_WT").ToString

            Me.CboEYE.Text = Me.GridView1.GetFocusedRowCellValue("EYE").ToString
            Me.TbxScrap.Text = Me.GridView1.GetFocusedRowCellValue("SCRAP").ToString
            ' Price and cost columns pass through Val, which reads the leading number of the text
            ' and gives 0 when there is none, e.g. "12.5" shows as 12.5 and an empty cell as 0.
            Me.TbxSalePrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("SALE_PRICE").ToString)
            Me.TbxLotPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("LOT").ToString)
            Me.TbxPCPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("PC").ToString)
            Me.TbxTruck.Text = Val(Me.GridView1.GetFocusedRowCellValue("TRUCK").ToString)
            Me.TbxRemark.Text = Me.GridView1.GetFocusedRowCellValue("REMARK").ToString

            Me.TbxPalleteNoSearch.Text = Me.GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            Me.TbxPONo.Text = Me.GridView1.GetFocusedRowCellValue("PO_NO").ToString
            Me.TbxCondition.Text = Me.GridView1.GetFocusedRowCellValue("CONDITION").ToString
            Me.TbxMatSpec.Text = Me.GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            Me.TbxMatSize.Text = Me.GridView1.GetFocusedRowCellValue("MAT_SIZE").ToString
            Me.TbxMatAlloy.Text = Me.GridView1.GetFocusedRowCellValue("MAT_ALLOY").ToString
            Me.TbxMatTemper.Text = Me.GridView1.GetFocusedRowCellValue("MAT_TEMPER").ToString

            Me.TbxUsePC.Text = Me.GridView1.GetFocusedRowCellValue("USE_PC").ToString
            Me.TbxUseWT.Text = Me.GridView1.GetFocusedRowCellValue("USE_WT").ToString
            Me.TbxCutW.Text = Me.GridView1.GetFocusedRowCellValue("CUT_W").ToString
            Me.TbxCutL.Text = Me.GridView1.GetFocusedRowCellValue("CUT_L").ToString

            Me.SpnScrapRatio.Text = Me.GridView1.GetFocusedRowCellValue("SCRAP_RATIO").ToString
            Me.TbxMatCost.Text = Val(Me.GridView1.GetFocusedRowCellValue("MAT_COST").ToString)
            Me.TbxSellPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("SELL_PRICE").ToString)
            Me.TbxRawProfit.Text = Val(Me.GridView1.GetFocusedRowCellValue("RAW_PROFIT").ToString)

            ' Runs after the editors are filled because both calls take their keys from the part
            ' code and pallet number text just set, trimmed.
            Call GetPartCodeDetail(Me.LuePartCode.Text.Trim)
            Call GetMaterialDetail(Me.TbxPalleteNoSearch.Text.Trim)
            ' The update button becomes visible only once a row's values are loaded.
            Me.BtnUpdateRow.Visible = True

        Else
            Me.BtnUpdateRow.Visible = False
        End If
        End If
    End Sub
    ''' <summary>
    ''' Does the same copy as the click handler but fires on any focus move; it tests the row handle
    ''' rather than the table's row count, so focus moving to no row hides the update button.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' When a move button sets FocusedRowHandle, the button holds focus, so this copy does not
        ' run then and the move handlers set the job number themselves.
        If GridControl1.IsFocused = True Then
            If e.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                Me.TbxJobNo.Text = Me.GridView1.GetFocusedRowCellValue("JOB_NO").ToString
                Me.LuePartCode.Text = Me.GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                Me.CboJobType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("JOB_TYPE").ToString
                Me.CboSaleType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("SALE_TYPE").ToString
                Me.CboDeliveryType.SelectedValue = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TYPE").ToString
                Me.TbxDeliveryTo.Text = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TO").ToString
                Me.TbxDeliveryTime.Text = Me.GridView1.GetFocusedRowCellValue("DELIVERY_TIME").ToString

                Me.TbxGainPC.Text = Me.GridView1.GetFocusedRowCellValue("GAIN_PC").ToString
                Me.TbxGainWT.Text = Me.GridView1.GetFocusedRowCellValue("GAIN_WT").ToString
                Me.TbxDeliPC.Text = Me.GridView1.GetFocusedRowCellValue("DELI_PC").ToString
                Me.TbxDeliWT.Text = Me.GridView1.GetFocusedRowCellValue("DELI_WT").ToString

                Me.CboEYE.Text = Me.GridView1.GetFocusedRowCellValue("EYE").ToString
                Me.TbxScrap.Text = Me.GridView1.GetFocusedRowCellValue("SCRAP").ToString
                Me.TbxSalePrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("SALE_PRICE").ToString)
                Me.TbxLotPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("LOT").ToString)
                Me.TbxPCPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("PC").ToString)
                Me.TbxTruck.Text = Val(Me.GridView1.GetFocusedRowCellValue("TRUCK").ToString)
                Me.TbxRemark.Text = Me.GridView1.GetFocusedRowCellValue("REMARK").ToString

                Me.TbxPalleteNoSearch.Text = Me.GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                Me.TbxPONo.Text = Me.GridView1.GetFocusedRowCellValue("PO_NO").ToString
                Me.TbxCondition.Text = Me.GridView1.GetFocusedRowCellValue("CONDITION").ToString
                Me.TbxMatSpec.Text = Me.GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                Me.TbxMatSize.Text = Me.GridView1.GetFocusedRowCellValue("MAT_SIZE").ToString
                Me.TbxMatAlloy.Text = Me.GridView1.GetFocusedRowCellValue("MAT_ALLOY").ToString
                Me.TbxMatTemper.Text = Me.GridView1.GetFocusedRowCellValue("MAT_TEMPER").ToString

                Me.TbxUsePC.Text = Me.GridView1.GetFocusedRowCellValue("USE_PC").ToString
                Me.TbxUseWT.Text = Me.GridView1.GetFocusedRowCellValue("USE_WT").ToString
                Me.TbxCutW.Text = Me.GridView1.GetFocusedRowCellValue("CUT_W").ToString
                Me.TbxCutL.Text = Me.GridView1.GetFocusedRowCellValue("CUT_L").ToString

                Me.SpnScrapRatio.Text = Me.GridView1.GetFocusedRowCellValue("SCRAP_RATIO").ToString
                Me.TbxMatCost.Text = Val(Me.GridView1.GetFocusedRowCellValue("MAT_COST").ToString)
                Me.TbxSellPrice.Text = Val(Me.GridView1.GetFocusedRowCellValue("SELL_PRICE").ToString)
                Me.TbxRawProfit.Text = Val(Me.GridView1.GetFocusedRowCellValue("RAW_PROFIT").ToString)

                Call GetPartCodeDetail(Me.LuePartCode.Text.Trim)
                Call GetMaterialDetail(Me.TbxPalleteNoSearch.Text.Trim)
                Me.BtnUpdateRow.Visible = True
            Else
                Me.BtnUpdateRow.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the focused row one place up in DataTable1 itself, not just in the view; on the top
    ''' row nothing changes.
    ''' </summary>
    Private Sub BtnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMoveUp.Click
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' The values are copied into a fresh row before the original is removed, so they
            ' survive the Remove and the copy can be inserted at the new place.
            Dim temp As System.Data.DataRow = Me.DataTable1.NewRow
            Dim tempRow As System.Data.DataRow = Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle))
            temp.ItemArray = tempRow.ItemArray
            Dim oldRecno As Integer
            ' Works on the data-source index, so the move follows table order rather than the
            ' grid's row handle.
            oldRecno = Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)
            Dim newRecno As Integer
            ' E.g. index 3 gives 2; index 0 stays 0 and the check below turns it into a no-op. IIf
            ' evaluates both branches, which has no side effect here.
            newRecno = IIf(oldRecno = 0, 0, oldRecno - 1)
            If oldRecno <> newRecno Then
                Me.DataTable1.Rows.Remove(tempRow)
                Me.DataTable1.Rows.InsertAt(temp, newRecno)
                ' Accepting changes turns the inserted copy from Added to Unchanged, so the table
                ' carries no pending row states after the move.
                Me.DataTable1.AcceptChanges()
                ' RearrangeItem is given the reordered table and the JOB_NO column name before the
                ' job number is read back below.
                Call Me.RearrangeItem(Me.DataTable1, "JOB_NO")
                ' Focus is set using the data-source index as a row handle; this lands on the
                ' moved row while the view lists rows in table order.
                Me.GridView1.FocusedRowHandle = newRecno
                ' The job number is read back after RearrangeItem, so the box shows the row's
                ' value as it stands after that call.
                Me.TbxJobNo.Text = Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)).Item("JOB_NO").ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors BtnMoveUp_Click but moves the focused row one place down; the last row stays where
    ''' it is.
    ''' </summary>
    Private Sub BtnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMoveDown.Click
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim temp As System.Data.DataRow = Me.DataTable1.NewRow
            Dim tempRow As System.Data.DataRow = Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle))
            temp.ItemArray = tempRow.ItemArray
            Dim oldRecno As Integer
            oldRecno = Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)
            Dim newRecno As Integer
            ' With 5 rows, index 2 becomes 3, while index 4, the last, stays 4 and nothing moves.
            newRecno = IIf(oldRecno = (Me.DataTable1.Rows.Count - 1), (Me.DataTable1.Rows.Count - 1), oldRecno + 1)
            If oldRecno <> newRecno Then
                Me.DataTable1.Rows.Remove(tempRow)
                Me.DataTable1.Rows.InsertAt(temp, newRecno)
                Me.DataTable1.AcceptChanges()
                Call Me.RearrangeItem(Me.DataTable1, "JOB_NO")
                Me.GridView1.FocusedRowHandle = newRecno
                Me.TbxJobNo.Text = Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)).Item("JOB_NO").ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the editors through ClearControl, then empties the customer PO box and puts the
    ''' cursor there for the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call Me.ClearControl()
        Me.TbxCUST_PO_NO.Text = ""
        Me.TbxCUST_PO_NO.Focus()
    End Sub
    '============================================================================================================================
    '                                                         SAVE
    '============================================================================================================================
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is written unless ValidatedSave returns True. sqlconn must be closed on entry,
        ' since Open throws on an already open connection; Finally closes it again.
        If Me.ValidatedSave = True Then
            Try
                Me.sqlconn.Open()
                ' One transaction covers every row, so the rows are committed together or not at
                ' all.
                Dim tran As SqlClient.SqlTransaction = Me.sqlconn.BeginTransaction
                Dim sqlCmd As SqlClient.SqlCommand = Me.sqlconn.CreateCommand
                With sqlCmd
                    .Connection = Me.sqlconn
                    .Transaction = tran
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "[CS_ORDER_SHEET_DETAIL]"

                    ' The customer PO number is taken from the textbox once at save time and used
                    ' for all rows.
                    .Parameters.AddWithValue("@CUST_PO_NO", Me.TbxCUST_PO_NO.Text.Trim)
                    ' The per-row parameters are declared once, typed VarChar with no value, and
                    ' refilled on each pass of the loop below, so numeric columns are sent as
                    ' text.
                    .Parameters.Add("@PART_CODE", SqlDbType.VarChar)
                    .Parameters.Add("@JOB_NO", SqlDbType.VarChar)
                    .Parameters.Add("@JOB_TYPE", SqlDbType.VarChar)
                    .Parameters.Add("@SALE_TYPE", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_TYPE", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_TO", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_DATE", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_TIME", SqlDbType.VarChar)
                    .Parameters.Add("@GAIN_PC", SqlDbType.VarChar)
                    .Parameters.Add("@GAIN_WT", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_PC", SqlDbType.VarChar)
                    .Parameters.Add("@DELIVERY_WT", SqlDbType.VarChar)
                    .Parameters.Add("@EYE", SqlDbType.VarChar)
                    .Parameters.Add("@SCRAP_TO", SqlDbType.VarChar)
                    .Parameters.Add("@LOT_PRICE", SqlDbType.VarChar)
                    .Parameters.Add("@PC_PRICE", SqlDbType.VarChar)
                    .Parameters.Add("@TRUCK_PRICE", SqlDbType.VarChar)
                    .Parameters.Add("@REMARK", SqlDbType.VarChar)

                    .Parameters.Add("@MAT_NO", SqlDbType.VarChar)
                    .Parameters.Add("@USE_PC", SqlDbType.VarChar)
                    .Parameters.Add("@USE_WT", SqlDbType.VarChar)
                    .Parameters.Add("@CUT_W", SqlDbType.VarChar)
                    .Parameters.Add("@CUT_L", SqlDbType.VarChar)
                    .Parameters.Add("@MAT_COST", SqlDbType.VarChar)
                    .Parameters.Add("@SCRAP_RATIO", SqlDbType.VarChar)
                    .Parameters.Add("@SELL_PRICE", SqlDbType.VarChar)
                    .Parameters.Add("@RAW_PROFIT", SqlDbType.VarChar)

                    ' Like @CUST_PO_NO, this keeps the same value for every row.
                    .Parameters.AddWithValue("@USER_ID", LoginUser)

                    ' Rows are sent in DataTable1's current order, which the move buttons change.
                    ' An empty table makes no calls but still commits and reports success.
                    For Each r As System.Data.DataRow In Me.DataTable1.Rows
                        .Parameters("@PART_CODE").Value = r("PART_CODE")
                        .Parameters("@JOB_NO").Value = r("JOB_NO")
                        .Parameters("@JOB_TYPE").Value = r("JOB_TYPE")
                        .Parameters("@SALE_TYPE").Value = r("SALE_TYPE")
                        .Parameters("@DELIVERY_TYPE").Value = r("DELIVERY_TYPE")
                        .Parameters("@DELIVERY_TO").Value = r("DELIVERY_TO")
                        .Parameters("@DELIVERY_DATE").Value = r("DELIVERY_DATE")
                        .Parameters("@DELIVERY_TIME").Value = r("DELIVERY_TIME")
                        .Parameters("@GAIN_PC").Value = r("GAIN_PC")
                        .Parameters("@GAIN_WT").Value = r("GAIN_WT")
                        ' Some parameter names differ from their column names: DELI_PC feeds
                        ' @DELIVERY_PC, DELI_WT @DELIVERY_WT, SCRAP @SCRAP_TO, LOT @LOT_PRICE, PC
                        ' @PC_PRICE and TRUCK @TRUCK_PRICE.
                        .Parameters("@DELIVERY_PC").Value = r("DELI_PC")
                        .Parameters("@DELIVERY_WT").Value = r("DELI_WT")
                        .Parameters("@EYE").Value = r("EYE")
                        .Parameters("@SCRAP_TO").Value = r("SCRAP")
                        .Parameters("@LOT_PRICE").Value = r("LOT")
                        .Parameters("@PC_PRICE").Value = r("PC")
                        .Parameters("@TRUCK_PRICE").Value = r("TRUCK")
                        .Parameters("@REMARK").Value = r("REMARK")

                        ' The pallet number column is sent as the material number.
                        .Parameters("@MAT_NO").Value = r("PALLETE_NO")
                        .Parameters("@USE_PC").Value = r("USE_PC")
                        .Parameters("@USE_WT").Value = r("USE_WT")
                        .Parameters("@CUT_W").Value = r("CUT_W")
                        .Parameters("@CUT_L").Value = r("CUT_L")
                        .Parameters("@MAT_COST").Value = r("MAT_COST")
                        .Parameters("@SCRAP_RATIO").Value = r("SCRAP_RATIO")
                        .Parameters("@SELL_PRICE").Value = r("SELL_PRICE")
                        .Parameters("@RAW_PROFIT").Value = r("RAW_PROFIT")

                        ' One stored-procedure call per row; the first call that throws jumps to
                        ' Catch and the remaining rows are not sent.
                        .ExecuteNonQuery()
                    Next r
                End With
                ' Commit is reached only when every row's call succeeded.
                tran.Commit()
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                ' On any failure, including Open, the error text is shown and Commit is skipped;
                ' closing the connection in Finally with the transaction still pending rolls it
                ' back.
                MsgBox(ex.Message)
            Finally
                Me.sqlconn.Close()
            End Try

        End If
    End Sub
End Class
