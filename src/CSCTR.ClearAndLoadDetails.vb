' Fills and resets the cutting-result form for one order sheet and job number, reading from SQL
' Server through the shared sqlconn connection. GenJobNoList lists the jobs of an order sheet, and
' the loaders then copy columns into text boxes and into the packing and defect tables.
' LoadCuttingOrderHeader and CheckScrap read the pallet number that LoadJobOrderDetail puts into
' TbxPalleteNo, so the job detail has to be loaded first. Each method that calls sqlconn.Open
' closes it again in Finally, and since opening an already-open SqlConnection throws, the
' connection must be closed when one of them is called. ClearControl returns the form to its
' empty, editable state.
Imports System.Data.SqlClient

Partial Public Class CSCTR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every field except the actual cut date, which gets THDateNow(), and undoes what the
    ''' loaders change: the result tabs are disabled, Save is re-enabled and Cancel disabled, and
    ''' the actual-scrap box is made editable again because CheckScrap may have locked it.
    ''' </summary>
    Private Sub ClearControl()
        TbxActualCutDate.Text = THDateNow()
        TbxIssuedDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxJobType.Text = ""
        TbxCutMachine.Text = ""
        TbxScrapKGs.Text = ""
        TbxTopEndKG.Text = ""
        TbxActualScrap.Text = ""

        TbxPalleteNo.Text = ""
        TbxPONo.Text = ""
        TbxCondition.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatTemper.Text = ""
        TbxMatAlloy.Text = ""
        TbxMatID.Text = ""
        TbxMatOD.Text = ""
        TbxCutL.Text = ""
        TbxUseL.Text = ""
        TbxScrapTo.Text = ""
        TbxEYE.Text = ""

        TbxPalleteNo_R.Text = ""
        TbxPONo_R.Text = ""
        TbxBeforeQty.Text = ""
        TbxBeforeWt.Text = ""
        TbxUseQty_R.Text = ""
        TbxUseWt_R.Text = ""
        TbxRemainQty_R.Text = ""
        TbxRemainWt_R.Text = ""
        TbxScrap.Text = ""
        TbxScrapWg.Text = ""
        ChkScarpOutFlag.Checked = False

        TbxScrapReturnNo.Text = ""
        TbxScrapReturnQty.Text = ""
        TbxScrapReturnWg.Text = ""
        TbxResultBy.Text = ""

        CheckEdit1.Checked = False
        XtraTabPage4.PageEnabled = False
        XtraTabPage5.PageEnabled = False
        ' Removes the rows of every table in DataSet1 while keeping its schema.
        DataSet1.Clear()

        TbxActualScrap.Enabled = True
        ' Re-opens the key fields so a new order sheet and job can be chosen.
        TbxOrderSheetNo.Enabled = True
        CboJobNo.Enabled = True
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub
    'This function return maximum field values of the supply field name
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        ' Starts at 0, so an empty table, or one whose values are all 0 or below, returns 0. Val
        ' reads the leading number of each value, and the Double is rounded when it is stored in
        ' the Integer; for example, the values "3" and "4.6" give 5.
        Dim iMax As Integer = 0
        Dim dr As DataRow
        For Each dr In DT.Rows
            If iMax < Val(dr(ItemColName)) Then iMax = Val(dr(ItemColName))
        Next
        Return iMax
    End Function
    'This function rerrange the item no in datatable
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim x As Integer
        ' Numbers the rows 1 to n in their current order and overwrites any gaps; for example,
        ' items 1, 3 and 4 left after a removal become 1, 2 and 3. The column must exist in DT.
        For x = 0 To DT.Rows.Count - 1
            DT.Rows(x).Item(ItemColName) = x + 1
        Next
    End Sub
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        GetSummaryField = 0
        Dim dr As DataRow
        For Each dr In DT.Rows
            ' ToString turns a DBNull into an empty string, which Val reads as 0, so blank cells
            ' add nothing; for example, "10", "" and "2.5" sum to 12.5.
            GetSummaryField += Val(dr(ItemColName).ToString)
        Next
    End Function
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Dim strSQLx As String
        Try
            ' Lists the job numbers of one order sheet that are not cancelled and have job type 1,
            ' 2 or 6. They are sorted as integers, so job 10 follows job 9 rather than job 1, and
            ' a JOB_NO that is not numeric makes the query fail.
            sqlconn.Open()
            Dim sqlcomx As SqlCommand = sqlconn.CreateCommand
            Dim sqlRx As SqlDataReader
            strSQLx = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6) and ORDER_SHEET_NO = @ORDER_SHEET_NO order by Convert(int,JOB_NO)"
            sqlcomx.CommandText = strSQLx
            sqlcomx.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlRx = sqlcomx.ExecuteReader()
            ' The list is cleared only after the query has run, so a failed query leaves the
            ' earlier entries in place.
            CboJobNo.Properties.Items.Clear()
            Do While sqlRx.Read
                CboJobNo.Properties.Items.Add(sqlRx("JOB_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also closes the reader still open on it.
            sqlconn.Close()
        End Try
    End Sub
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim strSQL As String

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            Dim sqlR As SqlDataReader
            ' The order sheet's pallet number may belong to a mother coil, a finished-goods pack
            ' or a temporary material. Three selects with the same columns are therefore joined by
            ' UNION, each matching the pallet number against a different key. The
            ' temporary-material branch takes size and spec from its own table instead of
            ' CS_MATERIAL. UNION drops identical rows. Delivery date comes back as dd/mm/yyyy text
            ' (style 103).
            strSQL = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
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
            sqlcomm.CommandText = strSQL
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)
            sqlR = sqlcomm.ExecuteReader()
            ' Only the first row is used; when nothing matches, the boxes keep their earlier
            ' values, which are blank after ClearControl.
            If sqlR.Read Then
                TbxCustCode.Text = sqlR("CUST_CODE").ToString
                TbxCustName.Text = sqlR("CUST_NAME").ToString
                TbxDeliveryTo.Text = sqlR("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = sqlR("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = sqlR("DELIVERY_TIME").ToString
                TbxJobType.Text = sqlR("JOB_TYPE").ToString
                TbxPalleteNo.Text = sqlR("PALLETE_NO").ToString
                TbxPONo.Text = sqlR("IN_NO").ToString
                TbxMatRemainQty.Text = sqlR("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = sqlR("REMAIN_WT").ToString
                TbxUseQty.Text = sqlR("USE_PC").ToString
                TbxUseWt.Text = sqlR("USE_WT").ToString
                TbxMatSpec.Text = sqlR("MAT_SPEC").ToString
                TbxMatSize.Text = sqlR("SIZE").ToString
                TbxMatTemper.Text = sqlR("TEMPER").ToString
                TbxMatAlloy.Text = sqlR("ALLOY").ToString
                TbxMatID.Text = sqlR("ID").ToString
                TbxMatOD.Text = sqlR("OD").ToString
                TbxCutL.Text = sqlR("CUT_L").ToString
                TbxUseL.Text = sqlR("USE_L").ToString
                TbxScrapTo.Text = sqlR("SCRAP_TO").ToString
                TbxEYE.Text = sqlR("EYE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub LoadCuttingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim strSQL As String
        Dim nInFlag As String = ""
        Dim nJobType As String = ""
        Dim m_Readed As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            Dim sqlR As SqlDataReader
            ' Reads the saved cutting header of the job, with the dates as dd/mm/yyyy text and a
            ' null RESULT_BY as an empty string.
            strSQL = "select CUT_MACHINE, IN_FLAG, SCRAP_KG, TOPEND_KG ,ACTUAL_SCRAP " _
            & ", BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT " _
            & " , CONVERT(VARCHAR(10),ACTUAL_CUT_DATE,103) ACTUAL_CUT_DATE" _
            & " , CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE" _
            & " , UNPLANNED_FLAG" _
            & ", ISNULL(RESULT_BY, '') RESULT_BY " _
            & " from CS_CUTTING_ORDER where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            sqlcomm.CommandText = strSQL
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)
            sqlR = sqlcomm.ExecuteReader()
            If sqlR.Read Then
                nInFlag = sqlR("IN_FLAG").ToString  'if In_Flag = "*" Then This Job was finished 
                nJobType = sqlR("UNPLANNED_FLAG").ToString
                ' A finished job shows its recorded cut date; an open job shows the value of
                ' THDateNow() instead.
                If nInFlag = "*" Then TbxActualCutDate.Text = sqlR("ACTUAL_CUT_DATE").ToString Else TbxActualCutDate.Text = THDateNow()
                TbxIssuedDate.Text = sqlR("ISSUED_DATE").ToString
                TbxCutMachine.Text = sqlR("CUT_MACHINE").ToString
                TbxScrapKGs.Text = sqlR("SCRAP_KG").ToString
                TbxTopEndKG.Text = sqlR("TOPEND_KG").ToString
                TbxActualScrap.Text = sqlR("ACTUAL_SCRAP").ToString

                ' The result tab's pallet and PO numbers are copied from the boxes
                ' LoadJobOrderDetail filled, so that method must run before this one.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text
                TbxBeforeQty.Text = sqlR("BEFORE_QTY").ToString
                TbxBeforeWt.Text = sqlR("BEFORE_WT").ToString
                TbxUseQty_R.Text = sqlR("USE_QTY").ToString
                TbxUseWt_R.Text = sqlR("USE_WT").ToString
                TbxRemainQty_R.Text = sqlR("REMAIN_QTY").ToString
                TbxRemainWt_R.Text = sqlR("REMAIN_WT").ToString

                TbxResultBy.Text = sqlR("RESULT_BY").ToString

                If nInFlag = "*" Then
                    XtraTabPage4.PageEnabled = True
                    XtraTabPage5.PageEnabled = True
                End If
                ' The reader is closed before CheckScrap, which closes and reopens sqlconn for its
                ' own query. CheckScrap may overwrite the scrap fields just filled and uses
                ' TbxRemainWt_R, TbxScrapKGs and TbxTopEndKG as set above.
                sqlR.Close()
                CheckScrap()
                ' Tabs 4 and 5 are enabled again for a finished job once CheckScrap has run.
                If nInFlag = "*" Then
                    XtraTabPage4.PageEnabled = True
                    XtraTabPage5.PageEnabled = True
                End If
                m_Readed = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Runs after the connection is closed. A finished job cannot be saved again; if it was
        ' also received as unplanned, the user is told and Cancel is not enabled, otherwise Cancel
        ' is enabled. When no header row exists, nInFlag is still empty and the buttons are left
        ' as they were.
        If nInFlag = "*" Then
            BtnSave.Enabled = False
            If nJobType = "*" Then
                MsgBox("This Job was already Received as Unplanned. Cannot Manage with this Program.")
            Else
                BtnCancel.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works out the scrap weight from the stock record of the pallet in TbxPalleteNo, looked up
    ''' first as a mother coil and then as a finished-goods pack.
    ''' </summary>
    Public Sub CheckScrap()
        Dim strSQL As String
        Dim ConsignFlg As String
        Try
            ' Closing first lets this run while the shared connection is still open, as when
            ' LoadCuttingOrderHeader calls it. If no stock row is found, no field changes.
            sqlconn.Close()
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            Dim sqlR As SqlDataReader
            strSQL = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo " & _
                     " UNION " & _
                     " SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "
            sqlcomm.CommandText = strSQL
            sqlcomm.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)
            sqlR = sqlcomm.ExecuteReader()
            If sqlR.Read Then
                ConsignFlg = sqlR("CONSIGN_FLAG").ToString
                ' For consigned stock (flag "*"), scrap is the stock's remaining weight minus the
                ' remaining weight after cutting, with blanks counted as 0; for example, 500 - 480
                ' gives 20. A negative result such as 500 - 520 is shown as 0, and actual scrap
                ' stays editable.
                If ConsignFlg = "*" Then
                    TbxActualScrap.Enabled = True
                    TbxScrapKGs.Text = CDec(IIf(sqlR("REMAIN_WT").ToString = "", 0, sqlR("REMAIN_WT").ToString)) - CDec(IIf(TbxRemainWt_R.Text.Trim = "", 0, TbxRemainWt_R.Text.Trim))
                    If CDec(TbxScrapKGs.Text) < 0 Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' Otherwise actual scrap is the scrap weight plus the top-end weight, with
                    ' blanks counted as 0; for example, 12.5 + 3 gives 15.5. The box is then
                    ' locked so the user cannot type over the sum.
                    TbxActualScrap.Text = CDec(IIf(TbxScrapKGs.Text.Trim = "", 0, TbxScrapKGs.Text.Trim) + CDec(IIf(TbxTopEndKG.Text.Trim = "", 0, TbxTopEndKG.Text.Trim)))
                    TbxActualScrap.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub LoadCuttingPackDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            ' Fills DataTable_Packing with the packs recorded for this job. Each pack is joined to
            ' finished goods, or to temporary material when its number contains TM; for temporary
            ' material, the actual pieces and weight come from IN_QTY and IN_WT and the storage
            ' columns are blank. SqlDataAdapter.Fill opens a closed connection itself and closes
            ' it afterwards, so there is no Open here.
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select I.ORDER_SHEET_NO, I.JOB_NO, I.ITEM, I.PACK_NO, I.RESULT_TYPE, I.CUST_PO_NO, I.PART_CODE, I.SIZE " & _
                                                            " ,  I.QTY, I.PC_WT, I.WT, I.EYE, I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA, FG.WH_CODE, FG.COIL_DETAIL  " & _
                                                            " from CS_CUTTING_ORDER_ITEM I left join CS_FINISH_GOODS FG ON FG.PACK_NO = I.PACK_NO  " & _
                                                            " WHERE I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO AND  FG.PACK_NO NOT LIKE '%TM%' " & _
                                                            " UNION " & _
                                                            " select I.ORDER_SHEET_NO, I.JOB_NO, I.ITEM, I.PACK_NO, I.RESULT_TYPE, I.CUST_PO_NO, I.PART_CODE, I.SIZE " & _
                                                            " ,  I.QTY, I.PC_WT, I.WT, I.EYE, I.REMARK, FG.IN_QTY ACTUAL_PC, FG.IN_WT ACTUAL_WT, '' ST_AREA, '' WH_CODE, FG.COIL_DETAIL  " & _
                                                            " from CS_CUTTING_ORDER_ITEM I left join CS_TEMP_MATERIAL FG ON FG.TEMP_MAT_NO = I.PACK_NO  " & _
                                                            " WHERE I.ORDER_SHEET_NO =@ORDER_SHEET_NO and I.JOB_NO = @JOB_NO AND FG.TEMP_MAT_NO LIKE '%TM%' "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            ' Cleared first so Fill does not add to the previous job's rows.
            DataTable_Packing.Clear()
            da.Fill(DataTable_Packing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LoadCuttingDefectDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Defect packs are this job's finished-goods records stored under warehouse code 01C3,
            ' ordered by pack number. The pack number is shown as DEFECT_NO and the coil number as
            ' PACK_NO.
            da.SelectCommand.CommandText = " select PACK_NO DEFECT_NO, COIL_NO PACK_NO, PART_CODE, SIZE, IN_QTY QTY, IN_WT WT, ST_AREA, WH_CODE, REMARK " & _
                                                            " from CS_FINISH_GOODS " & _
                " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE = '01C3' order by PACK_NO"

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataTable_Defect.Clear()
            da.Fill(DataTable_Defect)
            ' Numbers the defect rows 1 to n in the order they were loaded, in the table's ITEM
            ' column.
            RearrangeItem(DataTable_Defect, "ITEM")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub LoadScrapDetail()
        Dim strSQL As String
        Dim sqlR As SqlDataReader
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            strSQL = " select PACK_NO, IN_WT, OUT_NO from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "
            sqlcomm.CommandText = strSQL
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                ' The scrap pack number replaces the text OS in the order sheet number with SCR
                ' and appends the job; for example, OS123 with job 2 looks up SCR123-2. Under the
                ' branch code tested above, BS is replaced instead. Replace changes every
                ' occurrence of the text.
                sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim)
            Else
                sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim)
            End If
            sqlR = sqlcomm.ExecuteReader
            If sqlR.Read Then
                TbxScrap.Text = sqlR("PACK_NO").ToString
                TbxScrapWg.Text = sqlR("IN_WT").ToString
                ' A scrap pack that has an OUT_NO is ticked as sent out, and Save is disabled for
                ' it.
                ChkScarpOutFlag.Checked = IIf(sqlR("OUT_NO").ToString = "", False, True)
                If sqlR("OUT_NO").ToString <> "" Then BtnSave.Enabled = False 'can not save after scrip was scaned out
            End If
            ' Closed before the second command, since a SqlConnection by default allows only one
            ' open reader at a time.
            sqlR.Close()

            Dim sqlcomm2 As SqlCommand = sqlconn.CreateCommand
            Dim sqlReader As SqlDataReader
            strSQL = " select * from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "
            sqlcomm2.CommandText = strSQL
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                sqlcomm2.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") & "-" & CboJobNo.Text.Trim)
            Else
                ' The same naming with RTN gives the scrap-return pack, for example RTN123-2.
                sqlcomm2.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") & "-" & CboJobNo.Text.Trim)

            End If
            sqlReader = sqlcomm2.ExecuteReader
            ' When the return pack exists, its number, weight and quantity fill the return boxes;
            ' otherwise they keep their earlier values.
            If sqlReader.Read Then
                TbxScrapReturnNo.Text = sqlReader("PACK_NO").ToString
                TbxScrapReturnWg.Text = sqlReader("IN_WT").ToString
                TbxScrapReturnQty.Text = sqlReader("IN_QTY").ToString
            End If
            sqlReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
