' Saves, cancels, clears and previews a special cutting result on the form, and switches the
' scrap-return inputs on and off. Saving first checks the input with ValidatedSave and
' recalculates material use. It then writes everything through one SqlTransaction on the shared
' sqlconn: a header, one row per remaining-material row, one per finished-good row, optional
' defect rows, and up to two scrap records. It commits only after every step succeeds. The stored
' procedures return pack numbers, which are written back into the DataTable rows. Cancel runs one
' procedure and then resets the same controls that Clear resets; Preview loads the order sheet and
' job's uncancelled finished goods into a label report.
Partial Public Class CSCTR_UNP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when ValidatedSave returns True. Any exception before tran.Commit skips the commit
    ''' and shows the message. Closing the connection in Finally then ends the uncommitted
    ''' transaction, so none of the writes made on it persist.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = True Then
            Try
                ' Marks pending edits in DataSet1 as accepted, so row states become Unchanged
                ' before the tables are read below.
                DataSet1.AcceptChanges()

                ' Runs before the weight sums, so the totals below are read after it has done its
                ' work.
                CalMaterialUseResult()

                ' SumWtFG is the ACTUAL_WT total of the finished-good and defect rows. AdjWt is
                ' what is left of the used weight after those, scrap and top end. For example, use
                ' 1000, FG 900, defect 20, scrap 50 and top end 10 give SumWtFG 920 and AdjWt 20.
                Dim SumWtFG As Decimal = 0
                Dim AdjWt As Decimal = 0
                SumWtFG = GetSummaryField(DataTable_FG, "ACTUAL_WT")
                SumWtFG = SumWtFG + GetSummaryField(DataTable_Defect, "ACTUAL_WT")
                ' Val returns 0 for empty or non-numeric text, so a blank scrap or top-end box is
                ' simply not subtracted.
                AdjWt = Val(TbxUseWt.Text.Trim) - SumWtFG - Val(TbxScrapKGs.Text.Trim) - Val(TbxTopEndKG.Text.Trim)

                ' Every command below is bound to this connection and the transaction started on
                ' it, so they succeed or fail as one unit.
                sqlconn.Open()

                Dim tran As SqlClient.SqlTransaction
                tran = sqlconn.BeginTransaction

                '----------- Add cutting result header -----------
                Dim cmd5 As SqlClient.SqlCommand
                ' The header is written first and carries the computed SumWtFG as material-use
                ' weight and AdjWt as the adjustment.
                cmd5 = sqlconn.CreateCommand
                With cmd5
                    .Connection = sqlconn
                    .Transaction = tran
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "[CS_CUTTING_RESULT_SPECIAL_HEADER]"
                    .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                    .Parameters.AddWithValue("@p_SCRAP_KG", GlobalFunction.ParamText(TbxScrapKGs.Text.Trim))
                    .Parameters.AddWithValue("@p_TOPEND_KG", GlobalFunction.ParamText(TbxTopEndKG.Text.Trim))
                    ' An empty actual-scrap box is sent as DBNull rather than an empty string. IIf
                    ' evaluates both branches, which is harmless here because both are plain
                    ' values.
                    .Parameters.AddWithValue("@p_ACTUAL_SCRAP", IIf(TbxActualScrap.Text.Trim = "", DBNull.Value, TbxActualScrap.Text.Trim))
                    .Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                    .Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
                    .Parameters.AddWithValue("@p_MAT_USE_WT", SumWtFG)
                    .Parameters.AddWithValue("@p_ADJ_WT", AdjWt)
                    .Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                    .Parameters.AddWithValue("@p_BEFORE_QTY", GlobalFunction.ParamText(TbxBeforeQty.Text.Trim))
                    .Parameters.AddWithValue("@p_BEFORE_WT", GlobalFunction.ParamText(TbxBeforeWt.Text.Trim))
                    .Parameters.AddWithValue("@p_USE_QTY", GlobalFunction.ParamText(TbxUseQty_R.Text.Trim))
                    .Parameters.AddWithValue("@p_USE_WT", GlobalFunction.ParamText(TbxUseWt_R.Text.Trim))
                    .Parameters.AddWithValue("@p_REMAIN_QTY", GlobalFunction.ParamText(TbxRemainQty_R.Text.Trim))
                    .Parameters.AddWithValue("@p_REMAIN_WT", GlobalFunction.ParamText(TbxRemainWt_R.Text.Trim))
                    .Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                    .ExecuteNonQuery()
                End With

                '-----------add material----------
                Dim i As Integer = 0
                ' One command is built for all remaining-material rows. Fixed values are added
                ' once, and the per-row parameters are only reassigned inside the loop, so the
                ' same parameter set is reused for every ExecuteNonQuery.
                Dim cmd2 As SqlClient.SqlCommand
                cmd2 = sqlconn.CreateCommand
                With cmd2
                    .Connection = sqlconn
                    .Transaction = tran
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "[CS_CUTTING_RESULT_SPECIAL_MAT]"
                    .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                    .Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
                    .Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                    .Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                    ' These parameters are declared with type and size but no value; each
                    ' iteration of the loop fills them.
                    .Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
                    .Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)

                    .Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                    ' The procedure hands back a generated pack number through this output
                    ' parameter after each execution.
                    .Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                    .Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

                    ' Each row causes one procedure call; an empty table writes nothing here. The
                    ' row's QTY and WT columns feed the ACTUAL_PC and ACTUAL_WT parameters.
                    For Each row As DataRow In DataTable_RemainMat.Rows

                        .Parameters("@p_CUST_CODE").Value = row("CUST_CODE")
                        .Parameters("@p_OD").Value = row("OD")
                        .Parameters("@p_ID").Value = row("ID")
                        .Parameters("@p_SIZE").Value = row("SIZE")
                        ' SIZE is split into thickness, width and length with GlobalFunction
                        ' helpers. Thickness and width are converted to strings, while length is
                        ' passed as the helper returns it.
                        .Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(row("SIZE")).ToString
                        .Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(row("SIZE")).ToString
                        .Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(row("SIZE"))
                        .Parameters("@p_ACTUAL_PC").Value = row("QTY")
                        .Parameters("@p_ACTUAL_WT").Value = row("WT")
                        .Parameters("@p_ST_AREA").Value = row("ST_AREA")
                        .Parameters("@p_COIL_DETAIL").Value = row("COIL_DETAIL")
                        .Parameters("@p_REMARK").Value = row("REMARK")

                        .ExecuteNonQuery()

                        ' Stores the pack number returned for this row in its PALLETE_NO column.
                        row("PALLETE_NO") = .Parameters("@p_OUT_PACK_NO").Value

                    Next
                End With

                '---------------add FG----------------------
                Dim cmd As SqlClient.SqlCommand
                ' Finished goods use the same pattern as the material block, with part code and
                ' customer PO added per row.
                cmd = sqlconn.CreateCommand
                With cmd
                    .Connection = sqlconn
                    .Transaction = tran
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "[CS_CUTTING_RESULT_SPECIAL_FG]"
                    .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                    .Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
                    .Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                    .Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                    .Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_PART_CODE", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
                    .Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
                    .Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)

                    .Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                    .Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                    .Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

                    For Each row As DataRow In DataTable_FG.Rows

                        .Parameters("@p_CUST_CODE").Value = row("CUST_CODE")
                        .Parameters("@p_PART_CODE").Value = row("PART_CODE")
                        .Parameters("@p_CUST_PO_NO").Value = row("CUST_PO_NO")
                        .Parameters("@p_OD").Value = row("OD")
                        .Parameters("@p_ID").Value = row("ID")
                        .Parameters("@p_SIZE").Value = row("SIZE")
                        .Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(row("SIZE")).ToString
                        .Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(row("SIZE")).ToString
                        .Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(row("SIZE"))
                        .Parameters("@p_ACTUAL_PC").Value = row("ACTUAL_PC")
                        .Parameters("@p_ACTUAL_WT").Value = row("ACTUAL_WT")
                        .Parameters("@p_ST_AREA").Value = row("ST_AREA")
                        .Parameters("@p_COIL_DETAIL").Value = row("COIL_DETAIL")
                        .Parameters("@p_REMARK").Value = row("REMARK")

                        .ExecuteNonQuery()

                        ' Each finished-good row receives its generated pack number in PACK_NO.
                        row("PACK_NO") = .Parameters("@p_OUT_PACK_NO").Value

                    Next

                End With

                '----------- Add Defect -----------
                If DataTable_Defect.Rows.Count > 0 Then

                    ' Runs only when defect rows exist. Unlike the blocks above, each defect row
                    ' supplies its own existing PACK_NO as an input.
                    Dim cmd4 As SqlClient.SqlCommand
                    cmd4 = sqlconn.CreateCommand
                    With cmd4
                        .Connection = sqlconn
                        .Transaction = tran
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "[CS_CUTTING_RESULT_SPECIAL_DEFECT]"
                        .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                        .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                        .Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
                        .Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                        .Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                        .Parameters.Add("@p_PACK_NO", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_OD", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_ID", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_SIZE_T", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_SIZE_W", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_SIZE_L", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
                        .Parameters.Add("@p_ACTUAL_WT", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_ST_AREA", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar, 255)
                        .Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)

                        .Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                        .Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                        .Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output

                        For Each row As DataRow In DataTable_Defect.Rows

                            .Parameters("@p_PACK_NO").Value = row("PACK_NO")
                            .Parameters("@p_CUST_CODE").Value = row("CUST_CODE")
                            .Parameters("@p_OD").Value = row("OD")
                            .Parameters("@p_ID").Value = row("ID")
                            .Parameters("@p_SIZE").Value = row("SIZE")
                            .Parameters("@p_SIZE_T").Value = GlobalFunction.GetThick(row("SIZE")).ToString
                            .Parameters("@p_SIZE_W").Value = GlobalFunction.GetWidth(row("SIZE")).ToString
                            .Parameters("@p_SIZE_L").Value = GlobalFunction.GetLength(row("SIZE"))
                            .Parameters("@p_ACTUAL_PC").Value = row("ACTUAL_PC")
                            .Parameters("@p_ACTUAL_WT").Value = row("ACTUAL_WT")
                            .Parameters("@p_ST_AREA").Value = row("ST_AREA")
                            .Parameters("@p_COIL_DETAIL").Value = row("COIL_DETAIL")
                            .Parameters("@p_REMARK").Value = row("REMARK")

                            .ExecuteNonQuery()

                        Next
                    End With
                End If


                ' A scrap record is written only when the scrap number box has text. The pallet
                ' number goes in as COIL_NO, the scrap number as PALLETE_NO, and the quantity is
                ' fixed at "1".
                If TbxScrap.Text.Trim <> "" Then

                    Dim cmd3 As SqlClient.SqlCommand
                    cmd3 = sqlconn.CreateCommand
                    With cmd3
                        .Connection = sqlconn
                        .Transaction = tran
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                        .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                        .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                        .Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
                        .Parameters.AddWithValue("@p_PALLETE_NO", TbxScrap.Text.Trim)
                        .Parameters.AddWithValue("@p_QTY", "1")
                        .Parameters.AddWithValue("@p_WG", TbxScrapWg.Text.Trim)
                        .Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                        .Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                        .Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                        .ExecuteNonQuery()
                    End With

                End If

                ' The scrap return uses the same procedure as scrap, filled from the return boxes.
                ' When both a scrap number and a checked return are present, one save writes two
                ' scrap records.
                If CheckEdit1.Checked = True Then

                    Dim cmd4 As SqlClient.SqlCommand
                    cmd4 = sqlconn.CreateCommand
                    With cmd4
                        .Connection = sqlconn
                        .Transaction = tran
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "[CS_CUTTING_RESULT_SCRAP]"
                        .Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                        .Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                        .Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
                        .Parameters.AddWithValue("@p_PALLETE_NO", TbxScrapReturnNo.Text.Trim)
                        .Parameters.AddWithValue("@p_QTY", TbxScrapReturnQty.Text.Trim)
                        .Parameters.AddWithValue("@p_WG", TbxScrapReturnWg.Text.Trim)
                        .Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
                        .Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
                        .Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                        .ExecuteNonQuery()


                    End With

                End If

                ' Reached only if every write above succeeded; nothing on the transaction is
                ' permanent until this line.
                tran.Commit()
                MsgBox("Data Save Completed.")
                ' The fourth tab becomes available and selected only after a successful commit.
                XtraTabPage4.PageEnabled = True
                XtraTabControl1.SelectedTabPage = XtraTabPage4

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cancel asks for confirmation, then runs a single procedure with no explicit transaction. It
    ''' passes the order sheet, job, pallet, scrap number and scrap return number currently on the
    ''' form.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim ans As New DialogResult
        ans = MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If ans = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim cmd2 As SqlClient.SqlCommand
                cmd2 = sqlconn.CreateCommand
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.CommandText = "[CS_CUTTING_RESULT_SPECIAL_CANCEL]"
                cmd2.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_SCRAP_NO", TbxScrap.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_SCRAP_RETURN_NO", TbxScrapReturnNo.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                cmd2.ExecuteNonQuery()

                MsgBox("Data Cancelled.")

                ' The form is reset only after the procedure succeeds; on an exception the entered
                ' data stays on screen.
                ClearControl()

                ' Clearing the job text and its item list forces the user to pick an order sheet
                ' again before choosing a job.
                TbxOrderSheetNo.Text = ""
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()
                TbxOrderSheetNo.Focus()


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Resets the form without touching the database, using the same steps that Cancel runs after a
    ''' successful cancel.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxOrderSheetNo.Focus()
    End Sub

    ''' <summary>
    ''' Loads pack labels for the current order sheet and job into the report's dataset and shows
    ''' it.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim rpt1ds As New CSR030B_PACK_LABEL

        Try

            Dim ada As New SqlClient.SqlDataAdapter
            ada.SelectCommand = sqlconn.CreateCommand

            ' BARCODE joins REMAIN_QTY zero-padded to 4 digits, REMAIN_WT times 1000 zero-padded
            ' to 7 digits, and PACK_NO. For example, qty 25 and weight 1.234 give "0025" +
            ' "0001234" + pack number. STR rounds to whole numbers and returns asterisks when a
            ' value exceeds its width, such as a quantity above 9999. The *= conditions are
            ' old-style left outer joins, so labels still print without a matching customer, PO,
            ' part or mother coil. The material join is inner, cancelled rows are skipped, and
            ' rows come out in pack-number order.
            ada.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE  " & _
                " , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
                " 	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.DENSO_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                " 	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB  " & _
                " 	, case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2 " & _
                " FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
                " WHERE FG.MAT_CODE = M.MAT_CODE  " & _
                "   AND FG.CUST_CODE *= C.CUST_CODE  " & _
                "   AND FG.ORDER_NO *= PO.CUST_PO_NO  " & _
                "   AND FG.PART_CODE *= P.PART_CODE  " & _
                "   AND FG.MAT_NO *= MC.MAT_NO  " & _
                "   AND FG.CANCEL_FLAG IS NULL  " & _
                "   AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                "   AND FG.JOB_NO = @JOB_NO " & _
                " ORDER BY FG.PACK_NO "

            ada.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            ada.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Fill opens the closed connection itself and closes it again afterwards, so this
            ' method needs no Open or Finally.
            ada.Fill(rpt1ds.DataSet1)

            ' Shows the report's preview dialog; errors from the query or the report land in the
            ' Catch below.
            rpt1ds.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Ticking the box enables the return number and derives it from the order sheet and job. For
    ''' example, OS1234 with job 2 becomes RTN1234-2. A BS prefix is swapped the same way, and
    ''' Replace changes every occurrence of the prefix, not only the leading one.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then

            TbxScrapReturnNo.Enabled = True

            If TbxOrderSheetNo.Text.Trim.StartsWith("OS", StringComparison.Ordinal) Then
                TbxScrapReturnNo.Text = (TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN")) & "-" & CboJobNo.Text.Trim
            Else
                TbxScrapReturnNo.Text = (TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN")) & "-" & CboJobNo.Text.Trim
            End If

        Else
            ' Unticking disables the box and blanks the number, quantity and weight, so the return
            ' values are cleared from the form.
            TbxScrapReturnNo.Enabled = False
            TbxScrapReturnNo.Text = ""
            TbxScrapReturnQty.Text = ""
            TbxScrapReturnWg.Text = ""
        End If

    End Sub
End Class
