' Saves the inspection tab's measurement rows for the current order sheet and job. After
' ValidatedSaveInspection passes, and when IsExistLoadInspectionCheck returns True, rows in
' CS_PLANNING_MESUREMENT matching the order sheet and job number are deleted. Each row of
' DataTable4 is then sent through the stored procedure CS_PLANNING_MESUREMNET_SAVE. Header values
' from the form's text boxes and combos are bound once, and the per-row parameters are overwritten
' on every loop pass. The delete and all inserts share one transaction on the form-level sqlconn,
' committed only after the last row.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form
#Region "new"

#Region "Function new Tab Inspection"
#Region "Button Event new Tab Inspection"
    ''' <summary>
    ''' Runs the whole save as one unit: an optional delete, then one stored-procedure call per
    ''' qualifying row, with nothing made permanent until the single Commit after the loop.
    ''' </summary>
    Private Sub BtnSaveInspection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveInspection.Click
        ' When validation fails, the handler does nothing at all: no connection is opened and no
        ' message is shown from here.
        If ValidatedSaveInspection() Then
            ' Stays Nothing unless the delete branch starts a transaction. The insert block tests
            ' it to decide whether to open the connection and whether to begin a new transaction.
            Dim deleteTrn As SqlClient.SqlTransaction = Nothing
            If IsExistLoadInspectionCheck() Then
                Try
                    ' sqlconn is a single form-level connection. On success it stays open with the
                    ' delete pending in deleteTrn, and the insert block below reuses both.
                    sqlconn.Open()
                    ' This transaction is not committed here. The Commit after the insert loop
                    ' covers both the delete and the inserts.
                    deleteTrn = sqlconn.BeginTransaction
                    Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = deleteTrn
                    ' The delete is keyed by the same trimmed order sheet and job values that are
                    ' later bound to the stored procedure. As a result, the rows for that pair are
                    ' replaced rather than added to.
                    sqlcmd.CommandText = "DELETE FROM CS_PLANNING_MESUREMENT " + _
                                                     "WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO " + _
                                                     "AND [JOB_NO] = @JOBNO "
                    sqlcmd.Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim())
                    sqlcmd.Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim())
                    sqlcmd.Parameters.AddWithValue("@CUT_L", CboCutL.Text.Trim())
                    sqlcmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    sqlconn.Close()
                    Exit Sub
                End Try
            End If
            ' This block runs when the delete succeeded or was not needed.
            Try
                ' After a successful delete the connection is already open, and calling Open again
                ' on an open SqlConnection throws. It is therefore opened only when the delete
                ' branch did not run.
                If deleteTrn Is Nothing Then sqlconn.Open()
                Dim sqltrn As SqlClient.SqlTransaction
                Dim sqlcmd As SqlClient.SqlCommand
                ' If(a, b) returns a unless it is Nothing. After a delete, sqltrn is the same
                ' transaction, so the delete and inserts commit or vanish together. Without a
                ' delete, a fresh transaction is begun.
                sqltrn = If(deleteTrn, sqlconn.BeginTransaction)
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = sqltrn
                ' With CommandType.StoredProcedure, CommandText is taken as a procedure name, and
                ' the parameter names must match the procedure's own parameters.
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_PLANNING_MESUREMNET_SAVE]"
                ' These three header values are set once and stay the same for every row sent in
                ' the loop below.
                sqlcmd.Parameters.AddWithValue("@P_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                sqlcmd.Parameters.AddWithValue("@P_JOB_NO", CboJobNo.Text.Trim())
                sqlcmd.Parameters.AddWithValue("@P_JOB_TYPE", TbxJobType.Text.Trim())
                ' Parameters added without a value only declare a name and type here. Their values
                ' are assigned per row inside the loop, so one command object serves every row.
                sqlcmd.Parameters.Add("@P_ITEM", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_TIMES", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_SUB_COIL_NO", SqlDbType.VarChar)
                ' Blank text becomes DBNull; otherwise the text is converted by
                ' DateFunction.ThDate2DBDate. IIf evaluates both branches, so ThDate2DBDate is
                ' still called with an empty string, and only its result is discarded.
                sqlcmd.Parameters.AddWithValue("@P_INSPECTION_DATE", IIf(TbxActualCutDate.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim())))
                sqlcmd.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CUST_PO_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CUST_REF_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_QTY", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_WT", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_EYE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_RESULT_TYPE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_REMARK", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CUT_L", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_CUT_W", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_WIDTH", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_COIL_WT", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_DELIVERY_TO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_I_DELIVERY_DATE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CONSIGNEE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_SUP_NAME", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_SUBCON_FLAG", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_RUN_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_PART_CODE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_ACTUAL_COIL_WT", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_RUN_ORDER", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_CUT_ORDER", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_LIMIT_THICK_PLUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_THICK_MINUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_THICK_MIN", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_THICK_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_WIDTH_PLUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_WIDTH_MINUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_WIDTH_MIN", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_WIDTH_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_LENGTH_PLUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_LENGTH_MINUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_LENGTH_MIN", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_LENGTH_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_CROSS_PLUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_CROSS_MINUS", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_CROSS_MIN", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_CROSS_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_BURR_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_CAMBER_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_WAVE_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_LIMIT_FLATNESS_MAX", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_W1", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_W2", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_T1", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_T2", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_B1", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_B2", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_L1", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_ID", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_OD", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_C1", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_C2", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_F", SqlDbType.Decimal)
                sqlcmd.Parameters.Add("@P_OK", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_NG", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_SP", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_INSPECTION_REMARK", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_W1_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_W2_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_T1_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_T2_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_B1_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_B2_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_C1_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_C2_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_F_C", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_MC_SIZE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CUT_MACHINE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_ACTUAL_CUT_DATE", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_HEAT_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_BK", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_TL", SqlDbType.Int)
                sqlcmd.Parameters.Add("@P_SL", SqlDbType.Int)
                ' The blank test compares the untrimmed text, so an entry made only of spaces is
                ' sent as those spaces rather than as DBNull.
                sqlcmd.Parameters.AddWithValue("@P_MICROMETER", IIf(TbxMicrometer.Text = "", DBNull.Value, TbxMicrometer.Text))
                sqlcmd.Parameters.AddWithValue("@P_VERNIER", IIf(TbxVernier.Text = "", DBNull.Value, TbxVernier.Text))
                sqlcmd.Parameters.AddWithValue("@P_DIAL_GAUGE", IIf(TbxDialGuage.Text = "", DBNull.Value, TbxDialGuage.Text))
                sqlcmd.Parameters.AddWithValue("@P_OTHER", IIf(TbxOther.Text = "", DBNull.Value, TbxOther.Text))
                sqlcmd.Parameters.AddWithValue("@P_USER_ID_INSPECTION", IIf(TbxInspectionUserID.Text = "", DBNull.Value, TbxInspectionUserID.Text))
                ' The combo EditValue objects are passed without conversion or blank checks,
                ' unlike the text boxes above.
                sqlcmd.Parameters.AddWithValue("@p_IS_SPOOL", cboSlitSpool.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_BURR", cboSlitBurr.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_PACK_TYPE", cboSlitPackType.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_PALLET_TYPE", cboSlitPalletType.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_UNDER_PALLET", cboSlitUnderPallet.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_EYE", cboSlitEye.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_SPACER", cboSlitSpacer.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_PACKING", cboSlitPacking.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_CABLE", cboSlitCable.EditValue)
                sqlcmd.Parameters.AddWithValue("@p_IS_SAMPLE", cboSlitSample.EditValue)
                ' The login user is bound once as the acting user for every row saved in this
                ' call.
                sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                ' Each pass overwrites every per-row parameter value on the same command. A column
                ' missing from DataTable4 raises an exception here, which lands in the Catch
                ' before Commit.
                For Each row As DataRow In DataTable4.Rows
                    sqlcmd.Parameters("@P_ITEM").Value = row("ITEM")
                    ' TIMES is fixed at 1 for every row; no row value feeds it.
                    sqlcmd.Parameters("@P_TIMES").Value = 1
                    sqlcmd.Parameters("@P_SUB_COIL_NO").Value = row("SUB_COIL_NO")

                    sqlcmd.Parameters("@P_PACK_NO").Value = row("PACK_NO")
                    sqlcmd.Parameters("@P_CUST_PO_NO").Value = row("CUST_PO_NO")
                    sqlcmd.Parameters("@P_CUST_REF_NO").Value = row("CUST_REF_NO")
                    sqlcmd.Parameters("@P_SIZE").Value = row("SIZE")
                    ' Val reads leading digits from the text and returns 0 when none are found.
                    ' For example, "12" gives 12, "12.5" gives 12.5 before being sent as Int, and
                    ' a DBNull cell (ToString is "") gives 0.
                    sqlcmd.Parameters("@P_QTY").Value = Val(row("QTY").ToString)
                    ' Cells bound directly pass through as they are, so a DBNull cell reaches the
                    ' procedure as a database NULL.
                    sqlcmd.Parameters("@P_WT").Value = row("WT")
                    sqlcmd.Parameters("@P_EYE").Value = row("EYE")
                    sqlcmd.Parameters("@P_RESULT_TYPE").Value = row("RESULT_TYPE")
                    sqlcmd.Parameters("@P_REMARK").Value = row("REMARK")
                    sqlcmd.Parameters("@P_MAT_NO").Value = row("MAT_NO")
                    sqlcmd.Parameters("@P_CUT_L").Value = Val(row("CUT_L").ToString)
                    sqlcmd.Parameters("@P_CUT_W").Value = Val(row("CUT_W").ToString)
                    sqlcmd.Parameters("@P_WIDTH").Value = row("WIDTH")
                    sqlcmd.Parameters("@P_COIL_WT").Value = row("COIL_WT")
                    sqlcmd.Parameters("@P_DELIVERY_TO").Value = row("DELIVERY_TO")
                    ' Same blank-to-DBNull rule as the header inspection date, applied per row.
                    ' The ThDate2DBDate call also runs on blank cells because of IIf.
                    sqlcmd.Parameters("@P_I_DELIVERY_DATE").Value = IIf(row("I_DELIVERY_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(row("I_DELIVERY_DATE").ToString()))
                    sqlcmd.Parameters("@P_CONSIGNEE").Value = row("CONSIGNEE")
                    sqlcmd.Parameters("@P_SUP_NAME").Value = row("SUP_NAME")
                    sqlcmd.Parameters("@P_SUBCON_FLAG").Value = row("SUBCON_FLAG")
                    sqlcmd.Parameters("@P_RUN_NO").Value = row("RUN_NO")
                    sqlcmd.Parameters("@P_PART_CODE").Value = row("PART_CODE")
                    sqlcmd.Parameters("@P_ACTUAL_COIL_WT").Value = row("ACTUAL_COIL_WT")
                    sqlcmd.Parameters("@P_RUN_ORDER").Value = Val(row("RUN_ORDER").ToString)
                    sqlcmd.Parameters("@P_CUT_ORDER").Value = Val(row("CUT_ORDER").ToString)
                    sqlcmd.Parameters("@P_LIMIT_THICK_PLUS").Value = row("LIMIT_THICK_PLUS")
                    sqlcmd.Parameters("@P_LIMIT_THICK_MINUS").Value = row("LIMIT_THICK_MINUS")
                    sqlcmd.Parameters("@P_LIMIT_THICK_MIN").Value = row("LIMIT_THICK_MIN")
                    sqlcmd.Parameters("@P_LIMIT_THICK_MAX").Value = row("LIMIT_THICK_MAX")
                    sqlcmd.Parameters("@P_LIMIT_WIDTH_PLUS").Value = row("LIMIT_WIDTH_PLUS")
                    sqlcmd.Parameters("@P_LIMIT_WIDTH_MINUS").Value = row("LIMIT_WIDTH_MINUS")
                    sqlcmd.Parameters("@P_LIMIT_WIDTH_MIN").Value = row("LIMIT_WIDTH_MIN")
                    sqlcmd.Parameters("@P_LIMIT_WIDTH_MAX").Value = row("LIMIT_WIDTH_MAX")
                    sqlcmd.Parameters("@P_LIMIT_LENGTH_PLUS").Value = row("LIMIT_LENGTH_PLUS")
                    sqlcmd.Parameters("@P_LIMIT_LENGTH_MINUS").Value = row("LIMIT_LENGTH_MINUS")
                    sqlcmd.Parameters("@P_LIMIT_LENGTH_MIN").Value = row("LIMIT_LENGTH_MIN")
                    sqlcmd.Parameters("@P_LIMIT_LENGTH_MAX").Value = row("LIMIT_LENGTH_MAX")
                    sqlcmd.Parameters("@P_LIMIT_CROSS_PLUS").Value = row("LIMIT_CROSS_PLUS")
                    sqlcmd.Parameters("@P_LIMIT_CROSS_MINUS").Value = row("LIMIT_CROSS_MINUS")
                    sqlcmd.Parameters("@P_LIMIT_CROSS_MIN").Value = row("LIMIT_CROSS_MIN")
                    sqlcmd.Parameters("@P_LIMIT_CROSS_MAX").Value = row("LIMIT_CROSS_MAX")
                    sqlcmd.Parameters("@P_LIMIT_BURR_MAX").Value = row("LIMIT_BURR_MAX")
                    sqlcmd.Parameters("@P_LIMIT_CAMBER_MAX").Value = row("LIMIT_CAMBER_MAX")
                    sqlcmd.Parameters("@P_LIMIT_WAVE_MAX").Value = row("LIMIT_WAVE_MAX")
                    sqlcmd.Parameters("@P_LIMIT_FLATNESS_MAX").Value = row("LIMIT_FLATNESS_MAX")
                    sqlcmd.Parameters("@P_W1").Value = row("W1")
                    sqlcmd.Parameters("@P_W2").Value = row("W2")
                    sqlcmd.Parameters("@P_T1").Value = row("T1")
                    sqlcmd.Parameters("@P_T2").Value = row("T2")
                    sqlcmd.Parameters("@P_B1").Value = row("B1")
                    sqlcmd.Parameters("@P_B2").Value = row("B2")
                    sqlcmd.Parameters("@P_L1").Value = row("L1")
                    sqlcmd.Parameters("@P_ID").Value = row("ID")
                    sqlcmd.Parameters("@P_OD").Value = row("OD")
                    sqlcmd.Parameters("@P_C1").Value = row("C1")
                    sqlcmd.Parameters("@P_C2").Value = row("C2")
                    sqlcmd.Parameters("@P_F").Value = row("F")
                    ' The OK, NG and SP values come from the OK_SLIT, NG_SLIT and SP_SLIT columns.
                    ' An empty or DBNull cell is sent as NULL, and anything else is sent as its
                    ' text.
                    sqlcmd.Parameters("@P_OK").Value = IIf(row("OK_SLIT").ToString = "", DBNull.Value, row("OK_SLIT").ToString)
                    sqlcmd.Parameters("@P_NG").Value = IIf(row("NG_SLIT").ToString = "", DBNull.Value, row("NG_SLIT").ToString)
                    sqlcmd.Parameters("@P_SP").Value = IIf(row("SP_SLIT").ToString = "", DBNull.Value, row("SP_SLIT").ToString)
                    sqlcmd.Parameters("@P_INSPECTION_REMARK").Value = row("INSPECTION_REMARK")
                    ' The nine *_C columns follow one rule: an empty or DBNull cell becomes NULL,
                    ' and any other value is sent as its string form.
                    sqlcmd.Parameters("@P_W1_C").Value = IIf(row("W1_C").ToString = "", DBNull.Value, row("W1_C").ToString)
                    sqlcmd.Parameters("@P_W2_C").Value = IIf(row("W2_C").ToString = "", DBNull.Value, row("W2_C").ToString)
                    sqlcmd.Parameters("@P_T1_C").Value = IIf(row("T1_C").ToString = "", DBNull.Value, row("T1_C").ToString)
                    sqlcmd.Parameters("@P_T2_C").Value = IIf(row("T2_C").ToString = "", DBNull.Value, row("T2_C").ToString)
                    sqlcmd.Parameters("@P_B1_C").Value = IIf(row("B1_C").ToString = "", DBNull.Value, row("B1_C").ToString)
                    sqlcmd.Parameters("@P_B2_C").Value = IIf(row("B2_C").ToString = "", DBNull.Value, row("B2_C").ToString)
                    sqlcmd.Parameters("@P_C1_C").Value = IIf(row("C1_C").ToString = "", DBNull.Value, row("C1_C").ToString)
                    sqlcmd.Parameters("@P_C2_C").Value = IIf(row("C2_C").ToString = "", DBNull.Value, row("C2_C").ToString)
                    sqlcmd.Parameters("@P_F_C").Value = IIf(row("F_C").ToString = "", DBNull.Value, row("F_C").ToString)
                    sqlcmd.Parameters("@P_MC_SIZE").Value = row("MC_SIZE")
                    sqlcmd.Parameters("@P_CUT_MACHINE").Value = row("CUT_MACHINE")
                    sqlcmd.Parameters("@P_CUST_CODE").Value = row("CUST_CODE")
                    ' The per-row actual cut date is converted the same way as the header
                    ' inspection date, which was also read from TbxActualCutDate.
                    sqlcmd.Parameters("@P_ACTUAL_CUT_DATE").Value = IIf(row("ACTUAL_CUT_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(row("ACTUAL_CUT_DATE").ToString()))
                    sqlcmd.Parameters("@P_MAT_SPEC").Value = row("MAT_SPEC")
                    sqlcmd.Parameters("@P_HEAT_NO").Value = row("HEAT_NO")
                    ' BK, TL and SL go through Val, so blank cells become 0 rather than NULL.
                    sqlcmd.Parameters("@P_BK").Value = Val(row("BK").ToString)
                    sqlcmd.Parameters("@P_TL").Value = Val(row("TL").ToString)
                    sqlcmd.Parameters("@P_SL").Value = Val(row("SL").ToString)
                    ' Rows whose SUB_COIL_NO is empty or DBNull are skipped. Their values were
                    ' already bound but are overwritten on the next pass before any execute. If
                    ' every row is skipped, the commit still applies the delete alone.
                    If row("SUB_COIL_NO").ToString() <> "" Then
                        sqlcmd.ExecuteNonQuery()
                    End If


                Next
                ' Reached only when every executed row succeeded. Any exception inside the loop
                ' goes to the Catch without committing, and the Close in Finally then discards the
                ' delete and all inserted rows together.
                sqltrn.Commit()
                ' The text comparison is exact and case-sensitive, with no trim. Or evaluates both
                ' operands, so IsInspectionCustomer is read even when the machine matches.
                If IsInspectionCustomer Or TbxCutMachine.Text = "OUTSOURCE" Then
                    BtnSave.Enabled = True
                End If
                ' The success message appears only after Commit has returned.
                MsgBox("Inspection Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs on both success and failure of the insert block. The failed-delete path
                ' closes the connection itself because it exits before reaching this Try.
                sqlconn.Close()
            End Try
        End If
    End Sub
#End Region

#End Region
#End Region
End Class
