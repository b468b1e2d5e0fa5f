' These handlers manage the defect rows shown in GridView2 and save a cutting result to the
' database. Clicking or moving the focused row copies that row's cells into the G...D edit boxes
' and shows BtnUpdateRowDefect. That button writes the edited values back into the same
' DataTable_Defect row. BtnSave runs a header stored procedure and then a detail procedure for
' each DataTable_Packing row, all inside one SQL transaction on the shared sqlconn. BtnClear
' reloads the machine-code and storage-area lists and empties the form.
Imports System.Data.SqlClient
Partial Public Class CSCTR_S
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the focused defect row from the table. The grid handle is mapped through
    ''' GetDataSourceRowIndex because view handles differ from table indices when the view is sorted
    ''' or filtered.
    ''' </summary>
    Private Sub BtnDelDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelDefect.Click
        ' InvalidRowHandle is the grid's invalid row handle, meaning no row is focused.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable_Defect.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from Rows at once, so later index lookups from
            ' the grid line up with the table again.
            DataTable_Defect.AcceptChanges()
            RearrangeItem(DataTable_Defect, "ITEM")
            ' The row the edit boxes were loaded from is gone, so updating is no longer offered.
            BtnUpdateRowDefect.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A click refills the edit boxes even when the focused row did not change. FocusedRowChanged
    ''' would not fire in that case.
    ''' </summary>
    Private Sub GridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView2.Click
        ' Only reacts when the grid control itself has input focus. Focus changes that happen
        ' while it lacks focus leave the edit boxes as they are.
        If GridControl2.IsFocused Then
            If DataTable_Defect.Rows.Count > 0 Then
                ' ToString on a DBNull cell gives an empty string, so empty database values show
                ' as blank boxes.
                GTbxPackNoD.Text = GridView2.GetFocusedRowCellValue("PACK_NO").ToString
                GTbxMatSpecD.Text = GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCodeD.Text = GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSizeD.Text = GridView2.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCodeD.Text = GridView2.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxODD.Text = GridView2.GetFocusedRowCellValue("OD").ToString
                GTbxIDD.Text = GridView2.GetFocusedRowCellValue("ID").ToString

                ' The SUB column marks a set flag with "*". Any other value, including DBNull,
                ' leaves the box unchecked. BtnUpdateRowDefect writes the reverse mapping.
                GChkSubD.Checked = IIf(GridView2.GetFocusedRowCellValue("SUB").ToString = "*", True, False)
                GTbxQtyD.Text = GridView2.GetFocusedRowCellValue("QTY").ToString
                GTbxWtD.Text = GridView2.GetFocusedRowCellValue("WT").ToString
                GTbxStAreaD.Text = GridView2.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxRemarkD.Text = GridView2.GetFocusedRowCellValue("REMARK").ToString

                ' These run after the boxes are filled because each takes freshly loaded text as
                ' its argument. Spec feeds the first call, material code the second, and material
                ' code plus size the third.
                GenMatCodeCbo(GTbxMatSpecD.Text.Trim)
                GenSizeCbo(GTbxMatCodeD.Text.Trim)
                GenPartCodeCbo(GTbxMatCodeD.Text.Trim, GTbxSizeD.Text.Trim)
                GenSTArea()

                BtnUpdateRowDefect.Visible = True
            Else
                BtnUpdateRowDefect.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same loading steps as GridView2_Click, triggered when keyboard or mouse moves the focused
    ''' row.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        If GridControl2.IsFocused Then
            ' An invalid handle means no row is focused, so only the update button is hidden.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GTbxPackNoD.Text = GridView2.GetFocusedRowCellValue("PACK_NO").ToString
                GTbxMatSpecD.Text = GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCodeD.Text = GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSizeD.Text = GridView2.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCodeD.Text = GridView2.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxODD.Text = GridView2.GetFocusedRowCellValue("OD").ToString
                GTbxIDD.Text = GridView2.GetFocusedRowCellValue("ID").ToString

                GChkSubD.Checked = IIf(GridView2.GetFocusedRowCellValue("SUB").ToString = "*", True, False)
                GTbxQtyD.Text = GridView2.GetFocusedRowCellValue("QTY").ToString
                GTbxWtD.Text = GridView2.GetFocusedRowCellValue("WT").ToString
                GTbxStAreaD.Text = GridView2.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxRemarkD.Text = GridView2.GetFocusedRowCellValue("REMARK").ToString

                GenMatCodeCbo(GTbxMatSpecD.Text.Trim)
                GenSizeCbo(GTbxMatCodeD.Text.Trim)
                GenPartCodeCbo(GTbxMatCodeD.Text.Trim, GTbxSizeD.Text.Trim)
                GenSTArea()

                BtnUpdateRowDefect.Visible = True
            Else
                BtnUpdateRowDefect.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the edit boxes back into the focused table row, and only after RowValidatedDefect
    ''' returns True.
    ''' </summary>
    Private Sub BtnUpdateRowDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRowDefect.Click
        If RowValidatedDefect() Then
            If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' The row is found the same way as in BtnDelDefect, through the data-source index
                ' of the focused handle.
                With DataTable_Defect.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle))
                    ' Trimmed empty text is stored as DBNull rather than "". For example, "  " in
                    ' the pack box leaves PACK_NO null.
                    .Item("PACK_NO") = IIf(GTbxPackNoD.Text.Trim = "", DBNull.Value, GTbxPackNoD.Text.Trim)
                    .Item("MAT_SPEC") = IIf(GTbxMatSpecD.Text.Trim = "", DBNull.Value, GTbxMatSpecD.Text.Trim)
                    .Item("MAT_CODE") = IIf(GTbxMatCodeD.Text.Trim = "", DBNull.Value, GTbxMatCodeD.Text.Trim)
                    .Item("SIZE") = IIf(GTbxSizeD.Text.Trim = "", DBNull.Value, GTbxSizeD.Text.Trim)
                    .Item("PART_CODE") = IIf(GTbxPartCodeD.Text.Trim = "", DBNull.Value, GTbxPartCodeD.Text.Trim)
                    .Item("OD") = IIf(GTbxODD.Text.Trim = "", DBNull.Value, GTbxODD.Text.Trim)
                    .Item("ID") = IIf(GTbxIDD.Text.Trim = "", DBNull.Value, GTbxIDD.Text.Trim)
                    ' Checked stores "*" and unchecked stores DBNull, matching how the loaders
                    ' read SUB.
                    .Item("SUB") = IIf(GChkSubD.Checked = True, "*", DBNull.Value)
                    .Item("QTY") = IIf(GTbxQtyD.Text.Trim = "", DBNull.Value, GTbxQtyD.Text.Trim)
                    .Item("WT") = IIf(GTbxWtD.Text.Trim = "", DBNull.Value, GTbxWtD.Text.Trim)
                    .Item("ST_AREA") = IIf(GTbxStAreaD.Text.Trim = "", DBNull.Value, GTbxStAreaD.Text.Trim)
                    .Item("REMARK") = IIf(GTbxRemarkD.Text.Trim = "", DBNull.Value, GTbxRemarkD.Text.Trim)
                End With
                ' Hidden after writing, so another edit needs a row to be clicked or focused
                ' again.
                BtnUpdateRowDefect.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves only when ValidatedSave returns True. Every command below shares one transaction, so
    ''' the commit happens only if the header and all detail calls succeed.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Try

                ' The connection is opened here and closed in Finally whether or not the save
                ' succeeds.
                sqlconn.Open()
                Dim transaction As SqlTransaction
                transaction = sqlconn.BeginTransaction

                Dim Cmma As SqlCommand
                Cmma = sqlconn.CreateCommand
                With Cmma
                    .Connection = sqlconn
                    .Transaction = transaction
                    .CommandType = CommandType.StoredProcedure
                    ' The header procedure runs once per save with values from the header text
                    ' boxes.
                    .CommandText = "[CS_CUTTING_RESULT_HEADER_SPECIAL]"
                    .Parameters.AddWithValue("@p_CUTTING_ORDER_NO", TbxCuttingNo.Text.Trim)
                    .Parameters.AddWithValue("@p_MAT_NO", TbxMatNo.Text.Trim)
                    .Parameters.AddWithValue("@p_MAT_USE_QTY", TbxUseQty.Text.Trim)
                    .Parameters.AddWithValue("@p_MAT_USE_WT", TbxUseWt.Text.Trim)
                    .Parameters.AddWithValue("@p_MAT_USE_WHOLE_COIL", DBNull.Value)
                    ' The cut date text is converted by DateFunction.ThDate2DBDate before it is
                    ' passed.
                    .Parameters.AddWithValue("@p_OUT_DATE", DateFunction.ThDate2DBDate(TbxCutDate.Text.Trim))
                    ' Blank scrap and top-end weights are sent as DBNull rather than empty
                    ' strings.
                    .Parameters.AddWithValue("@p_SCRAP_KG", IIf(TbxScrap.Text.Trim = "", DBNull.Value, TbxScrap.Text.Trim))
                    .Parameters.AddWithValue("@p_TOPEND_KG", IIf(TbxTopEnd.Text.Trim = "", DBNull.Value, TbxTopEnd.Text.Trim))
                    .Parameters.AddWithValue("@p_USER_ID", LoginUser)

                    '-------------------------------------------------------------------------------
                    Cmma.ExecuteNonQuery()
                    '-------------------------------------------------------------------------------


                    Dim NewCmma As SqlCommand
                    ' The detail command is built once. Row-dependent parameters are declared here
                    ' without values and then reassigned for each row in the loop.
                    NewCmma = sqlconn.CreateCommand
                    With NewCmma
                        .Connection = sqlconn
                        .Transaction = transaction
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "[CS_CUTTING_RESULT_DETAIL_SPECIAL]"
                        .Parameters.AddWithValue("@p_MAT_NO", TbxMatNo.Text.Trim)
                        .Parameters.AddWithValue("@P_MACHINE_CODE", CboMCCode.Text.Trim)

                        .Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
                        .Parameters.Add("@p_MAT_CODE", SqlDbType.VarChar)
                        .Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
                        .Parameters.Add("@p_SIZE", SqlDbType.VarChar)
                        .Parameters.Add("@p_T", SqlDbType.VarChar)
                        .Parameters.Add("@p_W", SqlDbType.VarChar)
                        .Parameters.Add("@p_L", SqlDbType.VarChar)
                        .Parameters.Add("@p_OD", SqlDbType.VarChar)
                        .Parameters.Add("@p_ID", SqlDbType.VarChar)
                        .Parameters.Add("@p_CONSIGN_FLAG", SqlDbType.VarChar)

                        .Parameters.AddWithValue("@p_OUT_DATE", DateFunction.ThDate2DBDate(TbxCutDate.Text.Trim))
                        .Parameters.AddWithValue("@p_CUST_PO_NO", TbxCutPO.Text.Trim)
                        .Parameters.AddWithValue("@p_CUTTING_ORDER_NO", TbxCuttingNo.Text.Trim)
                        .Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
                        .Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
                        .Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
                        .Parameters.Add("@p_REMARK", SqlDbType.VarChar)
                        .Parameters.AddWithValue("@p_USER_ID", LoginUser)

                        Dim dr As DataRow
                        Dim SizeX() As String
                        ' One detail call is made for each row of DataTable_Packing, in table
                        ' order.
                        For Each dr In DataTable_Packing.Rows
                            ' SIZE is split on the character "X" to fill thickness, width and
                            ' length. For example, "1.2X100X2000" gives T=1.2, W=100 and L=2000. A
                            ' size with fewer than two X separators raises an index exception,
                            ' which the Catch reports, and the commit is skipped.
                            SizeX = (dr("SIZE").ToString).Split("X")

                            .Parameters("@p_PACK_NO").Value = dr("PACK_NO")
                            .Parameters("@p_MAT_CODE").Value = dr("MAT_CODE")
                            .Parameters("@p_PART_CODE").Value = dr("PART_CODE")
                            .Parameters("@p_SIZE").Value = dr("SIZE")
                            .Parameters("@p_T").Value = SizeX(0)
                            .Parameters("@p_W").Value = SizeX(1)
                            .Parameters("@p_L").Value = SizeX(2)
                            .Parameters("@p_OD").Value = dr("OD")
                            .Parameters("@p_ID").Value = dr("ID")
                            ' The SUB flag ("*" or null) is passed as the consign flag.
                            .Parameters("@p_CONSIGN_FLAG").Value = dr("SUB")
                            .Parameters("@p_ACTUAL_PC").Value = dr("QTY")
                            .Parameters("@p_ACTUAL_WT").Value = dr("WT")
                            .Parameters("@p_ST_AREA").Value = dr("ST_AREA")
                            .Parameters("@p_REMARK").Value = dr("REMARK")

                            '-------------------------------------------------------------------------------
                            NewCmma.ExecuteNonQuery()
                            '-------------------------------------------------------------------------------
                        Next
                    End With


                End With
                ' The commit is reached only when every ExecuteNonQuery above has succeeded.
                transaction.Commit()
                MsgBox("Data Save Completed.")

            Catch ex As Exception
                ' Any failure, including from opening the connection or splitting a size, is shown
                ' as a message box. No commit happens in that case.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

    End Sub

    ''' <summary>
    ''' Reloads the machine-code and storage-area lists before ClearControl empties the form.
    ''' TbxMatNo is then blanked and focused for the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        GenMCCode()
        GenSTArea()
        ClearControl()
        TbxMatNo.Text = ""
        TbxMatNo.Focus()
    End Sub

End Class
