' Manages the claim's item lines in DataTable1 and saves the whole claim. The add, update and
' delete buttons move values between the input boxes and DataTable1 rows. Grid click and focus
' events load the focused row back into the boxes and show the update and delete buttons, and
' every edit hides those buttons again. Leaving the old pack box looks that pack up in DataTable2
' and fills the boxes from the record it finds. Save sends a header call and then one detail call
' per DataTable1 row, all in one transaction on the shared sqlconn. After commit it writes the
' returned process number and pack numbers back to the form and the rows, and that changes how a
' later delete behaves.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Partial Public Class CS_CLAIM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a new line to DataTable1 from the input boxes, but only after RowValidated passes;
    ''' nothing is added when validation fails.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' -- ใส่ถูกไหม
        If RowValidated() = False Then
            Return
        End If

        ' -- เพิ่ม row ในตาราง 
        Try
            Dim newrow As DataRow
            newrow = DataTable1.NewRow
            ' ITEM is one more than what FindMaxItem returns for the ITEM column, so a return of 3
            ' gives the new line ITEM 4. NEW_PACK is not assigned here and is filled only after a
            ' successful save.
            newrow.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            newrow.Item("OLD_PACK") = GTbxOldPack.Text.Trim
            newrow.Item("MAT_CODE") = GTbxMatCode.Text.Trim
            newrow.Item("MAT_SPEC") = GTbxMatSpec.Text.Trim
            newrow.Item("SIZE_T") = GTbxThick.Text.Trim
            newrow.Item("SIZE_W") = GTbxWidth.Text.Trim
            newrow.Item("SIZE_L") = GTbxLength.Text.Trim
            newrow.Item("QTY") = GTbxQty.Text.Trim
            newrow.Item("WT") = GTbxWt.Text.Trim
            newrow.Item("OLD_COIL") = ParamText(GTbxOldCoil.Text.Trim)
            newrow.Item("UNIT_PRICE") = ParamText(GTbxUnitPrice.Text.Trim)
            ' Combo indexes 0, 1 and 2 map to KGS, PCS and LOT, the same mapping the grid handlers
            ' read back; any other index leaves UNIT_PRICE_TYPE unassigned.
            If CboAmountType.SelectedIndex = 0 Then
                newrow.Item("UNIT_PRICE_TYPE") = "KGS"
            ElseIf CboAmountType.SelectedIndex = 1 Then
                newrow.Item("UNIT_PRICE_TYPE") = "PCS"
            ElseIf CboAmountType.SelectedIndex = 2 Then
                newrow.Item("UNIT_PRICE_TYPE") = "LOT"
            End If
            newrow.Item("ST_AREA") = GTbxSTArea.Text.Trim
            newrow.Item("WH_CODE") = GTbxWHCode.Text.Trim
            DataTable1.Rows.Add(newrow)

            ' Hiding update and delete means a row must be picked in the grid again before
            ' editing, because those buttons act on whichever row is focused.
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False
            GTbxOldPack.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the focused line. A line that already has a NEW_PACK is cancelled in the database
    ''' first, after confirmation; an unsaved line is only removed from DataTable1.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        Dim rows As DataRow
        ' InvalidRowHandle is the grid's invalid row handle. It means no row is focused, so there is
        ' nothing to delete.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Return
        ' GetDataSourceRowIndex maps the view's row handle to the row's position in DataTable1,
        ' and that position can differ from the handle when the grid is sorted or filtered.
        rows = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

        ' -- ลบข้อมูลใน  DB
        If rows.Item("NEW_PACK").ToString <> "" Then
            If MessageBox.Show("Do You Want to Delete this Pack ?", "Action Confirmation", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then

                Try
                    sqlconn.Open()
                    Dim command As SqlCommand
                    command = sqlconn.CreateCommand
                    command.CommandType = CommandType.StoredProcedure
                    command.CommandText = "[CS_CLAIM_CANCEL]"
                    command.Parameters.AddWithValue("@p_process_no", TbxProcessNo.Text.Trim)
                    command.Parameters.AddWithValue("@p_pack_no", rows.Item("NEW_PACK").ToString)
                    command.Parameters.AddWithValue("@p_user_id", LoginUser)
                    command.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Returning here keeps the local row when the cancel fails, so the grid still
                    ' matches the database; the Finally block still closes the connection on this
                    ' path.
                    Return
                Finally
                    sqlconn.Close()
                End Try

                rows.Delete()
                ' AcceptChanges removes the deleted row from Rows. Without it the row would stay
                ' there in the Deleted state, and the index-based lookups and the save loop would
                ' reach a row whose values can't be read.
                DataTable1.AcceptChanges()
                ' RearrangeItem runs after the row is gone, so it only sees the remaining lines.
                RearrangeItem(DataTable1, "ITEM")
                BtnUpdateRow.Visible = False
                BtnDel.Visible = False
            End If
        Else
            ' An unsaved line has no database record, so it is removed without asking for
            ' confirmation.
            rows.Delete()
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused grid row into the input boxes and shows update and delete, but only while
    ''' the grid control has input focus.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused = True Then
            If DataTable1.Rows.Count > 0 Then
                GTbxOldPack.Text = GridView1.GetFocusedRowCellValue("OLD_PACK").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxThick.Text = GridView1.GetFocusedRowCellValue("SIZE_T").ToString
                GTbxWidth.Text = GridView1.GetFocusedRowCellValue("SIZE_W").ToString
                GTbxLength.Text = GridView1.GetFocusedRowCellValue("SIZE_L").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxOldCoil.Text = GridView1.GetFocusedRowCellValue("OLD_COIL").ToString
                GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
                ' This is the reverse of the mapping in BtnAdd: KGS, PCS and LOT select index 0, 1
                ' and 2, and any other value leaves the combo as it was.
                If GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "KGS" Then
                    CboAmountType.SelectedIndex = 0
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "PCS" Then
                    CboAmountType.SelectedIndex = 1
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "LOT" Then
                    CboAmountType.SelectedIndex = 2
                End If
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxWHCode.Text = GridView1.GetFocusedRowCellValue("WH_CODE").ToString
                BtnUpdateRow.Visible = True
                BtnDel.Visible = True
            Else
                BtnUpdateRow.Visible = False
                BtnDel.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same copy as the click handler, but runs whenever the focused row changes. The
    ''' IsFocused check stops focus changes made while another control is active from overwriting
    ''' the boxes.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = True Then
            ' An invalid handle means no row is focused, so the buttons are hidden instead of
            ' values being loaded.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GTbxOldPack.Text = GridView1.GetFocusedRowCellValue("OLD_PACK").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxThick.Text = GridView1.GetFocusedRowCellValue("SIZE_T").ToString
                GTbxWidth.Text = GridView1.GetFocusedRowCellValue("SIZE_W").ToString
                GTbxLength.Text = GridView1.GetFocusedRowCellValue("SIZE_L").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxOldCoil.Text = GridView1.GetFocusedRowCellValue("OLD_COIL").ToString
                GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
                If GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "KGS" Then
                    CboAmountType.SelectedIndex = 0
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "PCS" Then
                    CboAmountType.SelectedIndex = 1
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "LOT" Then
                    CboAmountType.SelectedIndex = 2
                End If
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxWHCode.Text = GridView1.GetFocusedRowCellValue("WH_CODE").ToString
                BtnUpdateRow.Visible = True
                BtnDel.Visible = True
            Else
                BtnUpdateRow.Visible = False
                BtnDel.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the input boxes back into the focused DataTable1 row in place, after the same
    ''' RowValidated check that BtnAdd uses.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() = False Then
            Return
        End If
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub

        ' The row is edited rather than replaced, so ITEM and NEW_PACK keep their values and a
        ' saved line is sent with its existing pack number at the next save.
        Dim rows = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
        rows("OLD_PACK") = GTbxOldPack.Text.Trim
        rows("MAT_CODE") = GTbxMatCode.Text.Trim
        rows("MAT_SPEC") = GTbxMatSpec.Text.Trim
        rows("SIZE_T") = GTbxThick.Text.Trim
        rows("SIZE_W") = GTbxWidth.Text.Trim
        rows("SIZE_L") = GTbxLength.Text.Trim
        rows("QTY") = GTbxQty.Text.Trim
        rows("WT") = GTbxWt.Text.Trim
        rows("OLD_COIL") = ParamText(GTbxOldCoil.Text.Trim)
        ' An empty unit price is stored as DBNull; a non-empty one keeps its trimmed text.
        rows("UNIT_PRICE") = IIf(GTbxUnitPrice.Text.Trim = "", DBNull.Value, GTbxUnitPrice.Text.Trim)
        If CboAmountType.SelectedIndex = 0 Then
            rows("UNIT_PRICE_TYPE") = "KGS"
        ElseIf CboAmountType.SelectedIndex = 1 Then
            rows("UNIT_PRICE_TYPE") = "PCS"
        ElseIf CboAmountType.SelectedIndex = 2 Then
            rows("UNIT_PRICE_TYPE") = "LOT"
        End If
        rows("ST_AREA") = GTbxSTArea.Text.Trim
        rows("WH_CODE") = GTbxWHCode.Text.Trim

        BtnUpdateRow.Visible = False
        BtnDel.Visible = False
    End Sub

    ' --- เลือกลำดับ Pack ---
    Private Sub GTbxOldPack_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxOldPack.Leave
        ' Clearing first means an empty or unknown pack leaves the boxes blank instead of showing
        ' the previous line's values.
        ClearTableInputBox()
        If GTbxOldPack.Text.Trim = "" Then
            ' Text made only of spaces is reset to empty before returning.
            GTbxOldPack.Text = ""
            Return
        End If

        Try
            ' Rows.Find searches DataTable2's primary key, so that key must hold the pack number;
            ' it returns Nothing when no row matches, and the boxes then stay cleared.
            Dim row As DataRow = DataTable2.Rows.Find(GTbxOldPack.Text.Trim)
            If Not row Is Nothing Then
                GTbxMatCode.Text = row.Item("MAT_CODE").ToString
                GTbxMatSpec.Text = row.Item("MAT_SPEC").ToString
                Dim BufferArray() As String
                Dim StrBuffer As String
                StrBuffer = row.Item("SIZE").ToString.ToUpper
                ' SIZE is upper-cased and split on X, so "1.2x1000x2000" gives thickness 1.2,
                ' width 1000 and length 2000. A value with fewer than three parts throws, and the
                ' catch shows the message with the boxes only partly filled.
                BufferArray = StrBuffer.Split("X"c)
                GTbxThick.Text = BufferArray(0)
                GTbxWidth.Text = BufferArray(1)
                GTbxLength.Text = BufferArray(2)
                GTbxQty.Text = row.Item("DO_QTY").ToString
                GTbxWt.Text = row.Item("DO_WT").ToString
                GTbxOldCoil.Text = row.Item("COIL_NO").ToString
                GTbxUnitPrice.Text = row.Item("PRICE").ToString
                ' PRC_TYPE codes 1, 2 and 3 choose the combo entry by its text for PCS, KGS and
                ' LOT, an order that differs from the index mapping used elsewhere; any other code
                ' leaves the combo unchanged.
                If row.Item("PRC_TYPE").ToString = "1" Then
                    CboAmountType.Text = "Price @PCS"
                ElseIf row.Item("PRC_TYPE").ToString = "2" Then
                    CboAmountType.Text = "Price @KGS"
                ElseIf row.Item("PRC_TYPE").ToString = "3" Then
                    CboAmountType.Text = "Price @LOT"
                End If

                ' This call is reached only when the pack was found and its SIZE split without
                ' error.
                SetEnableInvalidInput(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form through ClearControl, then empties the process number and moves focus there
    ''' so a new claim can be started.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()
    End Sub

    ''' <summary>
    ''' Saves the header and every line in one transaction once ValidatedSave passes, then writes
    ''' the returned numbers back to the form.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim NewProcessNo As String
        If ValidatedSave() = False Then Return

        Try
            sqlconn.Open()
            Dim Transaction As SqlTransaction
            ' Both commands below join this transaction, so the header and all details commit
            ' together. If any call throws before Commit, the catch shows the message and closing
            ' the connection in Finally discards the uncommitted work.
            Transaction = sqlconn.BeginTransaction
            Dim Cmd As SqlCommand
            Dim Command As SqlCommand

            ' --- Header ----
            Cmd = sqlconn.CreateCommand
            Cmd.Connection = sqlconn
            Cmd.Transaction = Transaction
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[CS_CLAIM_HEADER]"
            Cmd.Parameters.AddWithValue("@p_process_no", ParamText(TbxProcessNo.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_process_date", ParamText(ThDate2DBDate(TbxProcessDate.Text.Trim)))
            Cmd.Parameters.AddWithValue("@p_do_no", ParamText(TbxDoNo.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_do_date", ParamText(ThDate2DBDate(TbxDoDate.Text.Trim)))
            Cmd.Parameters.AddWithValue("@p_cust_code", ParamText(TbxCustCode.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_remark", ParamText(TbxRemark.Text.Trim))
            ' VAT is sent as "*" when checked and as DBNull otherwise; the consign flag below
            ' follows the same convention.
            Cmd.Parameters.AddWithValue("@p_VAT", IIf(CbxVAT.Checked = True, "*", DBNull.Value))
            Cmd.Parameters.AddWithValue("@p_user_id", LoginUser)
            ' A variable-length output parameter needs an explicit size to receive its value. The
            ' process number returned here, not the typed one, is what the details use and what
            ' the form shows afterwards.
            Cmd.Parameters.Add("@p_out_process_no", SqlDbType.VarChar, 255)
            Cmd.Parameters("@p_out_process_no").Direction = ParameterDirection.Output
            Cmd.ExecuteNonQuery()
            NewProcessNo = CStr(Cmd.Parameters("@p_out_process_no").Value)

            Command = sqlconn.CreateCommand
            Command.Connection = sqlconn
            Command.Transaction = Transaction
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[CS_CLAIM_DETAIL]"
            ' Details use the number returned by the header call, so a new claim's lines attach to
            ' the header that was just created.
            Command.Parameters.AddWithValue("@p_process_no", NewProcessNo)
            Command.Parameters.AddWithValue("@p_process_date", ParamText(ThDate2DBDate(TbxProcessDate.Text.Trim)))
            Command.Parameters.AddWithValue("@p_do_no", ParamText(TbxDoNo.Text.Trim))
            Command.Parameters.AddWithValue("@p_do_date", ParamText(ThDate2DBDate(TbxDoDate.Text.Trim)))
            Command.Parameters.AddWithValue("@p_cust_code", ParamText(TbxCustCode.Text.Trim))
            Command.Parameters.AddWithValue("@p_consign_flag", IIf(CbxConsignFlag.Checked = True, "*", DBNull.Value))
            ' Detail
            Command.Parameters.Add("@p_item", SqlDbType.VarChar)
            Command.Parameters.Add("@p_new_pack", SqlDbType.VarChar)
            Command.Parameters.Add("@p_old_pack", SqlDbType.VarChar)
            Command.Parameters.Add("@p_qty", SqlDbType.VarChar)
            Command.Parameters.Add("@p_wt", SqlDbType.VarChar)
            Command.Parameters.Add("@p_mat_code", SqlDbType.VarChar)
            Command.Parameters.Add("@p_size_T", SqlDbType.VarChar)
            Command.Parameters.Add("@p_size_W", SqlDbType.VarChar)
            Command.Parameters.Add("@p_size_L", SqlDbType.VarChar)
            Command.Parameters.Add("@p_coil_no", SqlDbType.VarChar)
            Command.Parameters.Add("@p_st_area", SqlDbType.VarChar)
            Command.Parameters.Add("@p_wh_code", SqlDbType.VarChar)
            Command.Parameters.Add("@p_unit_price_type", SqlDbType.VarChar)
            Command.Parameters.Add("@p_unit_price", SqlDbType.VarChar)
            Command.Parameters.AddWithValue("@p_user_id", LoginUser)
            Command.Parameters.Add("@p_out_pack_no", SqlDbType.VarChar, 255)
            Command.Parameters("@p_out_pack_no").Direction = ParameterDirection.Output
            Dim NewPacks As New System.Collections.Generic.List(Of Object)

            ' Rows are sent in table order, and the write-back loop after Commit relies on that
            ' order to pair each returned pack with its row.
            For Each Rows As DataRow In DataTable1.Rows
                Command.Parameters("@p_item").Value = Rows("ITEM")
                Command.Parameters("@p_new_pack").Value = Rows("NEW_PACK")
                Command.Parameters("@p_old_pack").Value = Rows("OLD_PACK")
                Command.Parameters("@p_qty").Value = Rows("QTY")
                Command.Parameters("@p_wt").Value = Rows("WT")
                Command.Parameters("@p_mat_code").Value = Rows("MAT_CODE")
                Command.Parameters("@p_size_T").Value = Rows("SIZE_T")
                Command.Parameters("@p_size_W").Value = Rows("SIZE_W")
                Command.Parameters("@p_size_L").Value = Rows("SIZE_L")
                Command.Parameters("@p_coil_no").Value = Rows("OLD_COIL")
                Command.Parameters("@p_st_area").Value = Rows("ST_AREA")
                Command.Parameters("@p_wh_code").Value = Rows("WH_CODE")
                Command.Parameters("@p_unit_price_type").Value = Rows("UNIT_PRICE_TYPE")
                Command.Parameters("@p_unit_price").Value = Rows("UNIT_PRICE")
                Command.ExecuteNonQuery()
                ' The pack number returned for each line is written back to NEW_PACK once the
                ' transaction commits. From then on, deleting that line goes through
                ' CS_CLAIM_CANCEL, and a later save passes the existing pack number.
                NewPacks.Add(Command.Parameters("@p_out_pack_no").Value)
            Next

            Transaction.Commit()
            ' NewPacks is filled in the same order as DataTable1.Rows, so index i pairs each
            ' returned pack with its row. Writing only after Commit leaves NEW_PACK untouched when
            ' the save fails.
            For i As Integer = 0 To NewPacks.Count - 1
                DataTable1.Rows(i)("NEW_PACK") = NewPacks(i)
            Next
            ' Showing the returned number means a second save passes it to the header procedure in
            ' place of the earlier text.
            TbxProcessNo.Text = NewProcessNo
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
