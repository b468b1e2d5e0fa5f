' A search form that reads CS_NCP_HEADER rows joined to their CS_NCP_ITEM rows from both the plant
' database and LORROZA_FACTORY_BOI, filtered by date range, BOI tag, close state, customer and
' problem, then shows them in a grid that can be saved as an XLS file. Load gives the shared
' connection its string before anything queries through it. Search clears DataSet1 and refills
' DataTable1, which the grid shows. Export writes what the grid holds at that moment. Clear resets
' some of the filters and empties the results.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Math
Public Class CSRM48_EXCEL
    ''' <summary>
    ''' The one connection shared by the customer box and the search; SqlDataAdapter.Fill opens and
    ''' closes it when it is closed, so nothing here opens it.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Private Sub CSRM48_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Sets the main menu's CSRM48 Excel entry back to enabled when this form closes.
        MainMenu1.NavCSRM48_Excel.Enabled = True
    End Sub

    Private Sub CSRM48_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ' Must run after the connection string is set, because the customer box is given this
        ' connection along with the CUST_CODE column and CS_CUSTOMER table.
        TbxCustCode.InitControl(sqlconn, "CUST_CODE", "CS_CUSTOMER")
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Clearing first stops Fill from adding the new rows onto the previous search's rows in
        ' DataTable1.
        DataSet1.Clear()
        Try
            Dim adpt As New SqlDataAdapter
            adpt.SelectCommand = sqlconn.CreateCommand
            adpt.SelectCommand.CommandType = CommandType.Text
            ' Rows come from the plant's own tables and from LORROZA_FACTORY_BOI, tagged
            ' 'NON-BOI' or 'BOI', so the two halves of the UNION must keep the same column list
            ' and order. An empty @BDATE or @EDATE drops that bound. Dates come back as dd/mm/yyyy
            ' text (style 103). A pack that sits on several order sheets gives one row per order
            ' sheet.
            adpt.SelectCommand.CommandText = " SELECT * FROM   ( " & _
                " 	SELECT 'NON-BOI' BOI, H.[NCP_NO], H.[NCP_TYPE], CONVERT(VARCHAR(10), H.[INPUT_DATE], 103) INPUT_DATE  " & _
                " 		, CONVERT(VARCHAR(10), H.[NCP_DATE], 103) NCP_DATE  " & _
                " 		, H.[LINE], ISNULL(I.[CAUSE_BY], H.CAUSE_BY) CAUSE_BY, H.[CUST_CODE], C.CUST_NAME, H.[CS_INCHARGE], H.[PD_INCHARGE], H.[ISSUE_BY], H.[PROBLEM_DESC], H.[PHOTO], H.[USER_ID], H.[UPDATE_TIME] " & _
                " 		, CASE WHEN ISNULL(H.CLOSE_FLAG  ,'') = '*' THEN 'CLOSED' ELSE 'NOT CLOSE' END CLOSE_FLAG, CONVERT(VARCHAR(10), H.CLOSE_DATE, 103) CLOSE_DATE " & _
                " 		, I.[ITEM], I.[ORDER_SHEET_NO], I.[JOB_NO], I.[PACK_NO], FG.[COIL_NO], FG.[MAT_NO], FG.[ORDER_NO], MC.[HEAT_NO], MC.[MAKER_CODE], I.[MAT_CODE], I.[MAT_SPEC], I.[SIZE], I.[QTY], I.[WT], I.[DETAIL], I.[PROBLEM], FG.OUT_NO OUT_ORDER_SHEET_NO, OS.JOB_NO OUT_JOB_NO  " & _
                " 	    , CONVERT(VARCHAR(10), ISNULL(I.DETAIL_CLOSE_DATE, FG.OUT_DATE), 103) OUT_DATE, I.[STATUS] " & _
                " 	FROM [CS_NCP_HEADER] H LEFT JOIN CS_CUSTOMER C ON H.CUST_CODE = C.CUST_CODE  " & _
                " 		, CS_NCP_ITEM I LEFT JOIN CS_FINISH_GOODS FG ON I.PACK_NO = FG.PACK_NO " & _
                " 		                LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO  " & _
                "                         LEFT JOIN (SELECT PALLETE_NO, ORDER_SHEET_NO, MIN(JOB_NO) JOB_NO FROM CS_ORDER_SHEET GROUP BY PALLETE_NO, ORDER_SHEET_NO) OS ON FG.PACK_NO = OS.PALLETE_NO " & _
                " 	WHERE H.NCP_NO = I.NCP_NO " & _
                " 	AND (@BDATE = '' OR H.[NCP_DATE] >= CONVERT(DATETIME, @BDATE, 20)) " & _
                " 	AND (@EDATE = '' OR H.[NCP_DATE] <= CONVERT(DATETIME, @EDATE, 20)) " & _
                " 	 " & _
                " 	UNION ALL " & _
                " 	SELECT 'BOI' BOI, H.[NCP_NO], H.[NCP_TYPE], CONVERT(VARCHAR(10), H.[INPUT_DATE], 103) INPUT_DATE  " & _
                " 		, CONVERT(VARCHAR(10), H.[NCP_DATE], 103) NCP_DATE  " & _
                " 		, H.[LINE], ISNULL(I.[CAUSE_BY], H.CAUSE_BY) CAUSE_BY, H.[CUST_CODE], C.CUST_NAME, H.[CS_INCHARGE], H.[PD_INCHARGE], H.[ISSUE_BY], H.[PROBLEM_DESC], H.[PHOTO], H.[USER_ID], H.[UPDATE_TIME] " & _
                " 		, CASE WHEN ISNULL(H.CLOSE_FLAG  ,'') = '*' THEN 'CLOSED' ELSE 'NOT CLOSE' END CLOSE_FLAG, CONVERT(VARCHAR(10), H.CLOSE_DATE, 103) CLOSE_DATE " & _
                " 		, I.[ITEM], I.[ORDER_SHEET_NO], I.[JOB_NO], I.[PACK_NO], FG.[COIL_NO], FG.[MAT_NO], FG.[ORDER_NO], MC.[HEAT_NO], MC.[MAKER_CODE], I.[MAT_CODE], I.[MAT_SPEC], I.[SIZE], I.[QTY], I.[WT], I.[DETAIL], I.[PROBLEM], FG.OUT_NO OUT_ORDER_SHEET_NO, OS.JOB_NO OUT_JOB_NO  " & _
                " 	    , CONVERT(VARCHAR(10), ISNULL(I.DETAIL_CLOSE_DATE, FG.OUT_DATE), 103) OUT_DATE, I.[STATUS] " & _
                " 	FROM LORROZA_FACTORY_BOI.DBO.[CS_NCP_HEADER] H LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_CUSTOMER C ON H.CUST_CODE = C.CUST_CODE  " & _
                " 		, LORROZA_FACTORY_BOI.DBO.CS_NCP_ITEM I LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_FINISH_GOODS FG ON I.PACK_NO = FG.PACK_NO " & _
                " 		                                    LEFT JOIN LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO " & _
                "                                           LEFT JOIN (SELECT PALLETE_NO, ORDER_SHEET_NO, MIN(JOB_NO) JOB_NO FROM LORROZA_FACTORY_BOI.DBO.CS_ORDER_SHEET GROUP BY PALLETE_NO, ORDER_SHEET_NO) OS ON FG.PACK_NO = OS.PALLETE_NO " & _
                " 	WHERE H.NCP_NO = I.NCP_NO " & _
                " 	AND (@BDATE = '' OR H.[NCP_DATE] >= CONVERT(DATETIME, @BDATE, 20)) " & _
                " 	AND (@EDATE = '' OR H.[NCP_DATE] <= CONVERT(DATETIME, @EDATE, 20)) " & _
                " ) A  WHERE (@BOI = 'ALL' OR (@BOI = 'BOI' AND BOI = 'BOI') OR (@BOI = 'NON-BOI' AND BOI = 'NON-BOI')) " & _
                " AND (@CLOSE_FLAG = '0' OR (@CLOSE_FLAG = '1' AND CLOSE_FLAG = 'CLOSED') OR (@CLOSE_FLAG = '2' AND CLOSE_FLAG = 'NOT CLOSE') OR (@CLOSE_FLAG = '3' AND OUT_DATE IS NOT NULL ) )" & _
                " AND (@CUST_CODE = '0' OR CUST_CODE = @CUST_CODE ) AND (@PROBLEM = 'ALL' OR PROBLEM = @PROBLEM )" & _
                " ORDER BY NCP_NO, ITEM "
            ' An empty box sends '' so the query skips that bound; otherwise ThDate2DBDate's
            ' output is parsed with SQL style 20, so that output must be in yyyy-mm-dd form.
            adpt.SelectCommand.Parameters.AddWithValue("@BDATE", IIf(TbxBDATE.Text = "", "", ThDate2DBDate(TbxBDATE.Text.Trim)))
            adpt.SelectCommand.Parameters.AddWithValue("@EDATE", IIf(TbxEDATE.Text = "", "", ThDate2DBDate(TbxEDATE.Text.Trim)))
            ' The query recognises only 'ALL', 'BOI' and 'NON-BOI' here; any other value returns
            ' no rows.
            adpt.SelectCommand.Parameters.AddWithValue("@BOI", RdoBOI.EditValue)
            ' '0' keeps every row, '1' only closed headers, '2' only headers not closed, and '3'
            ' only rows with an OUT_DATE, taken from the item's detail close date or else the
            ' finished-goods out date.
            adpt.SelectCommand.Parameters.AddWithValue("@CLOSE_FLAG", RdoCloseFlag.EditValue)
            ' '0' stands for any customer, so a blank box returns all customers.
            adpt.SelectCommand.Parameters.AddWithValue("@CUST_CODE", IIf(TbxCustCode.Text.Trim = "", "0", TbxCustCode.Text.Trim))
            ' A blank box becomes 'ALL'; any other text must equal the item's PROBLEM exactly.
            adpt.SelectCommand.Parameters.AddWithValue("@PROBLEM", IIf(cboProblem.Text.Trim = "", "ALL", cboProblem.Text.Trim))
            adpt.Fill(DataTable1)
        Catch ex As Exception
            ' DataSet1 was cleared before the query, so after an error the grid no longer shows
            ' the earlier results.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Turning AutoWidth off keeps the grid's own column widths in the file instead of
                ' squeezing columns to fit one page width.
                AdvBandedGridView1.OptionsPrint.AutoWidth = False
                ' The export follows the grid control's current view of the rows.
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        RdoBOI.SelectedIndex = 0
        ' A fixed en-US culture gives a Gregorian year and slash separators whatever the machine's
        ' culture is, so 5 March 2024 becomes "05/03/2024".
        TbxBDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        TbxEDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        ' Customer, problem and close-state filters keep their values; only the BOI choice and
        ' both dates are reset, and the results are emptied.
        DataSet1.Clear()
    End Sub
End Class
