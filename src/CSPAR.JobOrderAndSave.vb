' Handles order-sheet lookup, packing-result entry and label preview for one order sheet and job
' pair on the CSPAR form. The flow is driven by the user: leaving the order-sheet box checks that
' the sheet exists and builds the job list. Leaving the job box fills the job and material fields
' and the packing grid. Save validates the inputs, derives the material use figures and writes
' header, detail rows and carry-scrap in one transaction. Every database step shares the single
' sqlconn, opening it and closing it again in Finally, so a step can only start while the
' connection is closed.
Imports System.Data.SqlClient


Partial Public Class CSPAR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the customer, delivery and material boxes for one job. The job's pallet number can
    ''' match a mother coil (MAT_NO), a finished-goods pack (PACK_NO) or a temporary material
    ''' (TEMP_MAT_NO), so three SELECTs are joined with UNION, which also drops identical rows.
    ''' Delivery dates come back as dd/mm/yyyy text (style 103). Only the first row is read; if
    ''' nothing matches, the boxes keep whatever ClearControl left in them.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()
            Dim CMD As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
                        " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                        " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                        " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID " & _
                        " , OS.ALLOY, OS.TEMPER, OS.MAT_SPEC " & _
                        " from " & _
                        " 	(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                        " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                        " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                        " 	, MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID " & _
                        " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC " & _
                        " 	from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                        " 	where OS.PALLETE_NO = MC.MAT_NO " & _
                        " 	and OS.CANCEL_FLAG is NULL " & _
                        " 	and OS.CUST_CODE = C.CUST_CODE " & _
                        " 	and OS.JOB_TYPE = J.TYPE_ID " & _
                        " 	and MC.MAT_CODE = M.MAT_CODE " & _
                        " 	and M.MAT_SPEC = MS.MAT_SPEC " & _
                        " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                        " 	and OS.JOB_NO = @JOB_NO " & _
                        " 	 " & _
                        " 	UNION " & _
                        " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                        " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                        " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                        " 	, FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID " & _
                        " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC " & _
                        " 	from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                        " 	where OS.PALLETE_NO = FG.PACK_NO " & _
                        " 	and OS.CANCEL_FLAG is NULL " & _
                        " 	and OS.CUST_CODE = C.CUST_CODE " & _
                        " 	and OS.JOB_TYPE = J.TYPE_ID " & _
                        " 	and FG.MAT_CODE = M.MAT_CODE " & _
                        " 	and M.MAT_SPEC = MS.MAT_SPEC " & _
                        " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                        " 	and OS.JOB_NO = @JOB_NO " & _
                        " 	 " & _
                        " 	UNION " & _
                        " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                        " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                        " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                        " 	, TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID " & _
                        " 	, MS.ALLOY, MS.TEMPER, TM.MAT_SPEC " & _
                        " 	from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS " & _
                        " 	where OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
                        " 	and OS.CANCEL_FLAG is NULL " & _
                        " 	and OS.CUST_CODE = C.CUST_CODE " & _
                        " 	and OS.JOB_TYPE = J.TYPE_ID " & _
                        " 	and TM.MAT_SPEC = MS.MAT_SPEC " & _
                        " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                        " 	and OS.JOB_NO = @JOB_NO " & _
                        " 	) OS "

            ' Both parameters are used in all three UNION branches.
            CMD.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            CMD.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim DR As SqlClient.SqlDataReader = CMD.ExecuteReader
            If DR.Read Then
                TbxCustCode.Text = DR("CUST_CODE").ToString
                TbxCustName.Text = DR("CUST_NAME").ToString
                TbxDeliveryTo.Text = DR("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = DR("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = DR("DELIVERY_TIME").ToString
                TbxPalleteNo.Text = DR("PALLETE_NO").ToString
                TbxPONo.Text = DR("IN_NO").ToString
                TbxMatRemainQty.Text = DR("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = DR("REMAIN_WT").ToString
                TbxUseQty.Text = DR("USE_PC").ToString
                TbxUseWt.Text = DR("USE_WT").ToString
                TbxMatSpec.Text = DR("MAT_SPEC").ToString
                TbxMatSize.Text = DR("SIZE").ToString
                TbxMatTemper.Text = DR("TEMPER").ToString
                TbxMatAlloy.Text = DR("ALLOY").ToString
                TbxMatID.Text = DR("ID").ToString
                TbxMatOD.Text = DR("OD").ToString
                TbxCutL.Text = DR("CUT_L").ToString
                TbxUseL.Text = DR("USE_L").ToString
                TbxScrapTo.Text = DR("SCRAP_TO").ToString
                TbxEYE.Text = DR("EYE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the open reader, which is never closed on its own.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the largest numeric value in the column, or 0 for an empty table or when no value is
    ''' above 0. For example, values 2, 5 and 3 give 5. Val yields a Double, which is stored in an
    ''' Integer, so fractional values are rounded.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxVal As Integer = 0
        For Each DR As DataRow In DT.Rows
            If MaxVal < Val(DR(ItemColName)) Then
                MaxVal = Val(DR(ItemColName))
            End If
        Next
        FindMaxItem = MaxVal
    End Function

    ''' <summary>
    ''' Renumbers the column 1..n in the table's current row order. For example, items 3, 7 and 9
    ''' become 1, 2 and 3, which closes gaps left after rows are removed.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For I As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = I + 1
        Next
    End Sub

    ''' <summary>
    ''' Sums the column as decimals. ToString makes a null cell an empty string, and Val turns that
    ''' into 0. For example, 1.25, 2.5 and an empty cell give 3.75.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        GetSummaryField = 0
        For Each DR As DataRow In DT.Rows
            GetSummaryField = GetSummaryField + Val(DR(ItemColName).ToString)
        Next
    End Function

    ''' <summary>
    ''' Returns True only when every check passes. Each failed check shows a message, moves focus to
    ''' the missing field and leaves the function, so the Boolean keeps its default of False.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Exit Function
        End If

        If CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            CboJobNo.Focus()
            Exit Function
        End If

        If TbxActualPackDate.Text.Trim = "" Then
            MsgBox("Please Fill [Actual Pack Date] before Save.")
            TbxActualPackDate.Focus()
            Exit Function
        End If

        Dim I As Integer = 0
        ' Stops at the first grid row that has no ACTUAL_WT and focuses that row's weight cell.
        ' GetRowHandle converts the table index into the grid's row handle.
        For I = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(I).Item("ACTUAL_WT").ToString = "" Then
                MsgBox("Please Fill [Actual Wt] before Save.")

                GridView1.Focus()
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(I)
                GridView1.FocusedColumn = GridView1.Columns("ACTUAL_WT")
                Exit Function
            End If
        Next

        ValidatedSave = True
    End Function

    ''' <summary>
    ''' Copies the job's pallet, PO and quantities into the result boxes and derives the remainders.
    ''' For example, a remaining quantity of 10 minus a use of 4 gives 6, and a remaining weight of
    ''' 500.5 minus 120.25 gives 380.25. Blank boxes count as 0 through Val. BtnSave reads these
    ''' boxes right after this call.
    ''' </summary>
    Private Sub CalMaterialUseResult()
        TbxPalleteNo_R.Text = TbxPalleteNo.Text
        TbxPONo_R.Text = TbxPONo.Text

        TbxBeforeQty.Text = TbxMatRemainQty.Text
        TbxBeforeWt.Text = TbxMatRemainWt.Text

        TbxUseQty_R.Text = TbxUseQty.Text
        TbxUseWt_R.Text = TbxUseWt.Text

        TbxRemainQty_R.Text = (Val(TbxBeforeQty.Text.Trim) - Val(TbxUseQty_R.Text.Trim)).ToString
        TbxRemainWt_R.Text = (Val(TbxBeforeWt.Text.Trim) - Val(TbxUseWt_R.Text.Trim)).ToString

    End Sub

    Private Sub CSPAR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's navigation item back on when this form closes.
        My.Forms.MainMenu1.NavCSPAR.Enabled = True
    End Sub

    Private Sub CSPAR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any of the form's Open calls.
        sqlconn.ConnectionString = GetSqlConnString()

        ' Loads the active stock-area codes into the ResST_AREA list. Each list load has its own
        ' Try, so a failure in one still lets the next one run.
        Try
            sqlconn.Open()
            Dim CMD As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim DR As SqlClient.SqlDataReader = CMD.ExecuteReader
            While DR.Read
                ResST_AREA.Items.Add(DR("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            Dim CMD As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"
            Dim DR As SqlClient.SqlDataReader = CMD.ExecuteReader
            While DR.Read
                ResWH_CODE.Items.Add(DR("WH_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Leaves the form in its empty state once both lists are loaded.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Any change to the order sheet invalidates the loaded job and its list, so both are cleared
    ''' before the new value is checked.
    ''' </summary>
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ClearControl()

        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        If TbxOrderSheetNo.Text.Trim = "" Then
            ' Removes spaces so that a blank entry becomes truly empty.
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Dim CanGenJob As Boolean = False
        Try
            sqlconn.Open()
            Dim CMD As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            CMD.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            Dim DR As SqlDataReader = CMD.ExecuteReader
            If DR.Read Then
                ' Replaces the typed text with the value exactly as stored for the matching,
                ' non-cancelled sheet.
                TbxOrderSheetNo.Text = DR("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Exit Sub inside the Try still runs Finally, so the connection is closed and
                ' CanGenJob stays False.
                Exit Sub
            End If
            CanGenJob = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The job list is built only after Finally has closed the shared connection, and only when
        ' the lookup found the sheet without an error.
        If CanGenJob Then
            GenJobNoList(TbxOrderSheetNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' An empty job number leaves the form cleared. Otherwise the job details, packing header and
    ''' packing detail load one after another for the same sheet and job.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearControl()
        If CboJobNo.Text = "" Then
            Exit Sub
        End If

        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        BtnCancel.Enabled = True
    End Sub

    ''' <summary>
    ''' Save runs only after ValidatedSave passes. CalMaterialUseResult must run first because the
    ''' header parameters read its result boxes.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Exit Sub
        End If

        Try
            CalMaterialUseResult()

            Dim ActualWtSum As Decimal = 0
            Dim AdjWt As Decimal = 0
            ActualWtSum = GetSummaryField(DataTable1, "ACTUAL_WT")
            ' AdjWt is the gap between the planned use weight and the weights actually entered.
            ' For example, a use weight of 100 and an actual sum of 98.5 give an AdjWt of 1.5.
            AdjWt = Val(TbxUseWt.Text.Trim) - ActualWtSum

            sqlconn.Open()
            ' The header, detail and carry-scrap procedures all share this transaction, so a
            ' commit writes them together. If a call throws, Commit is never reached, and closing
            ' the connection in Finally rolls back the pending work.
            Dim SqlTran As SqlClient.SqlTransaction = sqlconn.BeginTransaction
            Dim CMD As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD.Connection = sqlconn
            CMD.Transaction = SqlTran

            CMD.CommandType = CommandType.StoredProcedure
            CMD.CommandText = "[CS_PACKING_RESULT_HEADER]"

            CMD.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            CMD.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            ' ThDate2DBDate converts the typed pack date before it is sent.
            CMD.Parameters.AddWithValue("@p_ACTUAL_PACK_DATE", ThDate2DBDate(TbxActualPackDate.Text.Trim))

            CMD.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
            CMD.Parameters.AddWithValue("@p_MAT_USE_WT", ActualWtSum)
            CMD.Parameters.AddWithValue("@p_ADJ_WT", AdjWt)

            ' Blank result boxes are sent as database nulls; otherwise the trimmed text is passed
            ' as it stands.
            CMD.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(TbxBeforeQty.Text.Trim = "", DBNull.Value, TbxBeforeQty.Text.Trim))
            CMD.Parameters.AddWithValue("@p_BEFORE_WT", IIf(TbxBeforeWt.Text.Trim = "", DBNull.Value, TbxBeforeWt.Text.Trim))

            CMD.Parameters.AddWithValue("@p_USE_QTY", IIf(TbxUseQty_R.Text.Trim = "", DBNull.Value, TbxUseQty_R.Text.Trim))
            CMD.Parameters.AddWithValue("@p_USE_WT", IIf(TbxUseWt_R.Text.Trim = "", DBNull.Value, TbxUseWt_R.Text.Trim))

            CMD.Parameters.AddWithValue("@p_REMAIN_QTY", IIf(TbxRemainQty_R.Text.Trim = "", DBNull.Value, TbxRemainQty_R.Text.Trim))
            CMD.Parameters.AddWithValue("@p_REMAIN_WT", IIf(TbxRemainWt_R.Text.Trim = "", DBNull.Value, TbxRemainWt_R.Text.Trim))

            CMD.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            CMD.ExecuteNonQuery()

            Dim CMD2 As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD2.Connection = sqlconn
            CMD2.Transaction = SqlTran

            CMD2.CommandType = CommandType.StoredProcedure
            CMD2.CommandText = "[CS_PACKING_RESULT_DETAIL]"
            CMD2.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
            ' The detail parameters are created once with their types and then reassigned for each
            ' grid row, so each row runs the same command with new values.
            CMD2.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            CMD2.Parameters.Add("@p_QTY", SqlDbType.Int)
            CMD2.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
            CMD2.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
            CMD2.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
            CMD2.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
            CMD2.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
            CMD2.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar)
            CMD2.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            For Each DR As DataRow In DataTable1.Rows
                CMD2.Parameters("@p_PACK_NO").Value = DR("PACK_NO")
                CMD2.Parameters("@p_QTY").Value = DR("QTY")
                ' ACTUAL_PC takes the row's QTY value, the same as @p_QTY.
                CMD2.Parameters("@p_ACTUAL_PC").Value = DR("QTY")
                CMD2.Parameters("@p_ACTUAL_WT").Value = DR("ACTUAL_WT")

                CMD2.Parameters("@p_ST_AREA").Value = DR("ST_AREA")

                CMD2.Parameters("@p_WH_CODE").Value = DR("WH_CODE")

                CMD2.Parameters("@p_REMARK").Value = DR("REMARK_FG")

                CMD2.Parameters("@p_COIL_DETAIL").Value = DR("COIL_DETAIL")

                CMD2.ExecuteNonQuery()
            Next

            Dim CMD3 As SqlClient.SqlCommand = sqlconn.CreateCommand
            CMD3.Connection = sqlconn
            CMD3.Transaction = SqlTran
            CMD3.CommandType = CommandType.StoredProcedure
            ' Runs once for the whole sheet and job, after every detail row has been written.
            CMD3.CommandText = "[CS_PACKING_RESULT_CARRY_SCRAP]"
            CMD3.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            CMD3.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            CMD3.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            CMD3.ExecuteNonQuery()

            SqlTran.Commit()

            MsgBox("Data Save Completed.")
            ' After a commit Save stays disabled until the form reloads, and the third tab page is
            ' enabled and shown.
            BtnSave.Enabled = False
            BtnCancel.Enabled = True

            XtraTabPage3.PageEnabled = True
            XtraTabControl1.SelectedTabPage = XtraTabPage3
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Resets the whole form to its empty state and returns the user to the order-sheet box.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxOrderSheetNo.Focus()
    End Sub

    ''' <summary>
    ''' Fills the pack-label report with this job's non-cancelled finished goods, ordered by pack
    ''' number, and opens its preview.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim R1 As New CSR030B_PACK_LABEL
        Try
            Dim DA As SqlDataAdapter = New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' The barcode is built from the remaining quantity padded to 4 digits, the remaining
            ' weight × 1000 padded to 7 digits, and the pack number. For example, quantity 12 and
            ' weight 1.234 give 0012 + 0001234 + the pack number. The *= joins keep a pack row
            ' even when no customer, PO, part or mother coil matches it.
            DA.SelectCommand.CommandText = " SELECT " & _
                                                    "  replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                    "  , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                                                    "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                                    "	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB  " & _
                                                    "  	, case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2 " & _
                                                    "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                    "WHERE FG.MAT_CODE = M.MAT_CODE  " & _
                                                    "  AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                    "  AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                                    "  AND FG.PART_CODE *= P.PART_CODE " & _
                                                    "  AND FG.MAT_NO *= MC.MAT_NO " & _
                                                    "  AND FG.CANCEL_FLAG IS NULL " & _
                                                    "  AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                                    "  AND FG.JOB_NO = @JOB_NO " & _
                                                    "ORDER BY FG.PACK_NO "
            DA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            DA.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' When the connection is closed, the adapter opens and closes it for the Fill itself,
            ' which is why there is no Finally here.
            DA.Fill(R1.DataSet1)
            R1.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
