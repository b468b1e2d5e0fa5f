' Saves one cutting result from this form to SQL Server by running a fixed sequence of stored
' procedures inside a single transaction on the shared sqlconn connection. The order is: validate,
' recalculate material use and scrap, derive totals, then write the header, per-pack details,
' defects, carried scrap, optional scrap/top/end/scrap-return pallets, coil details per pack and
' the machine check. The grids DataTable1, DataTable2 and DataTable_Defect, the form's text boxes
' and LoginUser supply every value. Commit happens only after the last procedure succeeds; any
' exception shows its message and the connection is closed without committing.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation runs before the Try, so a rejected form never opens the connection and the
    ''' Finally block's Close is never reached.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then Exit Sub
       

        ' Any exception from here on, including from the recalculations before the connection
        ' opens, is shown to the user; Close on a connection that was never opened does nothing.
        Try

            ' Both recalculations run before any summing because the totals below are read from
            ' DataTable1 and from the scrap text boxes these calls may refresh.
            CalMaterialUseResult()


            CalScrap()


            Dim Total_MatUseWt As Decimal = 0
            Dim AdjWgt As Decimal = 0


            ' Material used is the summed TOTAL_WT of the pack grid plus the summed WT of the
            ' defect grid, so defects count as consumed material.
            Total_MatUseWt = GetSummaryField(DataTable1, "TOTAL_WT")
            Total_MatUseWt = Total_MatUseWt + GetSummaryField(DataTable_Defect, "WT")

            ' The adjustment is whatever weight the packs, defects, scrap and top/end do not
            ' explain. Val treats an empty box as 0. Example: use weight 1000, packs 850, defects
            ' 50, scrap 30, top/end 15 gives 1000 - 900 - 30 - 15 = 55.
            AdjWgt = Val(TbxUseWt.Text.Trim()) - Total_MatUseWt - Val(TbxScrapKGs.Text.Trim()) - Val(TbxTopEndKG.Text.Trim())
            ' Every command below is bound to this one transaction, so the header, details and
            ' pallets are committed together or not at all.
            sqlconn.Open()
                Dim sqltran As SqlTransaction = sqlconn.BeginTransaction()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = sqltran
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_CUTTING_RESULT_HEADER]"
            ' Optional numeric fields are sent as DBNull when their box is blank and otherwise as
            ' the trimmed text, leaving conversion to the procedure.
            cmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
            cmd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
            cmd.Parameters.AddWithValue("@p_SCRAP_KG", IIf(TbxScrapKGs.Text.Trim() = "", DBNull.Value, TbxScrapKGs.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_TOPEND_KG", IIf(TbxTopEndKG.Text.Trim() = "", DBNull.Value, TbxTopEndKG.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_ACTUAL_SCRAP", IIf(TbxActualScrap.Text.Trim() = "", DBNull.Value, TbxActualScrap.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim())
            cmd.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim())
            cmd.Parameters.AddWithValue("@p_MAT_USE_WT", Total_MatUseWt)
            ' The computed totals go into the header so it records the same figures the operator
            ' saw on screen at save time.
            cmd.Parameters.AddWithValue("@p_ADJ_WT", AdjWgt)
            cmd.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(TbxBeforeQty.Text.Trim() = "", DBNull.Value, TbxBeforeQty.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_BEFORE_WT", IIf(TbxBeforeWt.Text.Trim() = "", DBNull.Value, TbxBeforeWt.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_USE_QTY", IIf(TbxUseQty_R.Text.Trim() = "", DBNull.Value, TbxUseQty_R.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_USE_WT", IIf(TbxUseWt_R.Text.Trim() = "", DBNull.Value, TbxUseWt_R.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_REMAIN_QTY", IIf(TbxRemainQty_R.Text.Trim() = "", DBNull.Value, TbxRemainQty_R.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_REMAIN_WT", IIf(TbxRemainWt_R.Text.Trim() = "", DBNull.Value, TbxRemainWt_R.Text.Trim()))

            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            cmd.ExecuteNonQuery()
            ' The detail command is built once with typed, empty parameters and reused. Each pack
            ' row overwrites the values and runs the procedure again, so every row in DataTable1
            ' produces one call and an empty grid produces none.
            Dim cmd4 As SqlCommand = sqlconn.CreateCommand
            cmd4.Connection = sqlconn
            cmd4.Transaction = sqltran
            cmd4.CommandType = CommandType.StoredProcedure
            cmd4.CommandText = "[CS_CUTTING_RESULT_DETAIL]"
            cmd4.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim())
            cmd4.Parameters.AddWithValue("@P_MACHINE_CODE", TbxCutMachine.Text.Trim())
            cmd4.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", ParamText(DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim())))
            cmd4.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            cmd4.Parameters.Add("@p_QTY", SqlDbType.Int)
            cmd4.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            cmd4.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            cmd4.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
            cmd4.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
            cmd4.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
            cmd4.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar)
            cmd4.Parameters.Add("@p_COST_PER_KGS", SqlDbType.Decimal)
            cmd4.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            For Each row1 As DataRow In DataTable1.Rows
                cmd4.Parameters("@p_PACK_NO").Value = row1("PACK_NO")
                cmd4.Parameters("@p_QTY").Value = row1("QTY")
                ' The pack row's TOTAL_QTY and TOTAL_WT become the actual piece count and weight,
                ' while QTY is passed separately.
                cmd4.Parameters("@p_ACTUAL_PC").Value = row1("TOTAL_QTY")
                cmd4.Parameters("@p_ACTUAL_WT").Value = row1("TOTAL_WT")
                cmd4.Parameters("@p_ST_AREA").Value = row1("ST_AREA")
                cmd4.Parameters("@p_WH_CODE").Value = row1("WH_CODE")
                cmd4.Parameters("@p_REMARK").Value = row1("REMARK")
                cmd4.Parameters("@p_COIL_DETAIL").Value = row1("COIL_DETAIL")
                cmd4.Parameters("@p_COST_PER_KGS").Value = row1("COST_PER_KGS")
                cmd4.ExecuteNonQuery()
            Next

            ' The defect procedure is called only when defect rows exist, with one call per row
            ' and the order sheet and job number fixed for all of them.
            If DataTable_Defect.Rows.Count > 0 Then
                Dim cmdDefect As SqlCommand = sqlconn.CreateCommand
                cmdDefect.Connection = sqlconn
                cmdDefect.Transaction = sqltran
                cmdDefect.CommandType = CommandType.StoredProcedure
                cmdDefect.CommandText = "[CS_CUTTING_RESULT_DEFECT]"
                cmdDefect.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                cmdDefect.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
                cmdDefect.Parameters.Add("@p_ITEM_NO", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_QTY", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_WT", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
                cmdDefect.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
                cmdDefect.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                For Each row10 As DataRow In DataTable_Defect.Rows
                    ' The grid's DEFECT_NO column supplies the procedure's item number, and the
                    ' pack number is trimmed because it is compared as text.
                    cmdDefect.Parameters("@p_ITEM_NO").Value = row10("DEFECT_NO")
                    cmdDefect.Parameters("@p_PACK_NO").Value = row10("PACK_NO").ToString.Trim()
                    cmdDefect.Parameters("@p_QTY").Value = row10("QTY")
                    cmdDefect.Parameters("@p_WT").Value = row10("WT")
                    cmdDefect.Parameters("@p_ST_AREA").Value = row10("ST_AREA")
                    cmdDefect.Parameters("@p_WH_CODE").Value = row10("WH_CODE")
                    cmdDefect.Parameters("@p_REMARK").Value = row10("REMARK")
                    cmdDefect.ExecuteNonQuery()
                Next
            End If


            ' The carried-scrap procedure always runs, even when both scrap boxes are blank.
            Dim cmd1 As SqlCommand = sqlconn.CreateCommand
            cmd1.Connection = sqlconn
            cmd1.Transaction = sqltran
            cmd1.CommandType = CommandType.StoredProcedure
            cmd1.CommandText = "[CS_CUTTING_RESULT_CARRY_SCRAP]"
            cmd1.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
            cmd1.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
            ' The scrap weight sent here combines the scrap KG box with the scrap pallet weight
            ' box, each read through Val.
            cmd1.Parameters.AddWithValue("@P_SCRAP_WT", Val(TbxScrapKGs.Text.Trim()) + Val(TbxScrapWg.Text.Trim()).ToString())
            cmd1.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd1.ExecuteNonQuery()

            ' A scrap pallet is recorded only when a pallet number is entered and its weight reads
            ' as nonzero. Because Val returns 0 for text that is not a number, such a weight also
            ' skips the call. VB's And evaluates both conditions.
            If TbxScrap.Text.Trim() <> "" And Val(TbxScrapWg.Text.Trim()) <> 0 Then
                Dim cmdScrap As SqlCommand = sqlconn.CreateCommand
                cmdScrap.Connection = sqlconn
                cmdScrap.Transaction = sqltran
                cmdScrap.CommandType = CommandType.StoredProcedure
                cmdScrap.CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                cmdScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrap.Text.Trim())
                ' Scrap, top and end pallets are each recorded as a single piece carrying the
                ' entered weight, and the source pallet number is passed as the coil number.
                cmdScrap.Parameters.AddWithValue("@p_QTY", "1")
                cmdScrap.Parameters.AddWithValue("@p_WG", TbxScrapWg.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                cmdScrap.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                cmdScrap.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmdScrap.ExecuteNonQuery()
            End If

            ' Top and end pieces share the TOPEND procedure and are told apart only by the pallet
            ' number taken from TbxTop or TbxEnd. Each one is written under the same empty-number
            ' and zero-weight rules as the scrap pallet.
            If TbxTop.Text.Trim() <> "" And Val(TbxTopWt.Text.Trim()) <> 0 Then
                Dim cmdtop As SqlCommand = sqlconn.CreateCommand
                cmdtop.Connection = sqlconn
                cmdtop.Transaction = sqltran
                cmdtop.CommandType = CommandType.StoredProcedure
                cmdtop.CommandText = "[CS_CUTTING_RESULT_TOPEND]"
                cmdtop.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                cmdtop.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
                cmdtop.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim())
                cmdtop.Parameters.AddWithValue("@p_PALLETE_NO", TbxTop.Text.Trim())
                cmdtop.Parameters.AddWithValue("@p_QTY", "1")
                cmdtop.Parameters.AddWithValue("@p_WG", TbxTopWt.Text.Trim())
                cmdtop.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                cmdtop.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                cmdtop.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmdtop.ExecuteNonQuery()
            End If

            If TbxEnd.Text.Trim() <> "" And Val(TbxEndWt.Text.Trim()) <> 0 Then
                Dim cmdEnd As SqlCommand = sqlconn.CreateCommand
                cmdEnd.Connection = sqlconn
                cmdEnd.Transaction = sqltran
                cmdEnd.CommandType = CommandType.StoredProcedure
                cmdEnd.CommandText = "[CS_CUTTING_RESULT_TOPEND]"
                cmdEnd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                cmdEnd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
                cmdEnd.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim())
                cmdEnd.Parameters.AddWithValue("@p_PALLETE_NO", TbxEnd.Text.Trim())  'TAKE FROM TEXTBOX
                cmdEnd.Parameters.AddWithValue("@p_QTY", "1")
                cmdEnd.Parameters.AddWithValue("@p_WG", TbxEndWt.Text.Trim())
                cmdEnd.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                cmdEnd.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                cmdEnd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmdEnd.ExecuteNonQuery()
            End If

            ' Scrap return is driven by the check box alone, so its number, quantity and weight
            ' boxes are sent as typed, with no blank or zero test. It reuses the scrap procedure,
            ' unlike the fixed single piece used above.
            If ChkScrapReturn.Checked = True Then
                Dim cmdScrap As SqlCommand = sqlconn.CreateCommand
                cmdScrap.Connection = sqlconn
                cmdScrap.Transaction = sqltran
                cmdScrap.CommandType = CommandType.StoredProcedure
                cmdScrap.CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                cmdScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrapReturnNo.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_QTY", TbxScrapReturnQty.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@p_WG", TbxScrapReturnWg.Text.Trim())
                cmdScrap.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                cmdScrap.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                cmdScrap.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmdScrap.ExecuteNonQuery()
            End If

            ' Coil details are keyed by pack. Pack-level values come from DataTable1 and
            ' coil-level values come from DataTable2.
            Dim cmd2 As SqlCommand = sqlconn.CreateCommand
            cmd2.Connection = sqlconn
            cmd2.Transaction = sqltran
            cmd2.CommandType = CommandType.StoredProcedure
            cmd2.CommandText = "[CS_CUTTING_RESULT_COIL_DETAIL]"
            cmd2.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim())
            cmd2.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_COIL_NO", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            cmd2.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            cmd2.Parameters.Add("@p_COIL_REMARK", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_ORDER_SHEET_NO", SqlDbType.VarChar)
            cmd2.Parameters.Add("@p_JOB_NO", SqlDbType.VarChar)
            cmd2.Parameters.AddWithValue("@p_USER_ID", LoginUser)


            ' For each pack, every DataTable2 row whose PACK_NO matches as a string produces one
            ' call, so a pack with three coils writes three rows and a pack with no coils writes
            ' none. The scan is pack count times coil count.
            For Each row1 As DataRow In DataTable1.Rows
                cmd2.Parameters("@p_PACK_NO").Value = row1("PACK_NO")
                cmd2.Parameters("@p_PART_CODE").Value = row1("PART_CODE")
                cmd2.Parameters("@p_SIZE").Value = row1("SIZE")
                ' Pack number, part code and size stay set from the outer row for every matching
                ' coil, because only the coil fields change inside this loop.
                For Each row2 As DataRow In DataTable2.Rows
                    If row1("PACK_NO").ToString() = row2("PACK_NO").ToString() Then
                        cmd2.Parameters("@p_COIL_NO").Value = row2("COIL_NO")
                        cmd2.Parameters("@p_ACTUAL_PC").Value = row2("COIL_QTY")
                        cmd2.Parameters("@p_ACTUAL_WT").Value = row2("COIL_WT")
                        cmd2.Parameters("@p_COIL_REMARK").Value = row2("COIL_REMARK")
                        cmd2.Parameters("@p_ORDER_SHEET_NO").Value = TbxOrderSheetNo.Text.ToString()
                        cmd2.Parameters("@p_JOB_NO").Value = CboJobNo.Text.ToString()
                        cmd2.ExecuteNonQuery()
                    End If
                Next
            Next

            Dim cmd5 As SqlCommand = sqlconn.CreateCommand
            cmd5.Connection = sqlconn
            cmd5.Transaction = sqltran
            cmd5.CommandType = CommandType.StoredProcedure
            cmd5.CommandText = "[CS_CHECK_MC_SAVE]"
            cmd5.Parameters.AddWithValue("@p_MAT_NO", TbxCheckMatNo.Text.Trim())
            ' Numeric check fields are read from EditValue through Val, but they become DBNull
            ' when the displayed text is blank.
            cmd5.Parameters.AddWithValue("@p_WEIGHT", IIf(TbxCheckWT.Text.Trim() = "", DBNull.Value, Val(TbxCheckWT.EditValue)))
            cmd5.Parameters.AddWithValue("@p_MAT_SPEC", IIf(TbxCheckSpec.Text.Trim() = "", DBNull.Value, TbxCheckSpec.Text.Trim()))
            cmd5.Parameters.AddWithValue("@p_T1", IIf(TbxCheckT1.Text.Trim() = "", DBNull.Value, Val(TbxCheckT1.EditValue)))
            cmd5.Parameters.AddWithValue("@p_T2", IIf(TbxCheckT2.Text.Trim() = "", DBNull.Value, Val(TbxCheckT2.EditValue)))
            cmd5.Parameters.AddWithValue("@p_T3", IIf(TbxCheckT3.Text.Trim() = "", DBNull.Value, Val(TbxCheckT3.EditValue)))
            cmd5.Parameters.AddWithValue("@p_WIDTH", IIf(TbxCheckWidth.Text.Trim() = "", DBNull.Value, Val(TbxCheckWidth.EditValue)))
            cmd5.Parameters.AddWithValue("@p_LENGTH", IIf(TbxCheckLength.Text.Trim() = "", DBNull.Value, Val(TbxCheckLength.EditValue)))
            ' Appearance is sent as null when no radio option is selected. ROHS below is stored as
            ' "*" when checked and null otherwise.
            cmd5.Parameters.AddWithValue("@p_APPEARANCE", IIf(RdoCheckAppearance.EditValue Is Nothing, DBNull.Value, RdoCheckAppearance.EditValue))
            cmd5.Parameters.AddWithValue("@p_OK_DETAIL", IIf(TbxCheckOKDetail.Text.Trim() = "", DBNull.Value, TbxCheckOKDetail.Text.Trim()))
            cmd5.Parameters.AddWithValue("@p_SP_DETAIL", IIf(TbxCheckSPDetail.Text.Trim() = "", DBNull.Value, TbxCheckSPDetail.Text.Trim()))
            cmd5.Parameters.AddWithValue("@p_NG_DETAIL", IIf(TbxCheckNGDetail.Text.Trim() = "", DBNull.Value, TbxCheckNGDetail.Text.Trim()))
            cmd5.Parameters.AddWithValue("@p_ROHS", IIf(chkROHS.Checked, "*", DBNull.Value))
            cmd5.Parameters.AddWithValue("@p_CHECK_MC_USER_ID", IIf(TbxCheckMCUserID.Text.Trim() = "", DBNull.Value, TbxCheckMCUserID.Text.Trim()))
            cmd5.Parameters.AddWithValue("@p_UPPER_LOWER", IIf(CboUpperLower.Text.Trim() = "", DBNull.Value, CboUpperLower.Text.Trim()))

            cmd5.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd5.ExecuteNonQuery()


                ' Commit is the last database step, so a failure in any procedure above leaves it
                ' unreached. Closing the connection in Finally then discards the uncommitted work.
                sqltran.Commit()


            MsgBox("Data Save Completed.")

            ' After a successful save, Save is disabled to stop the same result being written
            ' twice, and Cancel is enabled and highlighted. The scrap weight box is locked because
            ' its value is now stored.
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
            BtnCancel.BackColor = Color.Red
            TbxScrapWg.Enabled = False


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            ' Close runs on success and failure alike, so the shared connection is returned closed
            ' for the next Open on this form.
            sqlconn.Close()
        End Try


      

    End Sub


   
End Class
