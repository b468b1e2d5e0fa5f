' Saves a special cutting result for one order sheet and job as a single SQL Server transaction,
' but only after validation succeeds. The click handler first works out the used and adjustment
' weights from the finished-goods and defect tables. It then calls stored procedures in a fixed
' order: a header row, one row per leftover material line, coil details for those lines, one row
' per finished-goods line, their coil details, defect lines, optional scrap and scrap-return rows,
' and finally a procedure that generates coil detail for the whole job. Pack numbers returned by
' the leftover and finished-goods procedures are written back into the grid rows before their coil
' details are matched, so those steps must keep this order. All commands share the form's
' connection and one transaction, committed only after the last call.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

#Region "Save Function"

    ''' <summary>
    ''' Runs when the save button is clicked. Form text boxes supply the header values and the
    ''' DataTables supply the per-line values. On success the form locks the save button and moves
    ''' to the fourth tab; on any exception only the message is shown.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' ValidatedSave is checked before the Try block and before the connection opens, so a
        ' False result leaves the database and the tables untouched.
        If ValidatedSave() = False Then Exit Sub

        Try
            ' AcceptChanges commits the pending row edits in every table the data set holds: rows
            ' marked deleted are removed and the rest become Unchanged. The loops below read
            ' current values straight from Rows, so they see the edited values either way.
            DataSet1.AcceptChanges()

            '=================================================================================================
            'BY CALCULATE MATERIAL
            '=================================================================================================

            CalMaterialUseResult()
            Dim TotalUseFGandDefectWT As Decimal = 0
            Dim TotalAdjWT As Decimal = 0

            ' GetSummaryField over ACTUAL_WT is taken for the finished-goods table and then added
            ' for the defect table. Both tables are read after CalMaterialUseResult has run just
            ' above.
            TotalUseFGandDefectWT = GetSummaryField(DataTable_FG, "ACTUAL_WT")
            TotalUseFGandDefectWT += GetSummaryField(DataTable_Defect, "ACTUAL_WT")

            ' Val reads leading numeric text and gives 0 for a blank or non-numeric box, so an
            ' empty scrap box counts as zero. Example: a used weight of 1000, finished goods plus
            ' defects of 950 and scrap of 30 give 1000 - 950 - 30 = 20. If finished goods and
            ' defects exceed the used weight, the result is negative and is sent as it is.
            TotalAdjWT = (Val(TbxUseWt.Text.Trim) - TotalUseFGandDefectWT - Val(TbxScrapKGs.Text.Trim))

            ' The connection opens inside Try and closes in Finally, so it is released whether the
            ' save succeeds or fails. Everything written below goes through the one transaction
            ' begun next.
            sqlconn.Open()
            ' Nothing below is committed until sqltran.Commit near the end. If any call throws,
            ' Commit is skipped, and closing the connection in Finally rolls back the pending
            ' SqlClient transaction, so no partial save stays in the database.
            Dim sqltran As SqlTransaction = sqlconn.BeginTransaction

            Dim sqlcmdUSE_WT, sqlcmdFG, sqlcmdDefect, sqlcmdScrap, sqlcmdCoilDetail, sqlcmdRemain As SqlClient.SqlCommand
            ' Use Wt Save Command
            sqlcmdUSE_WT = sqlconn.CreateCommand
            sqlcmdUSE_WT.Connection = sqlconn
            ' SqlClient requires every command run on a connection with a pending local
            ' transaction to have that transaction assigned; without it ExecuteNonQuery throws.
            ' The same pair of assignments is repeated for each command below.
            sqlcmdUSE_WT.Transaction = sqltran

            sqlcmdUSE_WT.CommandType = CommandType.StoredProcedure
            sqlcmdUSE_WT.CommandText = "[CS_CUTTING_RESULT_SPECIAL_HEADER]"
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_SCRAP_KG", GlobalFunction.ParamText(TbxScrapKGs.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_TOPEND_KG", GlobalFunction.ParamText(TbxTopEndKG.Text.Trim))
            ' A blank actual-scrap box is sent as DBNull rather than an empty string, and any
            ' other text is passed as typed. Most other header values go through
            ' GlobalFunction.ParamText instead.
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_ACTUAL_SCRAP", IIf(TbxActualScrap.Text.Trim = "", DBNull.Value, TbxActualScrap.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)

            ' The header receives the finished-goods plus defect total as the material used, along
            ' with the derived adjustment. Both were computed before the transaction started.
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_MAT_USE_WT", TotalUseFGandDefectWT)
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_ADJ_WT", TotalAdjWT)
            ' The cut date text is converted by DateFunction.ThDate2DBDate. The same conversion is
            ' repeated for each detail procedure, so all rows get the same date.
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))

            ' The before, use and remain quantities and weights come from the _R boxes, while the
            ' adjustment above was derived from TbxUseWt.
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_BEFORE_QTY", GlobalFunction.ParamText(TbxBeforeQty.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_BEFORE_WT", GlobalFunction.ParamText(TbxBeforeWt.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_USE_QTY", GlobalFunction.ParamText(TbxUseQty_R.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_USE_WT", GlobalFunction.ParamText(TbxUseWt_R.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_REMAIN_QTY", GlobalFunction.ParamText(TbxRemainQty_R.Text.Trim))
            sqlcmdUSE_WT.Parameters.AddWithValue("@p_REMAIN_WT", GlobalFunction.ParamText(TbxRemainWt_R.Text.Trim))

            sqlcmdUSE_WT.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' The header is written first, before any detail line, within the same transaction.
            sqlcmdUSE_WT.ExecuteNonQuery()

            '=================================================================================================
            'Save Remain 
            '=================================================================================================


            sqlcmdRemain = sqlconn.CreateCommand
            sqlcmdRemain.Connection = sqlconn
            sqlcmdRemain.Transaction = sqltran

            sqlcmdRemain.CommandType = CommandType.StoredProcedure
            sqlcmdRemain.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_MAT]"
            sqlcmdRemain.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmdRemain.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            sqlcmdRemain.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
            sqlcmdRemain.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
            sqlcmdRemain.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            ' These per-row parameters are declared once with their types and sizes, and only
            ' their values are replaced for each row, so one command object serves the whole loop.
            sqlcmdRemain.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            sqlcmdRemain.Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' The procedure returns the pack number it assigned through this output parameter,
            ' which is read after each call.
            sqlcmdRemain.Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
            sqlcmdRemain.Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

            Dim rowRemain As DataRow
            ' One procedure call is made per leftover-material row; an empty table makes no call.
            For Each rowRemain In DataTable_RemainMat.Rows

                sqlcmdRemain.Parameters("@p_PACK_NO").Value = rowRemain("PALLETE_NO")
                sqlcmdRemain.Parameters("@p_CUST_CODE").Value = rowRemain("CUST_CODE")
                sqlcmdRemain.Parameters("@p_OD").Value = rowRemain("OD")
                sqlcmdRemain.Parameters("@p_ID").Value = rowRemain("ID")
                sqlcmdRemain.Parameters("@p_SIZE").Value = rowRemain("SIZE")
                ' Thickness and width are parsed from the SIZE text by GlobalFunction helpers and
                ' sent as strings, and length is sent as returned. CStr throws if SIZE holds
                ' DBNull, and that exception aborts the whole save.
                sqlcmdRemain.Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(CStr(rowRemain("SIZE"))).ToString
                sqlcmdRemain.Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(CStr(rowRemain("SIZE"))).ToString
                sqlcmdRemain.Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(CStr(rowRemain("SIZE")))
                ' QTY feeds an Int parameter, so it must hold a value convertible to a whole
                ' number.
                sqlcmdRemain.Parameters("@p_ACTUAL_PC").Value = rowRemain("QTY")
                sqlcmdRemain.Parameters("@p_ACTUAL_WT").Value = rowRemain("WT")
                sqlcmdRemain.Parameters("@p_ST_AREA").Value = rowRemain("ST_AREA")
                sqlcmdRemain.Parameters("@p_COIL_DETAIL").Value = rowRemain("COIL_DETAIL")
                sqlcmdRemain.Parameters("@p_REMARK").Value = rowRemain("REMARK")

                sqlcmdRemain.ExecuteNonQuery()
                ' The returned pack number replaces the row's PALLETE_NO. The coil-detail loop
                ' next compares this returned value with DataTable1 PACK_NO, not the value the row
                ' held before, so this loop has to finish first.
                rowRemain("PALLETE_NO") = sqlcmdRemain.Parameters("@p_OUT_PACK_NO").Value

            Next

            '=================================================================================================
            'Save Coil Detail Remain
            '=================================================================================================


            sqlcmdCoilDetail = sqlconn.CreateCommand
            ' A separate command is built for the coil details of the leftover lines. Its VarChar
            ' parameters have no size, so SqlClient sizes them from each value set.
            sqlcmdCoilDetail.Connection = sqlconn
            sqlcmdCoilDetail.Transaction = sqltran
            sqlcmdCoilDetail.CommandType = CommandType.StoredProcedure
            sqlcmdCoilDetail.CommandText = "[CS_CUTTING_RESULT_SPECIAL_COIL_DETAIL]"
            sqlcmdCoilDetail.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            sqlcmdCoilDetail.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_COIL_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            sqlcmdCoilDetail.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            sqlcmdCoilDetail.Parameters.Add("@p_COIL_REMARK", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            Dim rowRemain_1, rowCoilDetail As DataRow
            ' For each leftover row, its pack and size are set once and then every DataTable1 row
            ' is scanned. A leftover row with no match produces no coil-detail call, and several
            ' matches produce several calls.
            For Each rowRemain_1 In DataTable_RemainMat.Rows
                sqlcmdCoilDetail.Parameters("@p_PACK_NO").Value = rowRemain_1("PALLETE_NO")
                ' PART_CODE is always sent as DBNull for these coil details.
                sqlcmdCoilDetail.Parameters("@p_PART_CODE").Value = DBNull.Value
                sqlcmdCoilDetail.Parameters("@p_SIZE").Value = rowRemain_1("SIZE")
                ' One call is made per DataTable1 row whose PACK_NO matches the leftover row's
                ' pack. Coil values come from the matched DataTable1 row.
                For Each rowCoilDetail In DataTable1.Rows
                    ' Both sides are compared as ToString values, so DBNull on either side becomes
                    ' an empty string, and two empty values count as a match.
                    If rowRemain_1("PALLETE_NO").ToString = rowCoilDetail("PACK_NO").ToString Then
                        sqlcmdCoilDetail.Parameters("@p_COIL_NO").Value = rowCoilDetail("COIL_NO")
                        sqlcmdCoilDetail.Parameters("@p_ACTUAL_PC").Value = rowCoilDetail("COIL_QTY")
                        sqlcmdCoilDetail.Parameters("@p_ACTUAL_WT").Value = rowCoilDetail("COIL_WT")
                        sqlcmdCoilDetail.Parameters("@p_COIL_REMARK").Value = rowCoilDetail("COIL_REMARK")
                        sqlcmdCoilDetail.ExecuteNonQuery()
                    End If
                Next
            Next




            '=================================================================================================
            'Save FG
            '=================================================================================================

            sqlcmdFG = sqlconn.CreateCommand
            sqlcmdFG.Connection = sqlconn
            sqlcmdFG.Transaction = sqltran

            sqlcmdFG.CommandType = CommandType.StoredProcedure
            ' Finished-goods lines use their own procedure but the same header values and per-row
            ' layout as the leftover lines, plus part code and customer PO number.
            sqlcmdFG.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_FG]"
            sqlcmdFG.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmdFG.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            sqlcmdFG.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
            sqlcmdFG.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
            sqlcmdFG.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            sqlcmdFG.Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            sqlcmdFG.Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcmdFG.Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
            sqlcmdFG.Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

            Dim rowFG As DataRow
            ' Runs once per finished-goods row; an empty table makes no call.
            For Each rowFG In DataTable_FG.Rows
                ' The row's current PACK_NO is sent in, and after the call it is replaced with the
                ' value the procedure returns.
                sqlcmdFG.Parameters("@p_PACK_NO").Value = rowFG("PACK_NO")
                sqlcmdFG.Parameters("@p_CUST_CODE").Value = rowFG("CUST_CODE")
                sqlcmdFG.Parameters("@p_PART_CODE").Value = rowFG("PART_CODE")
                sqlcmdFG.Parameters("@p_CUST_PO_NO").Value = rowFG("CUST_PO_NO")
                sqlcmdFG.Parameters("@p_OD").Value = rowFG("OD")
                sqlcmdFG.Parameters("@p_ID").Value = rowFG("ID")
                sqlcmdFG.Parameters("@p_SIZE").Value = rowFG("SIZE")
                sqlcmdFG.Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(CStr(rowFG("SIZE"))).ToString
                sqlcmdFG.Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(CStr(rowFG("SIZE"))).ToString
                sqlcmdFG.Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(CStr(rowFG("SIZE")))
                sqlcmdFG.Parameters("@p_ACTUAL_PC").Value = rowFG("ACTUAL_PC")
                sqlcmdFG.Parameters("@p_ACTUAL_WT").Value = rowFG("ACTUAL_WT")
                sqlcmdFG.Parameters("@p_ST_AREA").Value = rowFG("ST_AREA")
                sqlcmdFG.Parameters("@p_COIL_DETAIL").Value = rowFG("COIL_DETAIL")
                sqlcmdFG.Parameters("@p_REMARK").Value = rowFG("REMARK")
                sqlcmdFG.ExecuteNonQuery()
                ' This overwrite must happen before the finished-goods coil-detail loop, which
                ' matches DataTable2 PACK_NO against the returned value.
                rowFG("PACK_NO") = sqlcmdFG.Parameters("@p_OUT_PACK_NO").Value
            Next

            '=================================================================================================
            'Save COIL Detail of FG
            '=================================================================================================

            sqlcmdCoilDetail = sqlconn.CreateCommand
            ' A new command replaces the earlier coil-detail command. It calls the same procedure
            ' but also carries order sheet and job number parameters, which are filled in for each
            ' match.
            sqlcmdCoilDetail.Connection = sqlconn
            sqlcmdCoilDetail.Transaction = sqltran
            sqlcmdCoilDetail.CommandType = CommandType.StoredProcedure
            sqlcmdCoilDetail.CommandText = "[CS_CUTTING_RESULT_SPECIAL_COIL_DETAIL]"
            sqlcmdCoilDetail.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            sqlcmdCoilDetail.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_COIL_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            sqlcmdCoilDetail.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            sqlcmdCoilDetail.Parameters.Add("@p_COIL_REMARK", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_ORDER_SHEET_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.Add("@p_JOB_NO", SqlDbType.VarChar)
            sqlcmdCoilDetail.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            Dim rowFG_1 As DataRow
            ' Follows the same pattern as the leftover lines, but matches against DataTable2. A
            ' finished-goods row without a matching coil-detail row gets no call.
            For Each rowFG_1 In DataTable_FG.Rows
                sqlcmdCoilDetail.Parameters("@p_PACK_NO").Value = rowFG_1("PACK_NO")
                sqlcmdCoilDetail.Parameters("@p_PART_CODE").Value = DBNull.Value
                sqlcmdCoilDetail.Parameters("@p_SIZE").Value = rowFG_1("SIZE")
                For Each rowCoilDetail In DataTable2.Rows
                    ' As above, both values are compared as strings, so DBNull on either side
                    ' compares as an empty string.
                    If rowFG_1("PACK_NO").ToString = rowCoilDetail("PACK_NO").ToString Then
                        ' The values come from the matched coil-detail row, so each match writes
                        ' that row's coil fields.
                        sqlcmdCoilDetail.Parameters("@p_COIL_NO").Value = rowCoilDetail("COIL_NO")
                        sqlcmdCoilDetail.Parameters("@p_ACTUAL_PC").Value = rowCoilDetail("COIL_QTY")
                        sqlcmdCoilDetail.Parameters("@p_ACTUAL_WT").Value = rowCoilDetail("COIL_WT")
                        sqlcmdCoilDetail.Parameters("@p_COIL_REMARK").Value = rowCoilDetail("COIL_REMARK")
                        sqlcmdCoilDetail.Parameters("@p_ORDER_SHEET_NO").Value = TbxOrderSheetNo.Text.ToString
                        sqlcmdCoilDetail.Parameters("@p_JOB_NO").Value = CboJobNo.Text.ToString
                        sqlcmdCoilDetail.ExecuteNonQuery()
                    End If
                Next
            Next

            '=================================================================================================
            'Save Defect
            '=================================================================================================

            If DataTable_Defect.Rows.Count > 0 Then
                ' The defect command is built and run only when the defect table has rows; with
                ' none, the whole block is skipped.
                sqlcmdDefect = sqlconn.CreateCommand
                sqlcmdDefect.Connection = sqlconn
                sqlcmdDefect.Transaction = sqltran
                sqlcmdDefect.CommandType = CommandType.StoredProcedure
                sqlcmdDefect.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_DEFECT]"
                sqlcmdDefect.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmdDefect.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcmdDefect.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
                sqlcmdDefect.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                sqlcmdDefect.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

                sqlcmdDefect.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
                sqlcmdDefect.Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                sqlcmdDefect.Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                sqlcmdDefect.Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

                Dim rowDefect As DataRow
                ' One call per defect row, with the same per-row fields as finished goods except
                ' part code and customer PO number.
                For Each rowDefect In DataTable_Defect.Rows
                    sqlcmdDefect.Parameters("@p_PACK_NO").Value = rowDefect("PACK_NO")
                    sqlcmdDefect.Parameters("@p_CUST_CODE").Value = rowDefect("CUST_CODE")
                    sqlcmdDefect.Parameters("@p_OD").Value = rowDefect("OD")
                    sqlcmdDefect.Parameters("@p_ID").Value = rowDefect("ID")
                    sqlcmdDefect.Parameters("@p_SIZE").Value = rowDefect("SIZE")
                    sqlcmdDefect.Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(CStr(rowDefect("SIZE"))).ToString
                    sqlcmdDefect.Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(CStr(rowDefect("SIZE"))).ToString
                    sqlcmdDefect.Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(CStr(rowDefect("SIZE")))
                    sqlcmdDefect.Parameters("@p_ACTUAL_PC").Value = rowDefect("ACTUAL_PC")
                    sqlcmdDefect.Parameters("@p_ACTUAL_WT").Value = rowDefect("ACTUAL_WT")
                    sqlcmdDefect.Parameters("@p_ST_AREA").Value = rowDefect("ST_AREA")
                    sqlcmdDefect.Parameters("@p_COIL_DETAIL").Value = rowDefect("COIL_DETAIL")
                    sqlcmdDefect.Parameters("@p_REMARK").Value = rowDefect("REMARK")

                    ' Defect rows keep their own PACK_NO after the call; nothing is copied back,
                    ' and no coil detail is saved for them here.
                    sqlcmdDefect.ExecuteNonQuery()
                Next
            End If
            '=================================================================================================
            'Save Scrap
            '=================================================================================================

            If Not TbxScrap.Text.Trim = "" Then
                ' Runs only when the scrap box holds non-blank text. That text is sent as the
                ' pallet number, the header pallet number is sent as the coil number, and the
                ' quantity is the fixed text "1".
                sqlcmdScrap = sqlconn.CreateCommand
                sqlcmdScrap.Connection = sqlconn
                sqlcmdScrap.Transaction = sqltran
                sqlcmdScrap.CommandType = CommandType.StoredProcedure
                sqlcmdScrap.CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                sqlcmdScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmdScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcmdScrap.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
                sqlcmdScrap.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrap.Text.Trim)
                sqlcmdScrap.Parameters.AddWithValue("@p_QTY", "1")
                ' The scrap weight is passed as the raw text of TbxScrapWg, whereas the header's
                ' scrap kilograms went through ParamText.
                sqlcmdScrap.Parameters.AddWithValue("@p_WG", TbxScrapWg.Text.Trim)
                sqlcmdScrap.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                sqlcmdScrap.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                sqlcmdScrap.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                sqlcmdScrap.ExecuteNonQuery()
            End If

            ' A scrap return is saved only when CheckEdit1 is ticked. It calls the same scrap
            ' procedure with the number, quantity and weight from the return boxes, and both scrap
            ' calls can run in one save.
            If CheckEdit1.Checked = True Then
                Dim sqlcmdScrapReturn As SqlClient.SqlCommand
                sqlcmdScrapReturn = sqlconn.CreateCommand
                sqlcmdScrapReturn.Connection = sqlconn
                sqlcmdScrapReturn.Transaction = sqltran
                sqlcmdScrapReturn.CommandType = CommandType.StoredProcedure
                sqlcmdScrapReturn.CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrapReturnNo.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_QTY", TbxScrapReturnQty.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@p_WG", TbxScrapReturnWg.Text.Trim)
                sqlcmdScrapReturn.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                sqlcmdScrapReturn.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                sqlcmdScrapReturn.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                sqlcmdScrapReturn.ExecuteNonQuery()
            End If

            '=================================================================================================
            'GENERATE COIL DETAIL
            '=================================================================================================

            sqlcmdScrap = sqlconn.CreateCommand
            ' The sqlcmdScrap variable is reused for a fresh command. This call comes after all
            ' line and coil-detail inserts in the same transaction, so it runs on the rows written
            ' above; it takes only the order sheet, job and user.
            sqlcmdScrap.Connection = sqlconn
            sqlcmdScrap.Transaction = sqltran
            sqlcmdScrap.CommandType = CommandType.StoredProcedure
            sqlcmdScrap.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_GENERATE_COIL_DETAIL]"
            sqlcmdScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmdScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            sqlcmdScrap.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcmdScrap.ExecuteNonQuery()


            ' Commit makes every write above durable at once; until here, another session sees
            ' none of them.
            sqltran.Commit()
            MsgBox("Data Save Completed.")
            ' These UI changes run only after a successful commit. When an exception occurs they
            ' are skipped, so the save button stays enabled and the form stays on its current tab.
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
            XtraTabPage4.PageEnabled = True
            XtraTabControl1.SelectedTabPage = XtraTabPage4
        Catch ex As Exception
            ' Only the exception message is shown; the transaction was never committed.
            MsgBox(ex.Message)
        Finally
            ' This runs on every path, including when Open itself failed, and closing the
            ' connection ends any uncommitted transaction.
            sqlconn.Close()
        End Try
    End Sub

#End Region


End Class
