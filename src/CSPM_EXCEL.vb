' Provides a form that lists cutting and packing output for a date range and exports that list to
' an Excel file. Load sets the connection string on the shared connection; the search button fills
' DataTable1 from one SQL query; the export button writes whatever the grid is showing. Search
' must run before export, or the exported sheet is empty. The clear button resets both date boxes
' to today and empties the data set. Closing the form re-enables its menu entry on MainMenu1.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class CSPM_EXCEL

    ''' <summary>
    ''' Shared by every search; it has no connection string until the Load handler runs, so a search
    ''' before Load would fail.
    ''' </summary>
    Dim sqlconn As New SqlConnection


    ''' <summary>
    ''' Enables MainMenu1.NavCSPM_Excel again when this form closes, so the menu can open it once
    ''' more.
    ''' </summary>
    Private Sub CSPM_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPM_Excel.Enabled = True
    End Sub

    Private Sub CSPM_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString
    End Sub

    ''' <summary>
    ''' Runs only when both date boxes hold text. Otherwise it shows a prompt and leaves the current
    ''' results in place.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxBDATE.Text <> "" And TbxEDATE.Text <> "" Then
            ' Empties the data set before the query so new rows replace earlier results rather
            ' than adding to them. If the query then fails, the grid stays empty.
            DataSet1.Clear()

            Try

                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.Text
                ' Combines two blocks with UNION ALL: cutting orders filtered on ACTUAL_CUT_DATE,
                ' and packing orders filtered on ACTUAL_PACK_DATE, with their machine column fixed
                ' to 'PACKING'. In each block, the MAT subquery finds a pallet number in coil,
                ' finished-good or temporary material rows and takes the material code, size and
                ' maker from it. Rows whose pallet matches no material are dropped by the WHERE
                ' test on MAT.MAT_CODE. Finished goods with IN_TYPE '16' report their quantity and
                ' weight only in the SCRAP columns; all other types report only in IN_QTY and
                ' IN_WT. Rows with IN_MC 'PACK_PRO' are left out of both blocks. The outer ORDER
                ' BY turns the dd/mm/yyyy text back into a date with style 103, so rows sort by
                ' calendar date and not as text, where the day would sort before the month.
                da.SelectCommand.CommandText = " SELECT * FROM ( SELECT CONVERT(VARCHAR(10), CO.ACTUAL_CUT_DATE, 103) ACTUAL_CUT_DATE, MAT.PALLETE_NO MAT_NO, CO.ORDER_SHEET_NO, CO.JOB_NO  " & vbNewLine & _
                                                    " , CO.CUT_MACHINE, FG.PACK_NO, MAT.MAKER_CODE, M.MAT_SPEC, MAT.SIZE, FG.SIZE FG_SIZE  " & vbNewLine & _
                                                    " , CASE WHEN FG.IN_TYPE <> '16' THEN FG.IN_QTY ELSE 0 END IN_QTY  " & vbNewLine & _
                                                    " , CASE WHEN FG.IN_TYPE <> '16' THEN FG.IN_WT ELSE 0 END IN_WT  " & vbNewLine & _
                                                    " , CASE WHEN FG.IN_TYPE = '16' THEN FG.IN_QTY ELSE 0 END SCRAP_QTY  " & vbNewLine & _
                                                    " , CASE WHEN FG.IN_TYPE = '16' THEN FG.IN_WT ELSE 0 END SCRAP_WT  " & vbNewLine & _
                                                    " , MS.COMMODITY_CODE ALLOY, MS.ALLOY_ABV, FG.ID FG_ID, FG.OD FG_OD" & _
                                                    " , SP.SPOOL_DESC SPOOL, FG.CUST_CODE, PM.[SHIFT]  " & _
                                                    "  " & vbNewLine & _
                                                    " FROM CS_CUTTING_ORDER CO LEFT JOIN (  " & vbNewLine & _
                                                    " 			SELECT MAT_NO PALLETE_NO,MAT_CODE,[SIZE], CASE WHEN CONSIGN_FLAG IS NULL THEN CONTRACT_NO ELSE IN_NO END PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, HRB MCP_NO, REMARK, MAKER_CODE, UNIT_PRICE_THB FROM CS_MOTHER_COIL MO  " & vbNewLine & _
                                                    " 			UNION  " & vbNewLine & _
                                                    " 			SELECT FG.PACK_NO PALLETE_NO,FG.MAT_CODE,FG.[SIZE],FG.IN_NO PO_NO,M.HEAT_NO HEAT_NO,FG.[ID],FG.OD,FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, M.HRB MCP_NO, FG.REMARK, M.MAKER_CODE, M.UNIT_PRICE_THB FROM CS_FINISH_GOODS FG LEFT JOIN  CS_MOTHER_COIL M ON FG.COIL_NO = M.MAT_NO  " & vbNewLine & _
                                                    " 			UNION   " & vbNewLine & _
                                                    " 			SELECT TEMP_MAT_NO PALLETE_NO,T.MAT_CODE,T.MAT_SIZE [SIZE],T.IN_NO PO_NO, T.HEAT_NO,T.[ID],T.OD,T.REMAIN_QTY QTY, T.REMAIN_WT WT, NULL MCP_NO, T.REMARK, M.MAKER_CODE, M.UNIT_PRICE_THB FROM CS_TEMP_MATERIAL T  LEFT JOIN  CS_MOTHER_COIL M ON T.MAT_NO = M.MAT_NO /*WHERE USE_FLAG IS NULL*/  " & vbNewLine & _
                                                    " 		) MAT ON CO.PALLETE_NO = MAT.PALLETE_NO  " & vbNewLine & _
                                                    "     LEFT JOIN CS_PLANNING_MANAGEMENT PM ON CO.ORDER_SHEET_NO = PM.ORDER_SHEET_NO AND CO.JOB_NO = PM.JOB_NO  " & vbNewLine & _
                                                    " 	, CS_FINISH_GOODS FG LEFT JOIN CS_PART_CODE PC ON FG.PART_CODE = PC.PART_CODE  " & vbNewLine & _
                                                    " 					                    LEFT JOIN CS_SPOOL SP ON PC.SPOOL = SP.SPOOL_ID  " & vbNewLine & _
                                                    "   , CS_MATERIAL M, CS_MATERIAL_SPEC MS  " & vbNewLine & _
                                                    " WHERE CO.ORDER_SHEET_NO = FG.ORDER_SHEET_NO AND CO.JOB_NO = FG.JOB_NO  " & vbNewLine & _
                                                    " AND MAT.MAT_CODE = M.MAT_CODE  " & vbNewLine & _
                                                    " AND M.MAT_SPEC = MS.MAT_SPEC  " & vbNewLine & _
                                                    " AND CO.ACTUAL_CUT_DATE >= CONVERT(DATETIME, @BDATE, 20)  " & vbNewLine & _
                                                    " AND CO.ACTUAL_CUT_DATE <= CONVERT(DATETIME, @EDATE, 20)  " & vbNewLine & _
                                                    " AND FG.IN_MC <> 'PACK_PRO'  " & vbNewLine & _
                                                    " UNION ALL " & vbNewLine & _
                                                    " SELECT CONVERT(VARCHAR(10), PA.ACTUAL_PACK_DATE, 103) ACTUAL_CUT_DATE, MAT.PALLETE_NO MAT_NO, PA.ORDER_SHEET_NO, PA.JOB_NO  " & vbNewLine & _
                                                    " 	, 'PACKING' CUT_MACHINE, FG.PACK_NO, MAT.MAKER_CODE, M.MAT_SPEC, MAT.SIZE, FG.SIZE FG_SIZE  " & vbNewLine & _
                                                    " 	, CASE WHEN FG.IN_TYPE <> '16' THEN FG.IN_QTY ELSE 0 END IN_QTY  " & vbNewLine & _
                                                    " 	, CASE WHEN FG.IN_TYPE <> '16' THEN FG.IN_WT ELSE 0 END IN_WT  " & vbNewLine & _
                                                    " 	, CASE WHEN FG.IN_TYPE = '16' THEN FG.IN_QTY ELSE 0 END SCRAP_QTY  " & vbNewLine & _
                                                    " 	, CASE WHEN FG.IN_TYPE = '16' THEN FG.IN_WT ELSE 0 END SCRAP_WT  " & vbNewLine & _
                                                    " 	, MS.COMMODITY_CODE ALLOY, MS.ALLOY_ABV, FG.ID FG_ID, FG.OD FG_OD" & _
                                                    " , SP.SPOOL_DESC SPOOL, FG.CUST_CODE, PM.[SHIFT]  " & _
                                                    "  " & vbNewLine & _
                                                    " FROM CS_PACKING_ORDER PA LEFT JOIN (  " & vbNewLine & _
                                                    " 			SELECT MAT_NO PALLETE_NO,MAT_CODE,[SIZE], CASE WHEN CONSIGN_FLAG IS NULL THEN CONTRACT_NO ELSE IN_NO END PO_NO,HEAT_NO,[ID],OD,REMAIN_QTY QTY, REMAIN_WT WT, HRB MCP_NO, REMARK, MAKER_CODE, UNIT_PRICE_THB FROM CS_MOTHER_COIL MO  " & vbNewLine & _
                                                    " 			UNION  " & vbNewLine & _
                                                    " 			SELECT FG.PACK_NO PALLETE_NO,FG.MAT_CODE,FG.[SIZE],FG.IN_NO PO_NO,M.HEAT_NO HEAT_NO,FG.[ID],FG.OD,FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, M.HRB MCP_NO, FG.REMARK, M.MAKER_CODE, M.UNIT_PRICE_THB FROM CS_FINISH_GOODS FG LEFT JOIN  CS_MOTHER_COIL M ON FG.COIL_NO = M.MAT_NO  " & vbNewLine & _
                                                    " 			UNION   " & vbNewLine & _
                                                    " 			SELECT TEMP_MAT_NO PALLETE_NO,T.MAT_CODE,T.MAT_SIZE [SIZE],T.IN_NO PO_NO, T.HEAT_NO,T.[ID],T.OD,T.REMAIN_QTY QTY, T.REMAIN_WT WT, NULL MCP_NO, T.REMARK, M.MAKER_CODE, M.UNIT_PRICE_THB FROM CS_TEMP_MATERIAL T  LEFT JOIN  CS_MOTHER_COIL M ON T.MAT_NO = M.MAT_NO /*WHERE USE_FLAG IS NULL*/  " & vbNewLine & _
                                                    " 		) MAT ON PA.MAT_NO = MAT.PALLETE_NO  " & vbNewLine & _
                                                    "     LEFT JOIN CS_PLANNING_MANAGEMENT PM ON PA.ORDER_SHEET_NO = PM.ORDER_SHEET_NO AND PA.JOB_NO = PM.JOB_NO  " & vbNewLine & _
                                                    " 	, CS_FINISH_GOODS FG LEFT JOIN CS_PART_CODE PC ON FG.PART_CODE = PC.PART_CODE  " & vbNewLine & _
                                                    " 					                    LEFT JOIN CS_SPOOL SP ON PC.SPOOL = SP.SPOOL_ID  " & vbNewLine & _
                                                    "  , CS_MATERIAL M, CS_MATERIAL_SPEC MS  " & vbNewLine & _
                                                    "  WHERE PA.ORDER_SHEET_NO = FG.ORDER_SHEET_NO AND PA.JOB_NO = FG.JOB_NO  " & vbNewLine & _
                                                    "  AND MAT.MAT_CODE = M.MAT_CODE  " & vbNewLine & _
                                                    "  AND M.MAT_SPEC = MS.MAT_SPEC  " & vbNewLine & _
                                                    "  AND PA.ACTUAL_PACK_DATE >= CONVERT(DATETIME, @BDATE, 20)  " & vbNewLine & _
                                                    "  AND PA.ACTUAL_PACK_DATE <= CONVERT(DATETIME, @EDATE, 20)  " & vbNewLine & _
                                                    "  AND FG.IN_MC <> 'PACK_PRO'  " & vbNewLine & _
                                                    "  ) X ORDER BY CONVERT(DATETIME, X.ACTUAL_CUT_DATE, 103), X.MAT_NO   "

                ' Both bounds pass through DateFunction.ThDate2DBDate, and the SQL parses the
                ' result with CONVERT style 20. Any change to that function's output format must
                ' stay readable by that style.
                da.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDATE.Text.Trim))
                da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDATE.Text.Trim))

                ' Fill opens the shared connection if it is closed and closes it again afterwards,
                ' so no explicit Open or Close is needed here.
                da.Fill(DataTable1)
            Catch ex As Exception
                ' Any SQL, conversion or connection error ends up here as a message box. The data
                ' set is left as it was after the earlier Clear.
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please input Date.")
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written if the save dialog is cancelled.
    ''' </summary>
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        'Export Excel
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' Turned off before export so the written columns are not scaled to fit one page
                ' width.
                GridView1.OptionsPrint.AutoWidth = False
                ' Exports the grid's current contents, so the sheet reflects any sorting or
                ' filtering the user has applied in the grid.
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets the filter to a single-day range of today and removes the previous results.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ' The en-US culture makes the year Gregorian and the text dd/MM/yyyy whatever the
        ' machine's regional settings. This is the same text layout a user types into the date
        ' boxes.
        TbxBDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        TbxEDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))

        DataSet1.Clear()
    End Sub
End Class
