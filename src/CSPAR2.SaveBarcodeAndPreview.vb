' Records packing results for an order sheet and job, fills that sheet and job from a scanned
' barcode, and previews pack labels for them. The barcode handler derives the order sheet number
' and job text that the save and both previews read. Save checks input, recomputes material use,
' and writes header, pack, scrap, coil and defect rows in one transaction from DataTable1,
' DataTable2 and DataTable_defect. Each handler opens the shared SqlConn and closes it when done.
' The 2D label preview also turns each row's QR_CODE text into a Data Matrix image before showing
' the report.
Imports System.Data.SqlClient
Imports DataMatrix.net


Partial Public Class CSPAR2
    Inherits System.Windows.Forms.Form

#Region "Event"
    ''' <summary>
    ''' Saves the pack result. Nothing is written unless ValidatedSave passes. On success Save is
    ''' locked, Cancel is enabled and the third tab opens.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Exit Sub
        End If

        Try
            ' Runs before the totals are read, so the TOTAL_WT sum below reflects the current
            ' material use rows.
            CalMaterialUseResult()

            Dim total_all_wt As Decimal = 0
            Dim adj_wt As Decimal = 0

            total_all_wt = GetSummaryField(DataTable1, "TOTAL_WT")
            ' The adjustment is entered use weight minus the summed pack weight. For example,
            ' 120.5 typed against a 118.0 total gives 2.5. Val reads only the leading number, so
            ' blank text counts as 0 and gives a negative adjustment.
            adj_wt = Val(TbxUseWt.Text.Trim) - total_all_wt

            SqlConn.Open()

            Dim sqlComm As SqlCommand
            Dim tran As SqlTransaction

            ' Every procedure below is bound to this transaction, so their writes take effect
            ' together only at Commit.
            tran = SqlConn.BeginTransaction

            '*******************
            'insert Pack info
            '*******************
            Dim objCmd1 As SqlCommand = SqlConn.CreateCommand
            objCmd1.Connection = SqlConn
            objCmd1.Transaction = tran
            objCmd1.CommandType = CommandType.StoredProcedure
            objCmd1.CommandText = "[CS_PACKING_RESULT_HEADER]"
            objCmd1.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            objCmd1.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            objCmd1.Parameters.AddWithValue("@p_ACTUAL_PACK_DATE", DateFunction.ThDate2DBDate(TbxActualPackDate.Text.Trim))
            objCmd1.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            objCmd1.Parameters.AddWithValue("@p_MAT_USE_WT", total_all_wt)
            objCmd1.Parameters.AddWithValue("@p_ADJ_WT", adj_wt)

            ' A blank box sends DBNull. Any other text goes as the trimmed string for the server
            ' to convert.
            objCmd1.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(TbxBeforeQty.Text.Trim = "", DBNull.Value, TbxBeforeQty.Text.Trim))
            objCmd1.Parameters.AddWithValue("@p_BEFORE_WT", IIf(TbxBeforeWt.Text.Trim = "", DBNull.Value, TbxBeforeWt.Text.Trim))

            objCmd1.Parameters.AddWithValue("@p_USE_QTY", IIf(TbxUseQty_R.Text.Trim = "", DBNull.Value, TbxUseQty_R.Text.Trim))
            objCmd1.Parameters.AddWithValue("@p_USE_WT", IIf(TbxUseWt_R.Text.Trim = "", DBNull.Value, TbxUseWt_R.Text.Trim))

            objCmd1.Parameters.AddWithValue("@p_REMAIN_QTY", IIf(TbxRemainQty_R.Text.Trim = "", DBNull.Value, TbxRemainQty_R.Text.Trim))
            objCmd1.Parameters.AddWithValue("@p_REMAIN_WT", IIf(TbxRemainWt_R.Text.Trim = "", DBNull.Value, TbxRemainWt_R.Text.Trim))

            objCmd1.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objCmd1.ExecuteNonQuery()


            '*******************
            'Insert Pack Detail
            '*******************
            Dim objCmd2 As SqlCommand = SqlConn.CreateCommand
            objCmd2.Connection = SqlConn
            objCmd2.Transaction = tran
            objCmd2.CommandType = CommandType.StoredProcedure
            objCmd2.CommandText = "[CSPAR2_RESULT_DETAIL]"
            objCmd2.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            ' These parameters are typed once and their values are reset for each row of
            ' DataTable1, so one command serves every pack.
            objCmd2.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            objCmd2.Parameters.Add("@p_QTY", SqlDbType.Int)
            objCmd2.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)

            objCmd2.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            objCmd2.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
            objCmd2.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
            objCmd2.Parameters.Add("@p_REMARK", SqlDbType.VarChar)

            objCmd2.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar)
            objCmd2.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            objCmd2.Parameters.Add("@p_ORDER_NO", SqlDbType.VarChar)


            objCmd2.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            For Each Dr1 As DataRow In DataTable1.Rows


                objCmd2.Parameters("@p_PACK_NO").Value = Dr1("PACK_NO")
                objCmd2.Parameters("@p_QTY").Value = Dr1("QTY")
                ' The pack's TOTAL_QTY column feeds ACTUAL_PC, while QTY goes separately.
                objCmd2.Parameters("@p_ACTUAL_PC").Value = Dr1("TOTAL_QTY")

                objCmd2.Parameters("@p_ACTUAL_WT").Value = Dr1("TOTAL_WT")
                objCmd2.Parameters("@p_ST_AREA").Value = Dr1("ST_AREA")
                objCmd2.Parameters("@p_WH_CODE").Value = Dr1("WH_CODE")
                objCmd2.Parameters("@p_REMARK").Value = Dr1("REMARK_FG")

                objCmd2.Parameters("@p_COIL_DETAIL").Value = Dr1("COIL_DETAIL")
                objCmd2.Parameters("@p_PART_CODE").Value = Dr1("PART_CODE")
                objCmd2.Parameters("@p_ORDER_NO").Value = Dr1("ORDER_NO")

                objCmd2.ExecuteNonQuery()
            Next

            Dim objCmd3 As SqlCommand = SqlConn.CreateCommand
            objCmd3.Connection = SqlConn
            objCmd3.Transaction = tran
            objCmd3.CommandType = CommandType.StoredProcedure
            ' Runs once per order sheet and job, after all pack details are in, inside the same
            ' transaction.
            objCmd3.CommandText = "[CS_PACKING_RESULT_CARRY_SCRAP]"
            objCmd3.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            objCmd3.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            objCmd3.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objCmd3.ExecuteNonQuery()


            '*********************
            'Insert Coil Detail
            '*********************
            sqlComm = SqlConn.CreateCommand
            sqlComm.Connection = SqlConn
            sqlComm.Transaction = tran
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[CS_PACKING_RESULT_COIL_DETAIL]"

            sqlComm.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)

            sqlComm.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_COIL_NO", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            sqlComm.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            sqlComm.Parameters.Add("@p_COIL_REMARK", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_ORDER_SHEET_NO", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_JOB_NO", SqlDbType.VarChar)

            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' Each coil row in DataTable2 is sent once for each pack row whose PACK_NO matches as
            ' text. Coil rows whose pack is not in DataTable1 are not sent. PART_CODE comes from
            ' the pack row, not the coil row.
            For Each Dr1 As DataRow In DataTable1.Rows
                sqlComm.Parameters("@p_PACK_NO").Value = Dr1("PACK_NO")
                sqlComm.Parameters("@p_PART_CODE").Value = Dr1("PART_CODE")

                For Each Dr2 As DataRow In DataTable2.Rows
                    If Dr1("PACK_NO").ToString = Dr2("PACK_NO").ToString Then
                        sqlComm.Parameters("@p_SIZE").Value = Dr2("SIZE")
                        sqlComm.Parameters("@p_COIL_NO").Value = Dr2("COIL_NO")
                        sqlComm.Parameters("@p_ACTUAL_PC").Value = Dr2("COIL_QTY")
                        sqlComm.Parameters("@p_ACTUAL_WT").Value = Dr2("COIL_WT")
                        sqlComm.Parameters("@p_COIL_REMARK").Value = Dr2("COIL_REMARK")

                        ' These values do not change between rows but are reassigned on every
                        ' matching coil.
                        sqlComm.Parameters("@p_ORDER_SHEET_NO").Value = TbxOrderSheetNo.Text.ToString()
                        sqlComm.Parameters("@p_JOB_NO").Value = CboJobNo.Text.ToString()
                        sqlComm.ExecuteNonQuery()
                    End If
                Next
            Next

            '*********************
            'Insert Defect 
            '*********************
            If DataTable_defect.Rows.Count > 0 Then

                Dim objCmd_defect As SqlCommand
                objCmd_defect = SqlConn.CreateCommand
                objCmd_defect.Connection = SqlConn
                objCmd_defect.Transaction = tran
                objCmd_defect.CommandType = CommandType.StoredProcedure
                objCmd_defect.CommandText = "[CS_PACKING_RESULT_DEFECT]"

                objCmd_defect.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                objCmd_defect.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                objCmd_defect.Parameters.Add("@p_ITEM_NO", SqlDbType.VarChar)
                objCmd_defect.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
                ' Defect quantity and weight go as VarChar, unlike the typed Int and Decimal of
                ' the pack detail.
                objCmd_defect.Parameters.Add("@p_QTY", SqlDbType.VarChar)
                objCmd_defect.Parameters.Add("@p_WT", SqlDbType.VarChar)
                objCmd_defect.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
                objCmd_defect.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
                objCmd_defect.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
                objCmd_defect.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                For Each Dr1 As DataRow In DataTable_defect.Rows
                    objCmd_defect.Parameters("@p_ITEM_NO").Value = Dr1("DEFECT_NO")
                    objCmd_defect.Parameters("@p_PACK_NO").Value = Dr1("PACK_NO").ToString.Trim
                    objCmd_defect.Parameters("@p_QTY").Value = Dr1("QTY")
                    objCmd_defect.Parameters("@p_WT").Value = Dr1("WT")
                    objCmd_defect.Parameters("@p_ST_AREA").Value = Dr1("ST_AREA")
                    objCmd_defect.Parameters("@p_WH_CODE").Value = Dr1("WH_CODE")
                    objCmd_defect.Parameters("@p_REMARK").Value = Dr1("REMARK")
                    objCmd_defect.ExecuteNonQuery()
                Next

            End If

            ' Reached only after every procedure above has run. Any exception before it skips the
            ' commit and shows the message.
            tran.Commit()
            MsgBox("Data Save Completed.")

            ' Save is disabled after a successful commit.
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
            XtraTabPage3.PageEnabled = True
            XtraTabControl1.SelectedTabPage = XtraTabPage3
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ' Runs on both the success and the error path, so the next handler can open SqlConn
            ' again.
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new scan: clears dependent controls, the sheet, the barcode and the
    ''' job list, then returns focus to the barcode box.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        
        TbxOrderSheetNo.Text = ""
        TbxBarcode.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Enter in the barcode box looks up the order sheet, loads its jobs and may preset the job.
    ''' Focus then moves to the pack date, even for a blank barcode.
    ''' </summary>
    Private Sub TbxBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TbxBarcode.Text.Trim <> "" Then
                ' The first nine characters, upper-cased, are taken as the order sheet number; a
                ' shorter barcode is taken whole.
                TbxOrderSheetNo.Text = TbxBarcode.Text.Substring(0, Math.Min(9, TbxBarcode.Text.Length)).ToUpper

                ' Earlier results and job choices are cleared before the lookup, so a failed scan
                ' leaves no stale data from the last sheet.
                ClearControl()
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()

                ' A barcode whose first nine characters are all blank yields no sheet number, so
                ' the handler stops here.
                If TbxOrderSheetNo.Text.Trim = "" Then
                    TbxOrderSheetNo.Text = ""
                    Exit Sub
                End If

                Dim check_find As Boolean = False

                Try
                    SqlConn.Open()

                    Dim sqlcomm2 As SqlCommand = SqlConn.CreateCommand
                    ' Only sheets without a cancel flag count as found.
                    sqlcomm2.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                    sqlcomm2.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    Dim dr2 As SqlDataReader = sqlcomm2.ExecuteReader()
                    If dr2.Read() Then
                        ' Replaces the scanned text with the value stored in the table.
                        TbxOrderSheetNo.Text = dr2("ORDER_SHEET_NO").ToString
                    Else
                        MsgBox("This [Order Sheet No.]not Found.")
                        TbxOrderSheetNo.Focus()
                        ' Leaves through the Try, so Finally still closes the connection. The job
                        ' preset and the pack date focus are skipped.
                        Exit Sub
                    End If

                    ' Set only after a row was read. An exception in the query leaves it False, so
                    ' no job list is loaded.
                    check_find = True

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    SqlConn.Close()
                End Try

                If check_find Then

                    ' Runs after Finally has closed SqlConn.
                    GenJobNoList(TbxOrderSheetNo.Text.Trim)

                End If

                ' An eleven-character barcode carries the job number in characters 10 and 11. CInt
                ' drops leading zeros, so "07" becomes "7". Text that is not numeric leaves the job
                ' empty, as a barcode of another length does. The job text is set even when the
                ' sheet lookup failed.
                If TbxBarcode.Text.Length = 11 AndAlso IsNumeric(TbxBarcode.Text.Substring(9, 2)) Then
                    CboJobNo.Text = CInt(TbxBarcode.Text.Substring(9, 2).ToUpper)
                End If
            End If

            TbxActualPackDate.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds the 2D pack label for every finish-goods row of the sheet and job, ordered by pack
    ''' number. It excludes cancelled rows and rows with IN_TYPE '16', and adds an image column
    ''' filled per row.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Try
            Dim objRpt As New CSR030B_PACK_LABEL_2D
            Dim objDa As New SqlDataAdapter

            objDa.SelectCommand = SqlConn.CreateCommand

            ' BARCODE joins zero-padded quantity, weight in thousandths and pack number. STR
            ' right-aligns, and spaces become zeros. REMAIN_QTY 25 gives 0025; REMAIN_WT 1.234
            ' becomes 1234, giving 0001234. Pack P001 then yields 00250001234P001. Material code,
            ' spec and size switch to the changed values when CHGSPEC_FLAG is set. The label shows
            ' RoHS when the material has LOGO_ID2 and the row is not consigned. Style 103 prints
            ' dd/mm/yyyy. QR_CODE is a "NAME:value; " list in which most missing fields become
            ' empty or 0.
            objDa.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE" & _
                                              "       , FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO" & _
                                              "     	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA" & _
                                              "     	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB" & _
                                              "       , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2" & _
                                              "       , convert(varchar(10), fg.in_date, 103) in_date" & _
                                              "  			, 'PACK NO:' + FG.PACK_NO + '; '" & _
                                              "    		+ 'MAT CODE:' + ISNULL(FG.MAT_CODE, '') + '; '" & _
                                              "    		+ 'CUST CODE:' + ISNULL(FG.CUST_CODE, '') + '; '" & _
                                              "    		+ 'SPEC:' + ISNULL(CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END, '') + '; '" & _
                                              "    		+ 'SIZE:' + ISNULL(FG.SIZE, '') + '; '" & _
                                              "    		+ 'CONTRACT NO:' + ISNULL(FG.CONTRACT_NO, '') + '; '" & _
                                              "    		+ 'PO NO:' + ISNULL(PO.CUST_REF_NO, '') + '; '" & _
                                              "    		+ 'MAT NO:' + ISNULL(FG.COIL_NO, '') + '; '" & _
                                              "    		+ 'PART CODE:' + ISNULL(FG.PART_CODE, '') + '; '" & _
                                              "    		+ 'PART NO:' + ISNULL(P.PART_NO, '') + '; '" & _
                                              "    		+ 'PART NAME:' + ISNULL(P.PART_NAME, '') + '; '" & _
                                              "    		+ 'HRB:' + ISNULL(ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']', '') + '; '" & _
                                              "    		+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_QTY), '0') + '; '" & _
                                              "    		+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_WT), '0') + '; '" & _
                                              "    		+ 'AREA:' + ISNULL(FG.ST_AREA, '') + '; '" & _
                                              "    		+ 'ROHS:' + case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE" & _
                                              "	  	   , L.LOGO_IMG LOGO_TISI, T.TISI_QR_CODE QR_TISI, T.TISI_LINK, T.TISI_MESSAGE TISI_DESC" & _
                                              "    FROM CS_FINISH_GOODS FG LEFT JOIN CS_CUST_PO PO ON FG.ORDER_NO = PO.CUST_PO_NO " & _
                                              "							 LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE " & _
                                              "							 LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO " & _
                                              "							 LEFT JOIN CS_CUSTOMER C ON FG.CUST_CODE = C.CUST_CODE " & _
                                              " 			, CS_MATERIAL M LEFT JOIN CS_LOGO L ON M.TISI_LOGO = L.LOGO_ID " & _
                                              "							LEFT JOIN CS_TISI_LINK T ON M.TISI_CUTTING_LICENSE = T.TISI_ID" & _
                                              "     WHERE FG.MAT_CODE = M.MAT_CODE" & _
                                              "       AND FG.CANCEL_FLAG IS NULL" & _
                                              "       AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                                              "      AND FG.JOB_NO = @JOB_NO" & _
                                              "      AND FG.IN_TYPE <> '16'" & _
                                              "    ORDER BY FG.PACK_NO  "

            objDa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            objDa.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            Dim encoder As New DmtxImageEncoder
            Dim opts As New DmtxImageEncoderOptions

            ' The fill must come first, so table 0 and its QR_CODE column exist before the image
            ' column is added.
            objDa.Fill(objRpt.DataSet1)

            ' insert 2d barcode to report
            opts.ModuleSize = 4
            ' Both sizes are in pixels: four per module and a four-pixel quiet zone around the
            ' symbol.
            opts.MarginSize = 4
            opts.ForeColor = Color.Black
            opts.BackColor = Color.White

            Dim dcol_2dbc As New DataColumn()
            dcol_2dbc.ColumnName = "barcode2d"
            ' A byte array column lets the report bind each row's image data directly.
            dcol_2dbc.DataType = Type.GetType("System.Byte[]")
            objRpt.DataSet1.Tables(0).Columns.Add(dcol_2dbc)


            Dim strQRCode As String = ""

            For i As Integer = 0 To objRpt.DataSet1.Tables(0).Rows.Count - 1

                Dim dr_2dbc As DataRow = objRpt.DataSet1.Tables(0).Rows(i)
                ' A database null here reads as an empty string.
                strQRCode = dr_2dbc.Item("QR_CODE").ToString


                ' The encoder is never given an empty string; a single space is encoded in its
                ' place.
                Dim bm As Bitmap = encoder.EncodeImage(IIf(strQRCode = "", " ", strQRCode), opts)

                Dim ms As New System.IO.MemoryStream()
                ' Saved as GIF into memory. The bitmap is released at once, and only the stream's
                ' bytes are kept.
                bm.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                bm.Dispose()

                ' ToArray copies the encoded image into the row's barcode2d field.
                objRpt.DataSet1.Tables(0).Rows(i).Item("barcode2d") = ms.ToArray


            Next


            objRpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Fills the A4 pack label for the same sheet and job and shows it as a modal dialog. It has no
    ''' 2D image, no changed-spec switch and no IN_TYPE filter.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim objRpt As New CSR030B_PACK_LABEL_A4
        Try
            Dim objDa As New SqlDataAdapter
            objDa.SelectCommand = SqlConn.CreateCommand

            ' The same zero-padded BARCODE as the 2D label. The *= conditions are outer joins, so
            ' finish-goods rows stay even without a matching customer, PO, part or mother coil.
            ' Only the material join is required. The mother coil is matched on FG.MAT_NO here,
            ' while the 2D label uses FG.COIL_NO.
            objDa.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE" & _
                                              "    , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO" & _
                                              "  	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA" & _
                                              "  	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB" & _
                                              "    , case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2" & _
                                              ", CONVERT(VARCHAR(10), FG.IN_DATE, 103) IN_DATE" & _
                                              "  FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC" & _
                                              "  WHERE FG.MAT_CODE = M.MAT_CODE" & _
                                              "    AND FG.CUST_CODE *= C.CUST_CODE" & _
                                              "    AND FG.ORDER_NO *= PO.CUST_PO_NO" & _
                                              "    AND FG.PART_CODE *= P.PART_CODE" & _
                                              "    AND FG.MAT_NO *= MC.MAT_NO" & _
                                              "    AND FG.CANCEL_FLAG IS NULL" & _
                                              "    AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                                              "    AND FG.JOB_NO = @JOB_NO" & _
                                              "  ORDER BY FG.PACK_NO "

            objDa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            objDa.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            ' Report data comes only from this fill. An empty result still opens the preview.
            objDa.Fill(objRpt.DataSet1)

            objRpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
#End Region


End Class
