' Replaces the saved inspection rows for one order sheet number and job number in a single SQL
' transaction. The click handler validates the form, checks for earlier inspection data, opens the
' shared sqlconn, deletes the earlier rows when there are any, then calls a stored procedure once
' for each row of DataTable5 that has a sub coil number. Header values from the form's text boxes
' and check boxes are bound once and shared by every call, while the per-row parameters are
' overwritten on each pass of the loop. The commit comes only after the loop, and the connection
' is closed in Finally on both the success and the failure path.
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation runs before the Try block, so a failed check returns without opening the
    ''' connection or touching any saved data.
    ''' </summary>
    Private Sub BtnSaveInspectionSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveInspectionSheet.Click
        If Not ValidatedSaveInspectionSheet() Then
            Return
        End If
        ' Earlier inspection data is looked up before the connection is opened for the save.
        Dim HasEarlierInspection As Boolean = IsExistLoadInspectionCheck()


        ' Every step from opening the connection to the commit sits inside this Try. Any
        ' exception, whether from the delete, a missing DataTable5 column or the stored procedure,
        ' lands in the single Catch below.
        Try
            ' Open is called here and Close is called in Finally, so sqlconn is expected to be
            ' closed on entry. If it is already open, SqlConnection.Open throws
            ' InvalidOperationException and the Catch shows its message.
            sqlconn.Open()
            ' The delete and every insert share Tx, so they commit or disappear together.
            ' SqlClient requires each command on a connection with a pending local transaction to
            ' have its Transaction property set; otherwise ExecuteNonQuery throws.
            Dim Tx As SqlClient.SqlTransaction = sqlconn.BeginTransaction

            ' The delete runs only when earlier inspection data is found for this order and job.
            ' It runs inside Tx, so the earlier rows stay if any later step fails.
            If HasEarlierInspection Then
                Dim CmdDel As SqlClient.SqlCommand = sqlconn.CreateCommand
                CmdDel.Connection = sqlconn
                CmdDel.Transaction = Tx

                ' The key is the trimmed order sheet number and job number, the same values sent
                ' as @P_ORDER_SHEET_NO and @P_JOB_NO below. The inserts therefore re-create
                ' exactly the set the delete removes. For example, " OS1 " in the text box becomes
                ' "OS1" in both statements.
                CmdDel.CommandText = "DELETE FROM CS_PLANNING_MESUREMENT WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO AND [JOB_NO] = @JOBNO"
                CmdDel.Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
                CmdDel.Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim)
                CmdDel.ExecuteNonQuery()
            End If

            ' One command object serves every row. Its parameter collection is built once, and the
            ' loop only changes parameter values, so no per-row command is created.
            Dim CmdIns As SqlClient.SqlCommand = sqlconn.CreateCommand
            CmdIns.Connection = sqlconn
            CmdIns.Transaction = Tx
            CmdIns.CommandType = CommandType.StoredProcedure
            CmdIns.CommandText = "[CS_PLANNING_MESUREMNET_SAVE_SHEET]"

            ' These header values come from the form and keep the same value for every row
            ' inserted in this save.
            CmdIns.Parameters.AddWithValue("@P_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            CmdIns.Parameters.AddWithValue("@P_JOB_NO", CboJobNo.Text.Trim)
            CmdIns.Parameters.AddWithValue("@P_JOB_TYPE", TbxJobType.Text.Trim)
            ' Parameters added with only a name and a type have no value yet. The loop below
            ' assigns a value to every one of them before each ExecuteNonQuery.
            CmdIns.Parameters.Add("@P_ITEM", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_TIMES", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_SUB_COIL_NO", SqlDbType.VarChar)
            ' A blank cut date is sent as DBNull; any other text is converted by
            ' DateFunction.ThDate2DBDate. IIf is an ordinary function that evaluates both
            ' branches, so ThDate2DBDate is also called with the empty string even though its
            ' result is discarded.
            CmdIns.Parameters.AddWithValue("@P_INSPECTION_DATE", IIf(TbxActualCutDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim)))
            CmdIns.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CUST_PO_NO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CUST_REF_NO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_QTY", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_WT", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_EYE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_RESULT_TYPE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_REMARK", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CUT_L", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_CUT_W", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_WIDTH", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_COIL_WT", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_DELIVERY_TO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_I_DELIVERY_DATE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CONSIGNEE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_SUP_NAME", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_SUBCON_FLAG", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_RUN_NO", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_PART_CODE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_ACTUAL_COIL_WT", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_RUN_ORDER", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_CUT_ORDER", SqlDbType.Int)
            CmdIns.Parameters.Add("@P_LIMIT_THICK_PLUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_THICK_MINUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_THICK_MIN", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_THICK_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_WIDTH_PLUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_WIDTH_MINUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_WIDTH_MIN", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_WIDTH_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_LENGTH_PLUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_LENGTH_MINUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_LENGTH_MIN", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_LENGTH_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_CROSS_PLUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_CROSS_MINUS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_CROSS_MIN", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_CROSS_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_BURR_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_CAMBER_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_WAVE_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_LIMIT_FLATNESS_MAX", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_W1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_W2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_T1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_T2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_B1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_B2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_ID", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_OD", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_C1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_C2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_F", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_OK", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_NG", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_SP", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_INSPECTION_REMARK", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_W1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_W2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_T1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_T2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_B1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_B2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_C1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_C2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_F_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_L1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_L2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_P1", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_P2", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_WAVE", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_FLATNESS", SqlDbType.Decimal)
            CmdIns.Parameters.Add("@P_L1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_L2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_P1_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_P2_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_WAVE_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_FLATNESS_C", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_PROBLEM", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_RANK", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_MC_SIZE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CUT_MACHINE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_ACTUAL_CUT_DATE", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
            CmdIns.Parameters.Add("@P_HEAT_NO", SqlDbType.VarChar)
            ' Unlike the order sheet and job numbers, these gauge fields are not trimmed. Only an
            ' exactly empty text becomes DBNull, so a text of "  " is sent as "  ".
            CmdIns.Parameters.AddWithValue("@P_MICROMETER", IIf(TbxMicrometerSheet.Text = "", DBNull.Value, TbxMicrometerSheet.Text))
            CmdIns.Parameters.AddWithValue("@P_VERNIER", IIf(TbxVernierSheet.Text = "", DBNull.Value, TbxVernierSheet.Text))
            CmdIns.Parameters.AddWithValue("@P_DIAL_GAUGE", IIf(TbxDialGuageSheet.Text = "", DBNull.Value, TbxDialGuageSheet.Text))
            CmdIns.Parameters.AddWithValue("@P_OTHER", IIf(TbxOtherSheet.Text = "", DBNull.Value, TbxOtherSheet.Text))
            CmdIns.Parameters.AddWithValue("@P_USER_ID_INSPECTION", IIf(TbxInspectionSheetUserID.Text = "", DBNull.Value, TbxInspectionSheetUserID.Text))
            ' Each check box maps to "*" when checked and to DBNull when unchecked. No other value
            ' is ever sent for these flags.
            CmdIns.Parameters.AddWithValue("@P_FILM_COLOR", IIf(ChkFilmColor.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_NO_FILM", IIf(ChkNoFilm.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_EX_BESIDE", IIf(ChkExBeside.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_EX_ON_FIRE", IIf(ChkExOnFire.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_BOTTOM_MELT", IIf(ChkBottomMelt.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_TOP_MELT", IIf(ChkTopMelt.Checked, "*", DBNull.Value))
            CmdIns.Parameters.AddWithValue("@P_COLOR_TEXT", IIf(TbxFilmColor.Text = "", DBNull.Value, TbxFilmColor.Text))
            CmdIns.Parameters.AddWithValue("@P_LENGTH_MC", IIf(tbxLengthMc.Text = "", DBNull.Value, tbxLengthMc.Text))
            ' The logged-in user is bound once, so every row saved in this call carries the same
            ' user id.
            CmdIns.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' All per-row parameters are reassigned on every pass, so no value carries over from
            ' one row to the next. Each name read through R(...) must exist as a DataTable5
            ' column; a missing one throws ArgumentException and the whole transaction is
            ' abandoned. If the table has no rows, earlier rows are still deleted and the commit
            ' stores nothing for this order and job.
            For Each R As DataRow In DataTable5.Rows
                CmdIns.Parameters("@P_ITEM").Value = R("ITEM")
                CmdIns.Parameters("@P_TIMES").Value = R("TIMES")
                CmdIns.Parameters("@P_SUB_COIL_NO").Value = R("SUB_COIL_NO")
                CmdIns.Parameters("@P_PACK_NO").Value = R("PACK_NO")
                CmdIns.Parameters("@P_CUST_PO_NO").Value = R("CUST_PO_NO")
                CmdIns.Parameters("@P_CUST_REF_NO").Value = R("CUST_REF_NO")
                CmdIns.Parameters("@P_SIZE").Value = R("SIZE")
                ' Val reads the leading number of the text and yields 0 when there is none. "12
                ' pcs" becomes 12, and an empty or DBNull cell (whose ToString is "") becomes 0
                ' rather than NULL. The same rule applies to CUT_L, CUT_W, RUN_ORDER and
                ' CUT_ORDER.
                CmdIns.Parameters("@P_QTY").Value = Val(R("QTY").ToString)
                ' Values such as WT are passed straight from the row, so a DBNull cell is stored
                ' as SQL NULL. No conversion or Val default is applied to them.
                CmdIns.Parameters("@P_WT").Value = R("WT")
                CmdIns.Parameters("@P_EYE").Value = R("EYE")
                CmdIns.Parameters("@P_RESULT_TYPE").Value = R("RESULT_TYPE")
                CmdIns.Parameters("@P_REMARK").Value = R("REMARK")
                CmdIns.Parameters("@P_MAT_NO").Value = R("MAT_NO")
                CmdIns.Parameters("@P_CUT_L").Value = Val(R("CUT_L").ToString)
                CmdIns.Parameters("@P_CUT_W").Value = Val(R("CUT_W").ToString)
                CmdIns.Parameters("@P_WIDTH").Value = R("WIDTH")
                CmdIns.Parameters("@P_COIL_WT").Value = R("COIL_WT")
                CmdIns.Parameters("@P_DELIVERY_TO").Value = R("DELIVERY_TO")
                ' An empty or DBNull delivery date becomes DBNull; any other text is converted
                ' with ThDate2DBDate. As with IIf elsewhere, the conversion is evaluated for blank
                ' cells too.
                CmdIns.Parameters("@P_I_DELIVERY_DATE").Value = IIf(R("I_DELIVERY_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(R("I_DELIVERY_DATE").ToString))
                CmdIns.Parameters("@P_CONSIGNEE").Value = R("CONSIGNEE")
                CmdIns.Parameters("@P_SUP_NAME").Value = R("SUP_NAME")
                CmdIns.Parameters("@P_SUBCON_FLAG").Value = R("SUBCON_FLAG")
                CmdIns.Parameters("@P_RUN_NO").Value = R("RUN_NO")
                CmdIns.Parameters("@P_PART_CODE").Value = R("PART_CODE")
                CmdIns.Parameters("@P_ACTUAL_COIL_WT").Value = R("ACTUAL_COIL_WT")
                CmdIns.Parameters("@P_RUN_ORDER").Value = Val(R("RUN_ORDER").ToString)
                CmdIns.Parameters("@P_CUT_ORDER").Value = Val(R("CUT_ORDER").ToString)
                CmdIns.Parameters("@P_LIMIT_THICK_PLUS").Value = R("LIMIT_THICK_PLUS")
                CmdIns.Parameters("@P_LIMIT_THICK_MINUS").Value = R("LIMIT_THICK_MINUS")
                CmdIns.Parameters("@P_LIMIT_THICK_MIN").Value = R("LIMIT_THICK_MIN")
                CmdIns.Parameters("@P_LIMIT_THICK_MAX").Value = R("LIMIT_THICK_MAX")
                CmdIns.Parameters("@P_LIMIT_WIDTH_PLUS").Value = R("LIMIT_WIDTH_PLUS")
                CmdIns.Parameters("@P_LIMIT_WIDTH_MINUS").Value = R("LIMIT_WIDTH_MINUS")
                CmdIns.Parameters("@P_LIMIT_WIDTH_MIN").Value = R("LIMIT_WIDTH_MIN")
                CmdIns.Parameters("@P_LIMIT_WIDTH_MAX").Value = R("LIMIT_WIDTH_MAX")
                CmdIns.Parameters("@P_LIMIT_LENGTH_PLUS").Value = R("LIMIT_LENGTH_PLUS")
                CmdIns.Parameters("@P_LIMIT_LENGTH_MINUS").Value = R("LIMIT_LENGTH_MINUS")
                CmdIns.Parameters("@P_LIMIT_LENGTH_MIN").Value = R("LIMIT_LENGTH_MIN")
                CmdIns.Parameters("@P_LIMIT_LENGTH_MAX").Value = R("LIMIT_LENGTH_MAX")
                CmdIns.Parameters("@P_LIMIT_CROSS_PLUS").Value = R("LIMIT_CROSS_PLUS")
                CmdIns.Parameters("@P_LIMIT_CROSS_MINUS").Value = R("LIMIT_CROSS_MINUS")
                CmdIns.Parameters("@P_LIMIT_CROSS_MIN").Value = R("LIMIT_CROSS_MIN")
                CmdIns.Parameters("@P_LIMIT_CROSS_MAX").Value = R("LIMIT_CROSS_MAX")
                CmdIns.Parameters("@P_LIMIT_BURR_MAX").Value = R("LIMIT_BURR_MAX")
                CmdIns.Parameters("@P_LIMIT_CAMBER_MAX").Value = R("LIMIT_CAMBER_MAX")
                CmdIns.Parameters("@P_LIMIT_WAVE_MAX").Value = R("LIMIT_WAVE_MAX")
                CmdIns.Parameters("@P_LIMIT_FLATNESS_MAX").Value = R("LIMIT_FLATNESS_MAX")
                CmdIns.Parameters("@P_W1").Value = R("W1")
                CmdIns.Parameters("@P_W2").Value = R("W2")
                CmdIns.Parameters("@P_T1").Value = R("T1")
                CmdIns.Parameters("@P_T2").Value = R("T2")
                CmdIns.Parameters("@P_B1").Value = R("B1")
                CmdIns.Parameters("@P_B2").Value = R("B2")
                CmdIns.Parameters("@P_ID").Value = R("ID")
                CmdIns.Parameters("@P_OD").Value = R("OD")
                CmdIns.Parameters("@P_C1").Value = R("C1")
                CmdIns.Parameters("@P_C2").Value = R("C2")
                CmdIns.Parameters("@P_F").Value = R("F")
                ' A blank string and a DBNull cell both end up as NULL for the OK, NG and SP coil
                ' values, because DBNull.ToString is also "".
                CmdIns.Parameters("@P_OK").Value = IIf(R("OK_COIL").ToString = "", DBNull.Value, R("OK_COIL").ToString)
                CmdIns.Parameters("@P_NG").Value = IIf(R("NG_COIL").ToString = "", DBNull.Value, R("NG_COIL").ToString)
                CmdIns.Parameters("@P_SP").Value = IIf(R("SP_COIL").ToString = "", DBNull.Value, R("SP_COIL").ToString)
                ' INSPECTION_REMARK is passed as is, so an empty string is stored as an empty
                ' string. The _C columns just below map "" to NULL instead.
                CmdIns.Parameters("@P_INSPECTION_REMARK").Value = R("INSPECTION_REMARK")
                CmdIns.Parameters("@P_W1_C").Value = IIf(R("W1_C").ToString = "", DBNull.Value, R("W1_C").ToString)
                CmdIns.Parameters("@P_W2_C").Value = IIf(R("W2_C").ToString = "", DBNull.Value, R("W2_C").ToString)
                CmdIns.Parameters("@P_T1_C").Value = IIf(R("T1_C").ToString = "", DBNull.Value, R("T1_C").ToString)
                CmdIns.Parameters("@P_T2_C").Value = IIf(R("T2_C").ToString = "", DBNull.Value, R("T2_C").ToString)
                CmdIns.Parameters("@P_B1_C").Value = IIf(R("B1_C").ToString = "", DBNull.Value, R("B1_C").ToString)
                CmdIns.Parameters("@P_B2_C").Value = IIf(R("B2_C").ToString = "", DBNull.Value, R("B2_C").ToString)
                CmdIns.Parameters("@P_C1_C").Value = IIf(R("C1_C").ToString = "", DBNull.Value, R("C1_C").ToString)
                CmdIns.Parameters("@P_C2_C").Value = IIf(R("C2_C").ToString = "", DBNull.Value, R("C2_C").ToString)
                CmdIns.Parameters("@P_F_C").Value = IIf(R("F_C").ToString = "", DBNull.Value, R("F_C").ToString)
                CmdIns.Parameters("@P_L1").Value = R("L1")
                CmdIns.Parameters("@P_L2").Value = R("L2")
                CmdIns.Parameters("@P_P1").Value = R("P1")
                CmdIns.Parameters("@P_P2").Value = R("P2")
                CmdIns.Parameters("@P_WAVE").Value = R("WAVE")
                CmdIns.Parameters("@P_FLATNESS").Value = R("FLATNESS")
                CmdIns.Parameters("@P_L1_C").Value = IIf(R("L1_C").ToString = "", DBNull.Value, R("L1_C").ToString)
                CmdIns.Parameters("@P_L2_C").Value = IIf(R("L2_C").ToString = "", DBNull.Value, R("L2_C").ToString)
                CmdIns.Parameters("@P_P1_C").Value = IIf(R("P1_C").ToString = "", DBNull.Value, R("P1_C").ToString)
                CmdIns.Parameters("@P_P2_C").Value = IIf(R("P2_C").ToString = "", DBNull.Value, R("P2_C").ToString)
                CmdIns.Parameters("@P_WAVE_C").Value = IIf(R("WAVE_C").ToString = "", DBNull.Value, R("WAVE_C").ToString)
                CmdIns.Parameters("@P_FLATNESS_C").Value = IIf(R("FLATNESS_C").ToString = "", DBNull.Value, R("FLATNESS_C").ToString)
                CmdIns.Parameters("@P_PROBLEM").Value = R("PROBLEM")
                CmdIns.Parameters("@P_RANK").Value = R("RANK")
                CmdIns.Parameters("@P_MC_SIZE").Value = R("MC_SIZE")
                CmdIns.Parameters("@P_CUT_MACHINE").Value = R("CUT_MACHINE")
                CmdIns.Parameters("@P_CUST_CODE").Value = R("CUST_CODE")
                ' This per-row ACTUAL_CUT_DATE is separate from the form's TbxActualCutDate, which
                ' goes only to @P_INSPECTION_DATE. Each row's own date is converted the same way
                ' and becomes NULL when blank.
                CmdIns.Parameters("@P_ACTUAL_CUT_DATE").Value = IIf(R("ACTUAL_CUT_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(R("ACTUAL_CUT_DATE").ToString))
                CmdIns.Parameters("@P_MAT_SPEC").Value = R("MAT_SPEC")
                CmdIns.Parameters("@P_HEAT_NO").Value = R("HEAT_NO")
                ' Rows with a blank or null SUB_COIL_NO are skipped, but their parameters are
                ' still assigned first, so their columns must exist. For example, five rows with
                ' two blank sub coil numbers give three procedure calls.
                If R("SUB_COIL_NO").ToString <> "" Then
                    CmdIns.ExecuteNonQuery()
                End If
            Next
            ' Nothing from the delete or the inserts is committed until this point. An exception
            ' in any earlier row leaves the transaction uncommitted.
            Tx.Commit()
            ' BtnSave is enabled only after a successful commit and only when IsInspectionCustomer
            ' is True; otherwise its state is left as it was.
            If IsInspectionCustomer = True Then
                BtnSave.Enabled = True
            End If
            MsgBox("Inspection Save Completed.")
        Catch ex As Exception
            ' Only the message is shown; Tx is not rolled back here. The uncommitted transaction
            ' ends when the connection is closed in Finally, which rolls it back, so the earlier
            ' rows stay in place.
            MsgBox(ex.Message)
        Finally
            ' Close runs on both the success and the failure path, returning sqlconn to a closed
            ' state so the next save can call Open again.
            sqlconn.Close()
        End Try
    End Sub

End Class
