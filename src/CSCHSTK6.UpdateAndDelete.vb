' Loads a selected stock row into the edit fields, then updates or deletes that record through
' stored procedures on the shared connection sqlconn. A grid click fills the text boxes from
' DataTable2 and enables the Update and Delete buttons. Update first checks cs_mother_coil to
' refuse coils already consumed, then sends the edited values in one transaction. Both actions
' finish by clearing the fields, reloading the grid through LoadData and disabling the buttons, so
' a row must be clicked again before the next edit.
Imports System.Data.SqlClient
Partial Public Class CSCHSTK6
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView2.Click
        ' Acts only while GridControl1 has focus, so clicks that arrive otherwise leave the fields
        ' and buttons unchanged.
        If GridControl1.IsFocused = True Then
            If DataTable2.Rows.Count <= 0 Then Return
            Dim dr As DataRow
            ' Scans every row of DataTable2 for the focused MAT_NO, comparing as strings; if
            ' several rows match, the last one's values stay in the fields.
            For Each dr In DataTable2.Rows
                If dr.Item("MAT_NO") = GridView2.GetFocusedRowCellValue("MAT_NO").ToString Then
                    TbxOrderNo.Text = dr.Item("ORDER_NO")
                    TbxContractNo.Text = dr.Item("CONTRACT_NO")
                    TbxLCNo.Text = dr.Item("LC_NO")
                    TbxVSSL.Text = dr.Item("VSSL_NAME")

                    TbxMakerCode.Text = dr.Item("MAKER_CODE")
                    TbxWLDate.Text = dr.Item("WL_DATE")
                    TbxPriceBath.Text = dr.Item("UNIT_PRICE_THB")
                    TbxPriceUSD.Text = dr.Item("UNIT_PRICE_USD")

                    TbxCerti.Text = dr.Item("CERT_NO")
                    TbxCertiDate.Text = dr.Item("CERT_DATE")
                    TbxJISNo.Text = dr.Item("JIS_NO")

                    ' The import type lookup is keyed by an integer, so the stored value is
                    ' converted before it is assigned. A NULL leaves the lookup with no selection.
                    LueImportType.EditValue = If(IsDBNull(dr.Item("IMPORT_TYPE")), Nothing, CObj(CInt(dr.Item("IMPORT_TYPE"))))

                    GTbxMatNo.Text = dr.Item("MAT_NO")
                    TbxCheckStockMatNo.Text = dr.Item("IN_NO")
                    GTbxMillNo.Text = dr.Item("HEAT_NO")
                    GTbxSpec.Text = dr.Item("MAT_SPEC")
                    GTbxMatCode.Text = dr.Item("MAT_CODE")
                    GTbxSize.Text = dr.Item("SIZE")
                    GTbxCoilNo.Text = dr.Item("COIL_NO")
                    GTbxOD.Text = dr.Item("OD")
                    GTbxID.Text = dr.Item("ID")
                    GTbxHRB.Text = dr.Item("HRB")
                    GTbxCustomer.Text = dr.Item("CUST_CODE")
                    GTbxQty.Text = dr.Item("IN_QTY")
                    GTbxWT.Text = dr.Item("IN_WT")
                    ' A CONSIGN_FLAG of "*" ticks the box; any other value, including NULL, leaves
                    ' it clear. Update maps this back to "*" or NULL.
                    GChkConsignment.Checked = IIf(dr.Item("CONSIGN_FLAG").ToString = "*", True, False)

                    GTbxGrade.Text = dr.Item("GRADE")
                    ' The storage area is read from the focused grid row rather than from
                    ' DataTable2.
                    GTbxStArea.Text = GridView2.GetFocusedRowCellValue("ST_AREA").ToString

                    BtnDel.Visible = True
                    BtnUpdate.Visible = True

                    BtnDel.Enabled = True
                    BtnUpdate.Enabled = True
                End If
            Next
        End If
    End Sub

    Private Sub TbxMakerCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMakerCode.Leave
        ' A blank or whitespace-only code clears both the code and the name without querying the
        ' database.
        If TbxMakerCode.Text.Trim = "" Then
            TbxMakerCode.Text = ""
            TbxMakerName.Text = ""
            Return
        End If

        Try
            sqlconn.Open()

            Dim CmdChkExit As SqlCommand = sqlconn.CreateCommand
            ' Only makers with a NULL CANCEL_FLAG count as found.
            CmdChkExit.CommandText = " select MAKER_CODE, MAKER_NAME from CS_Maker " &
                                 " where CANCEL_FLAG is NULL and MAKER_CODE = @MAKER_CODE "
            CmdChkExit.Parameters.AddWithValue("@MAKER_CODE", TbxMakerCode.Text.Trim)
            Dim dr As SqlDataReader = CmdChkExit.ExecuteReader
            If dr.Read Then
                ' On a match the code is rewritten as stored, so surrounding spaces typed by the
                ' user are removed.
                TbxMakerCode.Text = dr.Item("MAKER_CODE").ToString
                TbxMakerName.Text = dr.Item("MAKER_NAME").ToString
            Else
                MsgBox("This [Maker] not Found.")
                ' On a miss, focus returns to the code box and the name keeps its previous text.
                TbxMakerCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' ValidatedSave gates the whole save, and an input date is also required. Either failure
        ' leaves the edited fields in place when Exit Sub returns.
        If ValidatedSave() = True Then
            If TbxInputDate.Text.Trim = "" Then
                MsgBox("Please Fill [Input Date] before Input.")
                TbxInputDate.Focus()
                Exit Sub
            End If

            DataTable3.Clear()
            DataTable4.Clear()
            Try
                Dim StrMatno As String = ""

                ' Database work happens only when a record was loaded, since the grid click is
                ' what fills TbxCheckStockMatNo with IN_NO.
                If TbxCheckStockMatNo.Text <> "" Then
                    sqlconn.Open()

                    ' ====== Check Mother Coil ว่าถูก Cutting ไปแล้วรึยัง =======================

                    Dim checksql As New SqlDataAdapter
                    checksql.SelectCommand = sqlconn.CreateCommand
                    ' A coil whose remain_wt differs from p_remain_wt has been partly cut, so it
                    ' is reported as used and the update stops.
                    checksql.SelectCommand.CommandText = " select * from cs_mother_coil " &
                                                         " where remain_wt <> p_remain_wt and mat_no = @MAT_NO  "
                    checksql.SelectCommand.Parameters.AddWithValue("@MAT_NO", GridView2.GetFocusedRowCellValue("MAT_NO").ToString)
                    checksql.Fill(DataTable3)

                    If DataTable3.Rows.Count <> 0 Then
                        MsgBox("Can't Update Because Mat no.['" & GridView2.GetFocusedRowCellValue("MAT_NO").ToString & "'] Use in Ordersheet ")

                        ' Exit Sub skips the clearing and reloading at the end of the handler;
                        ' Finally still closes the connection.
                        Exit Sub

                    Else

                        ' This second check reuses the same @MAT_NO parameter against the
                        ' cs_mother_coil table in the lorroza_factory_boi database. Fill appends
                        ' to DataTable3, which the first check left empty, so the count reflects
                        ' only this query.
                        checksql.SelectCommand.CommandText = " select * from lorroza_factory_boi.dbo.cs_mother_coil " &
                                                            " where remain_wt = p_remain_wt and mat_no = @MAT_NO  "
                        checksql.Fill(DataTable3)

                        If DataTable3.Rows.Count <> 0 Then
                            MsgBox("Can't Update Because Mat no.['" & GridView2.GetFocusedRowCellValue("MAT_NO").ToString & "'] Use in Ordersheet ")

                            Exit Sub
                        End If

                    End If

                    Dim sqlTransaction As SqlTransaction
                    sqlTransaction = sqlconn.BeginTransaction

                    Dim SQLCmd As SqlCommand = sqlconn.CreateCommand
                    SQLCmd.Connection = sqlconn
                    SQLCmd.Transaction = sqlTransaction
                    SQLCmd.CommandType = CommandType.StoredProcedure

                    ' CheckEdit1 selects the BOI variant of the update procedure; both receive the
                    ' same parameter list.
                    If CheckEdit1.Checked = True Then
                        SQLCmd.CommandText = "[CSCHSTK6_UPDATE_BOI]"
                    Else
                        SQLCmd.CommandText = "[CSCHSTK6_UPDATE]"
                    End If

                    ' Thai-formatted dates from the text boxes are converted by
                    ' DateFunction.ThDate2DBDate before being sent.
                    SQLCmd.Parameters.AddWithValue("@p_inputdate", DateFunction.ThDate2DBDate(TbxInputDate.Text.Trim))
                    SQLCmd.Parameters.AddWithValue("@p_mat_no", GTbxMatNo.Text.Trim)
                    SQLCmd.Parameters.AddWithValue("@p_checkstock_mat_no", TbxCheckStockMatNo.Text)
                    ' The PO number is filled with the same IN_NO value as the check-stock number,
                    ' and the lot and sub-lot are fixed at "1".
                    SQLCmd.Parameters.AddWithValue("@p_po_no", TbxCheckStockMatNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_lot_no", "1")
                    SQLCmd.Parameters.AddWithValue("@p_SUB_LOT_NO", "1")

                    SQLCmd.Parameters.AddWithValue("@p_order_no", TbxOrderNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_contract_no", TbxContractNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_lc_no", TbxLCNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_maker_code", TbxMakerCode.Text)
                    SQLCmd.Parameters.AddWithValue("@p_wl_date", DateFunction.ThDate2DBDate(TbxWLDate.Text))

                    SQLCmd.Parameters.AddWithValue("@p_mat_code", GTbxMatCode.Text)
                    ' Size is split on X after upper-casing, so "1.2x100x200" gives T=1.2, W=100,
                    ' L=200. Text with fewer than two X separators raises an exception here,
                    ' before the procedure runs, and the catch shows its message without
                    ' committing.
                    Dim Sizeinput() As String = GTbxSize.Text.ToUpper.Split("X"c)
                    SQLCmd.Parameters.AddWithValue("@p_size_T", Sizeinput(0))
                    SQLCmd.Parameters.AddWithValue("@p_size_W", Sizeinput(1))
                    SQLCmd.Parameters.AddWithValue("@p_size_L", Sizeinput(2))

                    SQLCmd.Parameters.AddWithValue("@p_consign_flag", IIf(GChkConsignment.Checked = True, "*", DBNull.Value))
                    SQLCmd.Parameters.AddWithValue("@p_vssl_name", TbxVSSL.Text)
                    SQLCmd.Parameters.AddWithValue("@p_cert_no", TbxCerti.Text)
                    SQLCmd.Parameters.AddWithValue("@p_cert_date", DateFunction.ThDate2DBDate(TbxCertiDate.Text))
                    SQLCmd.Parameters.AddWithValue("@p_unit_price_thb", TbxPriceBath.Text)
                    SQLCmd.Parameters.AddWithValue("@p_unit_price_usd", TbxPriceUSD.Text)
                    SQLCmd.Parameters.AddWithValue("@p_jis_no", TbxJISNo.Text)
                    ' An empty import type lookup is sent as NULL rather than Nothing, mirroring
                    ' how a NULL was loaded into it.
                    SQLCmd.Parameters.AddWithValue("@p_import_type", IIf(LueImportType.EditValue Is Nothing, DBNull.Value, LueImportType.EditValue))

                    ' The procedure returns a material number through this VarChar(255) output
                    ' parameter.
                    SQLCmd.Parameters.Add("@p_OUT_MAT_NO", SqlDbType.VarChar, 255)
                    SQLCmd.Parameters("@p_OUT_MAT_NO").Direction = ParameterDirection.Output
                    SQLCmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

                    SQLCmd.Parameters.AddWithValue("@p_coil_no01", GTbxCoilNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_mat_no01", GTbxMatNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_heat_no01", GTbxMillNo.Text)
                    SQLCmd.Parameters.AddWithValue("@p_od01", GTbxOD.Text)
                    SQLCmd.Parameters.AddWithValue("@p_id01", GTbxID.Text)
                    SQLCmd.Parameters.AddWithValue("@p_cust_code", GTbxCustomer.Text)
                    SQLCmd.Parameters.AddWithValue("@p_in_qty01", GTbxQty.Text)
                    SQLCmd.Parameters.AddWithValue("@p_in_wt01", GTbxWT.Text)
                    SQLCmd.Parameters.AddWithValue("@p_st_area", GTbxStArea.Text)
                    SQLCmd.Parameters.AddWithValue("@p_grade01", GTbxGrade.Text)
                    SQLCmd.Parameters.AddWithValue("@p_hrb01", GTbxHRB.Text)
                    SQLCmd.Parameters.AddWithValue("@p_commodity", DBNull.Value)

                    SQLCmd.ExecuteNonQuery()

                    ' Commit happens only after the procedure returns without error. Any exception
                    ' goes to the catch, which shows its message, and the transaction is never
                    ' committed.
                    sqlTransaction.Commit()

                    sqlconn.Close()

                    DataTable3.Clear()
                    DataTable4.Clear()
                End If

                ' This message is shown even when no record was loaded and the database block was
                ' skipped.
                MsgBox("Data Update Completed.")
                LoadData()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        ' This reset runs after a successful save, after a caught error and when ValidatedSave
        ' fails. LoadData therefore runs twice after a successful update.
        ClearControl()
        LoadData()
        BtnDel.Enabled = False
        BtnUpdate.Enabled = False
    End Sub

    Private Sub BtnDel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' The confirmation names the focused MAT_NO, but the deletion itself is keyed on that
        ' row's IN_NO.
        If MsgBox("Do you want to delete Mat No ['" & GridView2.GetFocusedRowCellValue("MAT_NO").ToString & "' ]", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                sqlconn.Open()

                Dim sqlTransaction As SqlTransaction
                sqlTransaction = sqlconn.BeginTransaction

                Dim SQLCmd As SqlCommand = sqlconn.CreateCommand
                SQLCmd.Connection = sqlconn
                SQLCmd.Transaction = sqlTransaction
                SQLCmd.CommandType = CommandType.StoredProcedure
                ' Deletion passes only the check-stock number and the user; any related rows are
                ' left to the procedure.
                SQLCmd.CommandText = "[CSCHSTK6_DELETE]"

                SQLCmd.Parameters.AddWithValue("@p_checkstock_mat_no", GridView2.GetFocusedRowCellValue("IN_NO").ToString)
                SQLCmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

                SQLCmd.ExecuteNonQuery()

                sqlTransaction.Commit()

                ' The form is reset and the buttons disabled only after the commit, so a failed
                ' delete keeps the current selection for another try.
                MsgBox("Data Save Completed.")
                ClearControl()
                LoadData()
                BtnDel.Enabled = False
                BtnUpdate.Enabled = False

                sqlconn.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closing an already closed SqlConnection is harmless, so the connection is closed
                ' here on every path, including after the earlier close on success.
                sqlconn.Close()
            End Try
        End If
    End Sub

End Class
