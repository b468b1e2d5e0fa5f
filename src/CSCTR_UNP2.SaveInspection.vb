' Saves the inspection results on this form to the database when the save-inspection button is
' clicked. Once ValidatedSaveInspection passes, it opens sqlconn and starts one transaction. It
' may first delete measurement rows already stored for the current order sheet and job number. It
' then calls the save stored procedure once for each DataTable4 row that has a sub-coil number.
' Values taken from form controls are bound once, and per-row values are reassigned on the same
' command inside the loop. The transaction is committed only after the last row is sent, and the
' connection is closed on every path.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

#Region "Save"
    Private Sub BtnSaveInspection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveInspection.Click
        ' Nothing happens at all when validation fails: no connection is opened and no message is
        ' shown from this method.
        If ValidatedSaveInspection() = True Then
            ' The delete of earlier measurements runs inside the transaction opened below, so it
            ' is rolled back together with the rows if the save fails.
            Dim hasEarlier As Boolean = IsExistLoadInspectionCheck()
            ' Any exception from opening the connection through the commit lands in the Catch
            ' below, so the commit and the success message are skipped.
            Try
                sqlconn.Open()
                ' The transaction is attached to the command rather than to each statement, so the
                ' optional delete and every stored procedure call share it.
                Dim tx As SqlTransaction = sqlconn.BeginTransaction
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = tx
                ' hasEarlier was computed before this connection was opened, so the decision to
                ' delete rests on that earlier check.
                If hasEarlier = True Then
                    ' The delete runs as a plain text command, which is the default CommandType at
                    ' this point; the switch to stored procedure happens only afterwards.
                    cmd.CommandText = "DELETE FROM CS_PLANNING_MESUREMENT WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO AND [JOB_NO] = @JOBNO "
                    cmd.Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
                    cmd.Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim)
                    cmd.Parameters.AddWithValue("@CUT_L", CboCutL.Text.Trim)
                    cmd.ExecuteNonQuery()
                    ' Clearing is needed because the same command object is reused for the stored
                    ' procedure, which would otherwise also receive the delete's parameters.
                    cmd.Parameters.Clear()
                End If
                ' From here on the command text is treated as a procedure name, so it must stay
                ' exactly as the database defines it.
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CS_PLANNING_MESUREMNET_SAVE]"
                'โยนเข้ามา
                cmd.Parameters.AddWithValue("@P_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                cmd.Parameters.AddWithValue("@P_JOB_NO", CboJobNo.Text.Trim)
                cmd.Parameters.AddWithValue("@P_JOB_TYPE", TbxJobType.Text.Trim)
                'Grid

                cmd.Parameters.Add("@P_ITEM", SqlDbType.Int)
                cmd.Parameters.Add("@P_TIMES", SqlDbType.Int)
                cmd.Parameters.Add("@P_SUB_COIL_NO", SqlDbType.VarChar)
                ' VB's IIf evaluates both arguments, so ThDate2DBDate is called on the trimmed
                ' text even when it is blank; the blank case still sends DBNull.
                cmd.Parameters.AddWithValue("@P_INSPECTION_DATE", IIf(TbxActualCutDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxActualCutDate.Text.Trim)))
                cmd.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CUST_PO_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CUST_REF_NO", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_QTY", SqlDbType.Int)
                cmd.Parameters.Add("@P_WT", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_EYE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_RESULT_TYPE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_REMARK", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CUT_L", SqlDbType.Int)
                cmd.Parameters.Add("@P_CUT_W", SqlDbType.Int)
                cmd.Parameters.Add("@P_WIDTH", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_COIL_WT", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_DELIVERY_TO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_I_DELIVERY_DATE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CONSIGNEE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_SUP_NAME", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_SUBCON_FLAG", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_RUN_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_PART_CODE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_ACTUAL_COIL_WT", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_RUN_ORDER", SqlDbType.Int)
                cmd.Parameters.Add("@P_CUT_ORDER", SqlDbType.Int)

                cmd.Parameters.Add("@P_LIMIT_THICK_PLUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_THICK_MINUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_THICK_MIN", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_THICK_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_WIDTH_PLUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_WIDTH_MINUS", SqlDbType.Decimal)

                cmd.Parameters.Add("@P_LIMIT_WIDTH_MIN", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_WIDTH_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_LENGTH_PLUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_LENGTH_MINUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_LENGTH_MIN", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_LENGTH_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_CROSS_PLUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_CROSS_MINUS", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_CROSS_MIN", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_CROSS_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_BURR_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_CAMBER_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_WAVE_MAX", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_LIMIT_FLATNESS_MAX", SqlDbType.Decimal)

                cmd.Parameters.Add("@P_W1", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_W2", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_T1", SqlDbType.Decimal)

                cmd.Parameters.Add("@P_T2", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_B1", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_B2", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_L1", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_ID", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_OD", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_C1", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_C2", SqlDbType.Decimal)
                cmd.Parameters.Add("@P_F", SqlDbType.Decimal)

                cmd.Parameters.Add("@P_OK", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_NG", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_SP", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_INSPECTION_REMARK", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_W1_C", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_W2_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_T1_C", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_T2_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_B1_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_B2_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_C1_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_C2_C", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_F_C", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_MC_SIZE", SqlDbType.VarChar)

                cmd.Parameters.Add("@P_CUT_MACHINE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_ACTUAL_CUT_DATE", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_HEAT_NO", SqlDbType.VarChar)


                cmd.Parameters.Add("@P_BK", SqlDbType.Int)
                cmd.Parameters.Add("@P_TL", SqlDbType.Int)
                cmd.Parameters.Add("@P_SL", SqlDbType.Int)
                ' Only an exactly empty text becomes NULL; these instrument fields are not
                ' trimmed, so text made only of spaces is sent as it stands.
                cmd.Parameters.AddWithValue("@P_MICROMETER", IIf(TbxMicrometer.Text = "", DBNull.Value, TbxMicrometer.Text))
                cmd.Parameters.AddWithValue("@P_VERNIER", IIf(TbxVernier.Text = "", DBNull.Value, TbxVernier.Text))
                cmd.Parameters.AddWithValue("@P_DIAL_GAUGE", IIf(TbxDialGuage.Text = "", DBNull.Value, TbxDialGuage.Text))

                cmd.Parameters.AddWithValue("@P_OTHER", IIf(TbxOther.Text = "", DBNull.Value, TbxOther.Text))
                cmd.Parameters.AddWithValue("@P_USER_ID_INSPECTION", IIf(TbxInspectionUserID.Text = "", DBNull.Value, TbxInspectionUserID.Text))

                ' A combo with no selection (EditValue Nothing) sends NULL; otherwise whatever
                ' value the editor holds is passed unchanged.
                cmd.Parameters.AddWithValue("@p_IS_SPOOL", IIf(cboSlitSpool.EditValue Is Nothing, DBNull.Value, cboSlitSpool.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_BURR", IIf(cboSlitBurr.EditValue Is Nothing, DBNull.Value, cboSlitBurr.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_PACK_TYPE", IIf(cboSlitPackType.EditValue Is Nothing, DBNull.Value, cboSlitPackType.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_PALLET_TYPE", IIf(cboSlitPalletType.EditValue Is Nothing, DBNull.Value, cboSlitPalletType.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_UNDER_PALLET", IIf(cboSlitUnderPallet.EditValue Is Nothing, DBNull.Value, cboSlitUnderPallet.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_EYE", IIf(cboSlitEye.EditValue Is Nothing, DBNull.Value, cboSlitEye.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_SPACER", IIf(cboSlitSpacer.EditValue Is Nothing, DBNull.Value, cboSlitSpacer.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_PACKING", IIf(cboSlitPacking.EditValue Is Nothing, DBNull.Value, cboSlitPacking.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_CABLE", IIf(cboSlitCable.EditValue Is Nothing, DBNull.Value, cboSlitCable.EditValue))
                cmd.Parameters.AddWithValue("@p_IS_SAMPLE", IIf(cboSlitSample.EditValue Is Nothing, DBNull.Value, cboSlitSample.EditValue))


                ' LoginUser is bound once and recorded with every row saved in this run.
                cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                ' Each row of DataTable4 becomes one stored procedure call with the same command
                ' and transaction; only values change between iterations.
                For Each R As DataRow In DataTable4.Rows
                    cmd.Parameters("@P_ITEM").Value = R("ITEM")
                    ' The times value is fixed at 1 for every row this method saves.
                    cmd.Parameters("@P_TIMES").Value = 1
                    cmd.Parameters("@P_SUB_COIL_NO").Value = R("SUB_COIL_NO")
                    cmd.Parameters("@P_PACK_NO").Value = R("PACK_NO")
                    cmd.Parameters("@P_CUST_PO_NO").Value = R("CUST_PO_NO")
                    cmd.Parameters("@P_CUST_REF_NO").Value = R("CUST_REF_NO")

                    cmd.Parameters("@P_SIZE").Value = R("SIZE")
                    ' Val turns the cell text into a number, so a DBNull cell (ToString gives "")
                    ' becomes 0, and text such as "12abc" becomes 12. The same holds for the other
                    ' Val-wrapped integer columns.
                    cmd.Parameters("@P_QTY").Value = Val(R("QTY").ToString)
                    ' Columns assigned directly pass their value through unchanged, so a DBNull
                    ' cell reaches the procedure as SQL NULL rather than 0.
                    cmd.Parameters("@P_WT").Value = R("WT")
                    cmd.Parameters("@P_EYE").Value = R("EYE")
                    cmd.Parameters("@P_RESULT_TYPE").Value = R("RESULT_TYPE")
                    cmd.Parameters("@P_REMARK").Value = R("REMARK")
                    cmd.Parameters("@P_MAT_NO").Value = R("MAT_NO")
                    cmd.Parameters("@P_CUT_L").Value = Val(R("CUT_L").ToString)
                    cmd.Parameters("@P_CUT_W").Value = Val(R("CUT_W").ToString)
                    cmd.Parameters("@P_WIDTH").Value = R("WIDTH")
                    cmd.Parameters("@P_COIL_WT").Value = R("COIL_WT")

                    cmd.Parameters("@P_DELIVERY_TO").Value = R("DELIVERY_TO")
                    ' The delivery date is converted with ThDate2DBDate and sent as text, and an
                    ' empty cell becomes NULL. As on the inspection date, IIf still calls the
                    ' converter on the empty string.
                    cmd.Parameters("@P_I_DELIVERY_DATE").Value = IIf(R("I_DELIVERY_DATE").ToString = "", DBNull.Value, ThDate2DBDate(R("I_DELIVERY_DATE").ToString))

                    cmd.Parameters("@P_CONSIGNEE").Value = R("CONSIGNEE")
                    cmd.Parameters("@P_SUP_NAME").Value = R("SUP_NAME")
                    cmd.Parameters("@P_SUBCON_FLAG").Value = R("SUBCON_FLAG")

                    cmd.Parameters("@P_RUN_NO").Value = R("RUN_NO")
                    cmd.Parameters("@P_PART_CODE").Value = R("PART_CODE")
                    cmd.Parameters("@P_ACTUAL_COIL_WT").Value = R("ACTUAL_COIL_WT")

                    cmd.Parameters("@P_RUN_ORDER").Value = Val(R("RUN_ORDER").ToString)
                    cmd.Parameters("@P_CUT_ORDER").Value = Val(R("CUT_ORDER").ToString)

                    cmd.Parameters("@P_LIMIT_THICK_PLUS").Value = R("LIMIT_THICK_PLUS")
                    cmd.Parameters("@P_LIMIT_THICK_MINUS").Value = R("LIMIT_THICK_MINUS")
                    cmd.Parameters("@P_LIMIT_THICK_MIN").Value = R("LIMIT_THICK_MIN")
                    cmd.Parameters("@P_LIMIT_THICK_MAX").Value = R("LIMIT_THICK_MAX")

                    cmd.Parameters("@P_LIMIT_WIDTH_PLUS").Value = R("LIMIT_WIDTH_PLUS")
                    cmd.Parameters("@P_LIMIT_WIDTH_MINUS").Value = R("LIMIT_WIDTH_MINUS")
                    cmd.Parameters("@P_LIMIT_WIDTH_MIN").Value = R("LIMIT_WIDTH_MIN")
                    cmd.Parameters("@P_LIMIT_WIDTH_MAX").Value = R("LIMIT_WIDTH_MAX")


                    cmd.Parameters("@P_LIMIT_LENGTH_PLUS").Value = R("LIMIT_LENGTH_PLUS")
                    cmd.Parameters("@P_LIMIT_LENGTH_MINUS").Value = R("LIMIT_LENGTH_MINUS")
                    cmd.Parameters("@P_LIMIT_LENGTH_MIN").Value = R("LIMIT_LENGTH_MIN")
                    cmd.Parameters("@P_LIMIT_LENGTH_MAX").Value = R("LIMIT_LENGTH_MAX")

                    cmd.Parameters("@P_LIMIT_CROSS_PLUS").Value = R("LIMIT_CROSS_PLUS")
                    cmd.Parameters("@P_LIMIT_CROSS_MINUS").Value = R("LIMIT_CROSS_MINUS")
                    cmd.Parameters("@P_LIMIT_CROSS_MIN").Value = R("LIMIT_CROSS_MIN")
                    cmd.Parameters("@P_LIMIT_CROSS_MAX").Value = R("LIMIT_CROSS_MAX")


                    cmd.Parameters("@P_LIMIT_BURR_MAX").Value = R("LIMIT_BURR_MAX")
                    cmd.Parameters("@P_LIMIT_CAMBER_MAX").Value = R("LIMIT_CAMBER_MAX")
                    cmd.Parameters("@P_LIMIT_WAVE_MAX").Value = R("LIMIT_WAVE_MAX")
                    cmd.Parameters("@P_LIMIT_FLATNESS_MAX").Value = R("LIMIT_FLATNESS_MAX")


                    ' The measurement columns are copied without conversion, so the DataTable
                    ' column types must already suit the Decimal parameters.
                    cmd.Parameters("@P_W1").Value = R("W1")
                    cmd.Parameters("@P_W2").Value = R("W2")
                    cmd.Parameters("@P_T1").Value = R("T1")

                    cmd.Parameters("@P_T2").Value = R("T2")
                    cmd.Parameters("@P_B1").Value = R("B1")
                    cmd.Parameters("@P_B2").Value = R("B2")
                    cmd.Parameters("@P_L1").Value = R("L1")
                    cmd.Parameters("@P_ID").Value = R("ID")
                    cmd.Parameters("@P_OD").Value = R("OD")
                    cmd.Parameters("@P_C1").Value = R("C1")
                    cmd.Parameters("@P_C2").Value = R("C2")
                    cmd.Parameters("@P_F").Value = R("F")


                    ' The grid columns here are OK_SLIT, NG_SLIT and SP_SLIT, which feed the
                    ' parameters named OK, NG and SP; an empty or DBNull cell becomes NULL.
                    cmd.Parameters("@P_OK").Value = IIf(R("OK_SLIT").ToString = "", DBNull.Value, R("OK_SLIT").ToString)
                    cmd.Parameters("@P_NG").Value = IIf(R("NG_SLIT").ToString = "", DBNull.Value, R("NG_SLIT").ToString)
                    cmd.Parameters("@P_SP").Value = IIf(R("SP_SLIT").ToString = "", DBNull.Value, R("SP_SLIT").ToString)

                    cmd.Parameters("@P_INSPECTION_REMARK").Value = R("INSPECTION_REMARK")



                    ' Each *_C column is sent as text, with an empty or DBNull cell sent as NULL;
                    ' the other measurement columns above are passed as they stand.
                    cmd.Parameters("@P_W1_C").Value = IIf(R("W1_C").ToString = "", DBNull.Value, R("W1_C").ToString)
                    cmd.Parameters("@P_W2_C").Value = IIf(R("W2_C").ToString = "", DBNull.Value, R("W2_C").ToString)
                    cmd.Parameters("@P_T1_C").Value = IIf(R("T1_C").ToString = "", DBNull.Value, R("T1_C").ToString)

                    cmd.Parameters("@P_T2_C").Value = IIf(R("T2_C").ToString = "", DBNull.Value, R("T2_C").ToString)

                    cmd.Parameters("@P_B1_C").Value = IIf(R("B1_C").ToString = "", DBNull.Value, R("B1_C").ToString)
                    cmd.Parameters("@P_B2_C").Value = IIf(R("B2_C").ToString = "", DBNull.Value, R("B2_C").ToString)
                    cmd.Parameters("@P_C1_C").Value = IIf(R("C1_C").ToString = "", DBNull.Value, R("C1_C").ToString)

                    cmd.Parameters("@P_C2_C").Value = IIf(R("C2_C").ToString = "", DBNull.Value, R("C2_C").ToString)

                    cmd.Parameters("@P_F_C").Value = IIf(R("F_C").ToString = "", DBNull.Value, R("F_C").ToString)

                    cmd.Parameters("@P_MC_SIZE").Value = R("MC_SIZE")

                    cmd.Parameters("@P_CUT_MACHINE").Value = R("CUT_MACHINE")
                    cmd.Parameters("@P_CUST_CODE").Value = R("CUST_CODE")
                    ' The actual cut date goes through the same empty-to-NULL and ThDate2DBDate
                    ' conversion as the delivery date, then is sent as text.
                    cmd.Parameters("@P_ACTUAL_CUT_DATE").Value = IIf(R("ACTUAL_CUT_DATE").ToString = "", DBNull.Value, ThDate2DBDate(R("ACTUAL_CUT_DATE").ToString))
                    cmd.Parameters("@P_MAT_SPEC").Value = R("MAT_SPEC")

                    cmd.Parameters("@P_HEAT_NO").Value = R("HEAT_NO")

                    ' BK, TL and SL go through Val like QTY, so a blank cell is saved as 0 instead
                    ' of NULL.
                    cmd.Parameters("@P_BK").Value = Val(R("BK").ToString)
                    cmd.Parameters("@P_TL").Value = Val(R("TL").ToString)
                    cmd.Parameters("@P_SL").Value = Val(R("SL").ToString)

                    ' A row whose SUB_COIL_NO is empty or DBNull (ToString gives "") is skipped.
                    ' Its values are still assigned above but are overwritten by the next row, so
                    ' nothing from it is saved.
                    If R("SUB_COIL_NO").ToString = "" Then
                    Else
                        cmd.ExecuteNonQuery()
                    End If
                Next
                ' The commit comes only after every qualifying row has been sent, so a failure on
                ' any row leaves the whole batch uncommitted.
                tx.Commit()
                ' BtnSave is switched on only when IsInspectionCustomer is True or the cut machine
                ' text is exactly "OUTSOURCE" (case-sensitive, untrimmed). Otherwise its enabled
                ' state is left as it was.
                If IsInspectionCustomer = True Or TbxCutMachine.Text = "OUTSOURCE" Then
                    BtnSave.Enabled = True
                End If
                MsgBox("Inspection Save Completed.")

            Catch ex As Exception
                ' The error is only shown, not rethrown, so the caller cannot tell a failed save
                ' from a successful one.
                MsgBox(ex.Message)
            Finally
                ' The connection is closed on success, on error and on every path in between, so
                ' the next click starts from a closed connection.
                sqlconn.Close()
            End Try
        End If
    End Sub
#End Region

End Class
