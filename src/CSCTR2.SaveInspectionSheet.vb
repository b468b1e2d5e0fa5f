' Saves the inspection sheet for one order sheet and job. After validation, the click handler
' opens the form's shared connection and starts a transaction. It removes any rows already stored
' under that order sheet and job, then calls a stored procedure once for each row of DataTable5.
' Header values come from form controls and are bound once: order sheet, job, job type, inspection
' date, gauge entries, film checkboxes and user. The per-row parameters are refilled from each
' data row before every call, and the commit waits until all rows have been sent. When a save is
' attempted, the connection is closed in the Finally block, and a message box reports the result
' or the error.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI


Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

#Region "-------------- Save Data in Table [CS_PLANNING_MESUREMENT] --------------"

    ''' <summary>
    ''' Runs only when ValidatedSaveInspectionSheet returns True; otherwise no connection is opened
    ''' and nothing is deleted or written.
    ''' </summary>
    Private Sub BtnSaveInspectionSheet_Click(sender As System.Object, e As System.EventArgs) Handles BtnSaveInspectionSheet.Click
        If ValidatedSaveInspectionSheet() = True Then
            ' The delete runs inside the save transaction, so an error in the save also undoes
            ' it. If the delete throws, its error is shown and nothing is saved.
            Dim isExistOldData As Boolean = IsExistLoadInspectionCheck()
            ' IsExistLoadInspectionCheck is called before this Try, so an exception from it is not
            ' caught by the handler below, and the connection is never opened.
            Try
                ' sqlconn is a form-level connection, opened here and closed in Finally. Opening
                ' it while it is already open throws, which lands in the Catch and shows that
                ' message.
                sqlconn.Open()
                ' Nothing rolls this transaction back explicitly. If any step throws before
                ' Commit, closing the connection in Finally discards the uncommitted work.
                Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction
                ' isExistOldData was read before the connection opened. When it is False, the
                ' delete is skipped and only the procedure calls run.
                If isExistOldData = True Then
                    'Delete  Old Data  when Click  SAVE 
                    Dim cmdDeleteSubData As SqlCommand = sqlconn.CreateCommand
                    cmdDeleteSubData.Connection = sqlconn
                    ' SqlClient requires every command on a connection with a pending transaction
                    ' to carry that transaction; without this assignment ExecuteNonQuery would
                    ' throw.
                    cmdDeleteSubData.Transaction = sqlTrans
                    ' The delete uses the same trimmed order sheet and job values that are passed
                    ' to the procedure, so it matches exactly the key being re-saved. Rows for
                    ' other jobs on the same order sheet are left alone.
                    cmdDeleteSubData.CommandText = "DELETE FROM CS_PLANNING_MESUREMENT WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO AND [JOB_NO] = @JOBNO"
                    cmdDeleteSubData.Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
                    cmdDeleteSubData.Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim)
                    cmdDeleteSubData.ExecuteNonQuery()
                End If
                ' One command object serves every row. All parameters are declared once here, and
                ' the loop below only overwrites their values before each execute.
                Dim SQLSave As SqlCommand = sqlconn.CreateCommand
                SQLSave.Connection = sqlconn
                ' Enlisted in the same transaction as the delete, so both take effect together at
                ' Commit.
                SQLSave.Transaction = sqlTrans
                ' With CommandType.StoredProcedure, the parameter names added below are bound by
                ' name to the procedure's own parameters.
                SQLSave.CommandType = CommandType.StoredProcedure
                SQLSave.CommandText = "[CS_PLANNING_MESUREMNET_SAVE_SHEET]"
                ' Header parameters get their values now and keep them for every row. Trimming
                ' here matches the trim applied to the delete key.
                SQLSave.Parameters.AddWithValue("@P_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                SQLSave.Parameters.AddWithValue("@P_JOB_NO", CboJobNo.Text.Trim)
                SQLSave.Parameters.AddWithValue("@P_JOB_TYPE", TbxJobType.Text.Trim)
                ' Parameters added with only a type have no value until the loop assigns one from
                ' the current row.
                SQLSave.Parameters.Add("@P_ITEM", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_TIMES", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_SUB_COIL_NO", SqlDbType.VarChar)
                ' Empty actual-cut-date text becomes NULL; otherwise ThDate2DBDate converts it.
                ' IIf is an ordinary function, so both branches are evaluated: ThDate2DBDate also
                ' runs when the text is empty, and its result is then dropped.
                SQLSave.Parameters.AddWithValue("@P_INSPECTION_DATE", IIf(TbxActualCutDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxActualCutDate.Text.Trim)))
                SQLSave.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CUST_PO_NO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CUST_REF_NO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_QTY", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_WT", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_EYE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_RESULT_TYPE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_REMARK", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CUT_L", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_CUT_W", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_WIDTH", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_COIL_WT", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_DELIVERY_TO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_I_DELIVERY_DATE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CONSIGNEE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_SUP_NAME", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_SUBCON_FLAG", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_RUN_NO", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_PART_CODE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_ACTUAL_COIL_WT", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_RUN_ORDER", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_CUT_ORDER", SqlDbType.Int)
                SQLSave.Parameters.Add("@P_LIMIT_THICK_PLUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_THICK_MINUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_THICK_MIN", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_THICK_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_WIDTH_PLUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_WIDTH_MINUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_WIDTH_MIN", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_WIDTH_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_LENGTH_PLUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_LENGTH_MINUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_LENGTH_MIN", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_LENGTH_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_CROSS_PLUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_CROSS_MINUS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_CROSS_MIN", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_CROSS_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_BURR_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_CAMBER_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_WAVE_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_LIMIT_FLATNESS_MAX", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_W1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_W2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_T1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_T2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_B1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_B2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_ID", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_OD", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_C1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_C2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_OK", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_NG", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_SP", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_INSPECTION_REMARK", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_W1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_W2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_T1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_T2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_B1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_B2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_C1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_C2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_L1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_L2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_P1", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_P2", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_WAVE", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_FLATNESS", SqlDbType.Decimal)
                SQLSave.Parameters.Add("@P_L1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_L2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_P1_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_P2_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_WAVE_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_FLATNESS_C", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_PROBLEM", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_RANK", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_MC_SIZE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CUT_MACHINE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_ACTUAL_CUT_DATE", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
                SQLSave.Parameters.Add("@P_HEAT_NO", SqlDbType.VarChar)
                ' Gauge fields are passed untrimmed, and only exactly empty text becomes NULL. A
                ' box holding only spaces is sent as those spaces.
                SQLSave.Parameters.AddWithValue("@P_MICROMETER", IIf(TbxMicrometerSheet.Text = "", DBNull.Value, TbxMicrometerSheet.Text))
                SQLSave.Parameters.AddWithValue("@P_VERNIER", IIf(TbxVernierSheet.Text = "", DBNull.Value, TbxVernierSheet.Text))
                SQLSave.Parameters.AddWithValue("@P_DIAL_GAUGE", IIf(TbxDialGuageSheet.Text = "", DBNull.Value, TbxDialGuageSheet.Text))
                SQLSave.Parameters.AddWithValue("@P_OTHER", IIf(TbxOtherSheet.Text = "", DBNull.Value, TbxOtherSheet.Text))
                SQLSave.Parameters.AddWithValue("@P_USER_ID_INSPECTION", IIf(TbxInspectionSheetUserID.Text = "", DBNull.Value, TbxInspectionSheetUserID.Text))

                ''set paramiter to save
                SQLSave.Parameters.AddWithValue("@P_FILM_COLOR", IIf(ChkFilmColor.Checked = True, "*", DBNull.Value))
                ' Each checkbox in this group, ChkFilmColor above included, sends "*" when checked
                ' and NULL when cleared.
                SQLSave.Parameters.AddWithValue("@P_NO_FILM", IIf(ChkNoFilm.Checked = True, "*", DBNull.Value))
                SQLSave.Parameters.AddWithValue("@P_EX_BESIDE", IIf(ChkExBeside.Checked = True, "*", DBNull.Value))
                SQLSave.Parameters.AddWithValue("@P_EX_ON_FIRE", IIf(ChkExOnFire.Checked = True, "*", DBNull.Value))
                SQLSave.Parameters.AddWithValue("@P_BOTTOM_MELT", IIf(ChkBottomMelt.Checked = True, "*", DBNull.Value))
                SQLSave.Parameters.AddWithValue("@P_TOP_MELT", IIf(ChkTopMelt.Checked = True, "*", DBNull.Value))
                ' The free-text film colour and length follow the same empty-to-NULL rule as the
                ' gauge fields.
                SQLSave.Parameters.AddWithValue("@P_COLOR_TEXT", IIf(TbxFilmColor.Text = "", DBNull.Value, TbxFilmColor.Text))
                SQLSave.Parameters.AddWithValue("@P_LENGTH_MC", IIf(tbxLengthMc.Text = "", DBNull.Value, tbxLengthMc.Text))
                ' LoginUser is bound once and recorded on every row of this save.
                SQLSave.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                ' Each DataTable5 row drives at most one procedure call. If the table has no rows,
                ' no call is made, but an earlier delete still commits, leaving nothing stored for
                ' this order sheet and job.
                For Each dtRow As DataRow In DataTable5.Rows
                    ' Values assigned straight from the row pass DBNull through as NULL. The
                    ' parameter's declared type governs how a non-null value is converted when the
                    ' command runs.
                    SQLSave.Parameters("@P_ITEM").Value = dtRow("ITEM")
                    SQLSave.Parameters("@P_TIMES").Value = dtRow("TIMES")
                    SQLSave.Parameters("@P_SUB_COIL_NO").Value = dtRow("SUB_COIL_NO")
                    SQLSave.Parameters("@P_PACK_NO").Value = dtRow("PACK_NO")
                    SQLSave.Parameters("@P_CUST_PO_NO").Value = dtRow("CUST_PO_NO")
                    SQLSave.Parameters("@P_CUST_REF_NO").Value = dtRow("CUST_REF_NO")
                    SQLSave.Parameters("@P_SIZE").Value = dtRow("SIZE")
                    ' Val parses the leading number of the text form, so a NULL or empty QTY
                    ' becomes 0 rather than NULL; for example, "12 pcs" gives 12. CUT_L, CUT_W,
                    ' RUN_ORDER and CUT_ORDER below are handled the same way.
                    SQLSave.Parameters("@P_QTY").Value = Val(dtRow("QTY").ToString)
                    SQLSave.Parameters("@P_WT").Value = dtRow("WT")
                    SQLSave.Parameters("@P_EYE").Value = dtRow("EYE")
                    SQLSave.Parameters("@P_RESULT_TYPE").Value = dtRow("RESULT_TYPE")
                    SQLSave.Parameters("@P_REMARK").Value = dtRow("REMARK")
                    SQLSave.Parameters("@P_MAT_NO").Value = dtRow("MAT_NO")
                    SQLSave.Parameters("@P_CUT_L").Value = Val(dtRow("CUT_L").ToString)
                    SQLSave.Parameters("@P_CUT_W").Value = Val(dtRow("CUT_W").ToString)
                    SQLSave.Parameters("@P_WIDTH").Value = dtRow("WIDTH")
                    SQLSave.Parameters("@P_COIL_WT").Value = dtRow("COIL_WT")
                    SQLSave.Parameters("@P_DELIVERY_TO").Value = dtRow("DELIVERY_TO")
                    ' An empty or NULL delivery date becomes NULL, since DBNull's ToString is
                    ' empty. Anything else goes through ThDate2DBDate, which also runs in the
                    ' empty case because IIf evaluates both branches.
                    SQLSave.Parameters("@P_I_DELIVERY_DATE").Value = IIf(dtRow("I_DELIVERY_DATE").ToString = "", DBNull.Value, ThDate2DBDate(dtRow("I_DELIVERY_DATE").ToString))
                    SQLSave.Parameters("@P_CONSIGNEE").Value = dtRow("CONSIGNEE")
                    SQLSave.Parameters("@P_SUP_NAME").Value = dtRow("SUP_NAME")
                    SQLSave.Parameters("@P_SUBCON_FLAG").Value = dtRow("SUBCON_FLAG")
                    SQLSave.Parameters("@P_RUN_NO").Value = dtRow("RUN_NO")
                    SQLSave.Parameters("@P_PART_CODE").Value = dtRow("PART_CODE")
                    SQLSave.Parameters("@P_ACTUAL_COIL_WT").Value = dtRow("ACTUAL_COIL_WT")
                    SQLSave.Parameters("@P_RUN_ORDER").Value = Val(dtRow("RUN_ORDER").ToString)
                    SQLSave.Parameters("@P_CUT_ORDER").Value = Val(dtRow("CUT_ORDER").ToString)
                    SQLSave.Parameters("@P_LIMIT_THICK_PLUS").Value = dtRow("LIMIT_THICK_PLUS")
                    SQLSave.Parameters("@P_LIMIT_THICK_MINUS").Value = dtRow("LIMIT_THICK_MINUS")
                    SQLSave.Parameters("@P_LIMIT_THICK_MIN").Value = dtRow("LIMIT_THICK_MIN")
                    SQLSave.Parameters("@P_LIMIT_THICK_MAX").Value = dtRow("LIMIT_THICK_MAX")
                    SQLSave.Parameters("@P_LIMIT_WIDTH_PLUS").Value = dtRow("LIMIT_WIDTH_PLUS")
                    SQLSave.Parameters("@P_LIMIT_WIDTH_MINUS").Value = dtRow("LIMIT_WIDTH_MINUS")
                    SQLSave.Parameters("@P_LIMIT_WIDTH_MIN").Value = dtRow("LIMIT_WIDTH_MIN")
                    SQLSave.Parameters("@P_LIMIT_WIDTH_MAX").Value = dtRow("LIMIT_WIDTH_MAX")
                    SQLSave.Parameters("@P_LIMIT_LENGTH_PLUS").Value = dtRow("LIMIT_LENGTH_PLUS")
                    SQLSave.Parameters("@P_LIMIT_LENGTH_MINUS").Value = dtRow("LIMIT_LENGTH_MINUS")
                    SQLSave.Parameters("@P_LIMIT_LENGTH_MIN").Value = dtRow("LIMIT_LENGTH_MIN")
                    SQLSave.Parameters("@P_LIMIT_LENGTH_MAX").Value = dtRow("LIMIT_LENGTH_MAX")
                    SQLSave.Parameters("@P_LIMIT_CROSS_PLUS").Value = dtRow("LIMIT_CROSS_PLUS")
                    SQLSave.Parameters("@P_LIMIT_CROSS_MINUS").Value = dtRow("LIMIT_CROSS_MINUS")
                    SQLSave.Parameters("@P_LIMIT_CROSS_MIN").Value = dtRow("LIMIT_CROSS_MIN")
                    SQLSave.Parameters("@P_LIMIT_CROSS_MAX").Value = dtRow("LIMIT_CROSS_MAX")
                    SQLSave.Parameters("@P_LIMIT_BURR_MAX").Value = dtRow("LIMIT_BURR_MAX")
                    SQLSave.Parameters("@P_LIMIT_CAMBER_MAX").Value = dtRow("LIMIT_CAMBER_MAX")
                    SQLSave.Parameters("@P_LIMIT_WAVE_MAX").Value = dtRow("LIMIT_WAVE_MAX")
                    SQLSave.Parameters("@P_LIMIT_FLATNESS_MAX").Value = dtRow("LIMIT_FLATNESS_MAX")
                    SQLSave.Parameters("@P_W1").Value = dtRow("W1")
                    SQLSave.Parameters("@P_W2").Value = dtRow("W2")
                    SQLSave.Parameters("@P_T1").Value = dtRow("T1")
                    SQLSave.Parameters("@P_T2").Value = dtRow("T2")
                    SQLSave.Parameters("@P_B1").Value = dtRow("B1")
                    SQLSave.Parameters("@P_B2").Value = dtRow("B2")
                    SQLSave.Parameters("@P_ID").Value = dtRow("ID")
                    SQLSave.Parameters("@P_OD").Value = dtRow("OD")
                    SQLSave.Parameters("@P_C1").Value = dtRow("C1")
                    SQLSave.Parameters("@P_C2").Value = dtRow("C2")
                    ' The OK, NG and SP marks are sent as text, and an empty or NULL cell turns
                    ' into NULL.
                    SQLSave.Parameters("@P_OK").Value = IIf(dtRow("OK_COIL").ToString = "", DBNull.Value, dtRow("OK_COIL").ToString)
                    SQLSave.Parameters("@P_NG").Value = IIf(dtRow("NG_COIL").ToString = "", DBNull.Value, dtRow("NG_COIL").ToString)
                    SQLSave.Parameters("@P_SP").Value = IIf(dtRow("SP_COIL").ToString = "", DBNull.Value, dtRow("SP_COIL").ToString)
                    SQLSave.Parameters("@P_INSPECTION_REMARK").Value = dtRow("INSPECTION_REMARK")
                    ' The *_C columns follow the same empty-to-NULL rule. The measured values
                    ' beside them are passed through exactly as stored in the row.
                    SQLSave.Parameters("@P_W1_C").Value = IIf(dtRow("W1_C").ToString = "", DBNull.Value, dtRow("W1_C").ToString)
                    SQLSave.Parameters("@P_W2_C").Value = IIf(dtRow("W2_C").ToString = "", DBNull.Value, dtRow("W2_C").ToString)
                    SQLSave.Parameters("@P_T1_C").Value = IIf(dtRow("T1_C").ToString = "", DBNull.Value, dtRow("T1_C").ToString)
                    SQLSave.Parameters("@P_T2_C").Value = IIf(dtRow("T2_C").ToString = "", DBNull.Value, dtRow("T2_C").ToString)
                    SQLSave.Parameters("@P_B1_C").Value = IIf(dtRow("B1_C").ToString = "", DBNull.Value, dtRow("B1_C").ToString)
                    SQLSave.Parameters("@P_B2_C").Value = IIf(dtRow("B2_C").ToString = "", DBNull.Value, dtRow("B2_C").ToString)
                    SQLSave.Parameters("@P_C1_C").Value = IIf(dtRow("C1_C").ToString = "", DBNull.Value, dtRow("C1_C").ToString)
                    SQLSave.Parameters("@P_C2_C").Value = IIf(dtRow("C2_C").ToString = "", DBNull.Value, dtRow("C2_C").ToString)
                    SQLSave.Parameters("@P_L1").Value = dtRow("L1")
                    SQLSave.Parameters("@P_L2").Value = dtRow("L2")
                    SQLSave.Parameters("@P_P1").Value = dtRow("P1")
                    SQLSave.Parameters("@P_P2").Value = dtRow("P2")
                    SQLSave.Parameters("@P_WAVE").Value = dtRow("WAVE")
                    SQLSave.Parameters("@P_FLATNESS").Value = dtRow("FLATNESS")
                    SQLSave.Parameters("@P_L1_C").Value = IIf(dtRow("L1_C").ToString = "", DBNull.Value, dtRow("L1_C").ToString)
                    SQLSave.Parameters("@P_L2_C").Value = IIf(dtRow("L2_C").ToString = "", DBNull.Value, dtRow("L2_C").ToString)
                    SQLSave.Parameters("@P_P1_C").Value = IIf(dtRow("P1_C").ToString = "", DBNull.Value, dtRow("P1_C").ToString)
                    SQLSave.Parameters("@P_P2_C").Value = IIf(dtRow("P2_C").ToString = "", DBNull.Value, dtRow("P2_C").ToString)
                    SQLSave.Parameters("@P_WAVE_C").Value = IIf(dtRow("WAVE_C").ToString = "", DBNull.Value, dtRow("WAVE_C").ToString)
                    SQLSave.Parameters("@P_FLATNESS_C").Value = IIf(dtRow("FLATNESS_C").ToString = "", DBNull.Value, dtRow("FLATNESS_C").ToString)
                    SQLSave.Parameters("@P_PROBLEM").Value = dtRow("PROBLEM")
                    SQLSave.Parameters("@P_RANK").Value = dtRow("RANK")
                    SQLSave.Parameters("@P_MC_SIZE").Value = dtRow("MC_SIZE")
                    SQLSave.Parameters("@P_CUT_MACHINE").Value = dtRow("CUT_MACHINE")
                    SQLSave.Parameters("@P_CUST_CODE").Value = dtRow("CUST_CODE")
                    ' Each row's ACTUAL_CUT_DATE is converted like the delivery date. It is
                    ' separate from the header inspection date taken from TbxActualCutDate.
                    SQLSave.Parameters("@P_ACTUAL_CUT_DATE").Value = IIf(dtRow("ACTUAL_CUT_DATE").ToString = "", DBNull.Value, ThDate2DBDate(dtRow("ACTUAL_CUT_DATE").ToString))
                    SQLSave.Parameters("@P_MAT_SPEC").Value = dtRow("MAT_SPEC")
                    SQLSave.Parameters("@P_HEAT_NO").Value = dtRow("HEAT_NO")
                    ' Rows without a SUB_COIL_NO are skipped, but only after all their values have
                    ' been assigned, so a conversion error in such a row still aborts the whole
                    ' save. The next row overwrites every per-row parameter, so a skipped row's
                    ' values never reach the database.
                    If dtRow("SUB_COIL_NO").ToString <> "" Then
                        SQLSave.ExecuteNonQuery()
                    End If
                Next

                ' Commit is reached only when every executed row succeeded. A failure in any row
                ' leaves the delete and all earlier rows uncommitted.
                sqlTrans.Commit()
                ' BtnSave is enabled only after a committed save and only when
                ' IsInspectionCustomer is True; on error it keeps its previous state.
                If IsInspectionCustomer = True Then
                    BtnSave.Enabled = True
                End If
                MsgBox("Inspection Save Completed.")
            Catch ex As Exception
                ' The error is shown and swallowed, so the caller sees no exception, and the
                ' completion message is not shown.
                MsgBox(ex.Message)
            Finally
                ' Runs after both success and failure. Closing also drops any transaction left
                ' uncommitted, and Close on a connection that never opened does nothing.
                sqlconn.Close()
            End Try
        End If

    End Sub


#End Region


End Class
