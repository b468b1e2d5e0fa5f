' Loads one job of an order sheet into the cutting-order form, reading from SQL Server through the
' shared sqlconn connection. LoadJobOrderDetail fills the order, customer and source-material
' fields and can add an automatic remark. LoadCuttingDetail fills the item table for the job type
' and points GridControl1 at it. LoadCuttingOrderHeader reads the saved cutting header, fills any
' missing limits from part-code data, and sets the Save and Cancel buttons. The header method and
' the detail method each open sqlconn and close it in Finally, so they expect it to be closed on
' entry. When the header method runs after LoadJobOrderDetail, its camber, burr, ID and OD values
' replace the ones the detail method wrote, and its remark is added after the automatic remark.
Imports System.Data.SqlClient
Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the job's source material by joining PALLETE_NO against three sources: mother coils by
    ''' MAT_NO, finished goods by PACK_NO, and temporary material by TEMP_MAT_NO. Cancelled sheets
    ''' are left out. Customer, job type and spec use inner joins, so a missing row in any of them
    ''' returns nothing and leaves every field unchanged. Camber and burr come from the highest part
    ''' code among the job's slit items. When no slit item exists, those two fields become empty
    ''' strings.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            ' If sqlconn is already open, Open throws. The message box shows the error and Finally
            ' still closes the connection.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand()

            sqlcmd.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ORDER_REF_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
            " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
            " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
            " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID " & _
            " , OS.ALLOY, OS.TEMPER, OS.MAT_SPEC, OS.CAMBER, OS.BURR " & _
            " from " & _
            " 	(Select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ORDER_REF_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
            " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
            " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
            " 	, MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID " & _
            " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC, P.CAMBER, P.BURR " & _
            " 	from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS  " & _
            " 	        LEFT JOIN (SELECT ORDER_SHEET_NO, JOB_NO, MAX(PART_CODE) PART_CODE FROM CS_ORDER_SHEET_SLIT_ITEM GROUP BY ORDER_SHEET_NO, JOB_NO) SL ON OS.ORDER_SHEET_NO = SL.ORDER_SHEET_NO AND OS.JOB_NO = SL.JOB_NO " & _
            " 	        LEFT JOIN CS_PART_CODE P ON SL.PART_CODE = P.PART_CODE, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
            "    	where OS.PALLETE_NO = MC.MAT_NO " & _
            " 	and OS.CANCEL_FLAG is NULL " & _
            " 	and OS.CUST_CODE = C.CUST_CODE " & _
            " 	and OS.JOB_TYPE = J.TYPE_ID " & _
            " 	and MC.MAT_CODE = M.MAT_CODE " & _
            " 	and M.MAT_SPEC = MS.MAT_SPEC " & _
            " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
            " 	and OS.JOB_NO = @JOB_NO " & _
            " 	 " & _
            " 	UNION " & _
            " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ORDER_REF_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
            " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
            " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
            " 	, FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID " & _
            " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC, P.CAMBER, P.BURR " & _
            " 	from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS " & _
            " 	         LEFT JOIN (SELECT ORDER_SHEET_NO, JOB_NO, MAX(PART_CODE) PART_CODE FROM CS_ORDER_SHEET_SLIT_ITEM GROUP BY ORDER_SHEET_NO, JOB_NO) SL ON OS.ORDER_SHEET_NO = SL.ORDER_SHEET_NO AND OS.JOB_NO = SL.JOB_NO " & _
            " 	         LEFT JOIN CS_PART_CODE P ON SL.PART_CODE = P.PART_CODE, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS  " & _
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
            " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ORDER_REF_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
            " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
            " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
            " 	, TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID " & _
            " 	, MS.ALLOY, MS.TEMPER, TM.MAT_SPEC, P.CAMBER, P.BURR " & _
            " 	from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS " & _
            " 	          LEFT JOIN (SELECT ORDER_SHEET_NO, JOB_NO, MAX(PART_CODE) PART_CODE FROM CS_ORDER_SHEET_SLIT_ITEM GROUP BY ORDER_SHEET_NO, JOB_NO) SL ON OS.ORDER_SHEET_NO = SL.ORDER_SHEET_NO AND OS.JOB_NO = SL.JOB_NO " & _
            " 	          LEFT JOIN CS_PART_CODE P ON SL.PART_CODE = P.PART_CODE, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS " & _
            " 	where OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
            " 	and OS.CANCEL_FLAG is NULL " & _
            " 	and OS.CUST_CODE = C.CUST_CODE " & _
            " 	and OS.JOB_TYPE = J.TYPE_ID " & _
            " 	and TM.MAT_SPEC = MS.MAT_SPEC " & _
            " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
            " 	and OS.JOB_NO = @JOB_NO " & _
            " 	) OS "
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim sdr = sqlcmd.ExecuteReader()

            ' Only the first row is used. UNION removes exact duplicates, but a pallet number
            ' found in more than one source can still give several rows.
            If sdr.Read() Then
                TbxOrderRefNo.Text = sdr.Item("ORDER_REF_NO").ToString
                TbxCustCode.Text = sdr.Item("CUST_CODE").ToString
                TbxCustName.Text = sdr.Item("CUST_NAME").ToString
                TbxDeliveryTo.Text = sdr.Item("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = sdr.Item("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = sdr.Item("DELIVERY_TIME").ToString
                TbxJobType.Text = sdr.Item("JOB_TYPE").ToString
                TbxPalleteNo.Text = sdr.Item("PALLETE_NO").ToString
                TbxPONo.Text = sdr.Item("IN_NO").ToString
                TbxMatRemainQty.Text = sdr.Item("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = sdr.Item("REMAIN_WT").ToString
                TbxUseQty.Text = sdr.Item("USE_PC").ToString
                TbxUseWt.Text = sdr.Item("USE_WT").ToString

                TbxMatSpec.Text = sdr.Item("MAT_SPEC").ToString
                TbxMatSize.Text = sdr.Item("SIZE").ToString
                TbxMatTemper.Text = sdr.Item("TEMPER").ToString
                TbxMatAlloy.Text = sdr.Item("ALLOY").ToString
                TbxMatID.Text = sdr.Item("ID").ToString
                TbxMatOD.Text = sdr.Item("OD").ToString

                TbxCutL.Text = sdr.Item("CUT_L").ToString
                TbxUseL.Text = sdr.Item("USE_L").ToString
                TbxScrapTo.Text = sdr.Item("SCRAP_TO").ToString
                TbxEYE.Text = sdr.Item("EYE").ToString

                TbxCamber.Text = sdr.Item("CAMBER").ToString
                tbxBurr.Text = sdr.Item("BURR").ToString

                ' The finished OD is only derived when the material has an inner diameter.
                ' Otherwise TbxID and TbxOD keep their earlier text.
                If (sdr.Item("ID").ToString <> "") Then
                    TbxID.Text = sdr.Item("ID").ToString

                    Dim SizeSposeArr() As String
                    ' The first part of the size is the thickness. For example, "0.25X120" gives
                    ' "0.25". Val stops at the first non-numeric character and returns 0 for an
                    ' empty string, so a bad size yields thickness 0 instead of an error.
                    SizeSposeArr = (TbxMatSize.Text.Trim()).Split("X"c)
                    ' The FinalOD result is rounded to a whole number with banker's rounding, the
                    ' default for Math.Round. For example, 1234.5 becomes 1234.
                    TbxOD.Text = Math.Round(GlobalFunction.FinalOD(Val(TbxUseL.Text), Val(SizeSposeArr(0)), Val(TbxID.Text.Trim())), 0).ToString
                End If
                ' This split is upper-cased first, so a lower-case "x" also separates the
                ' thickness here.
                Dim ArrSize() As String = (TbxMatSize.Text.ToUpper()).Split("X"c)

                ' The remark is set only for five exact customer and spec pairs, and only at
                ' thickness 0.25. Every branch writes the same text. In all other cases TbxRemark
                ' is left untouched, so earlier text stays.
                If (TbxCustCode.Text.Trim.ToUpper = "SNW" And TbxMatSpec.Text.Trim.ToUpper = "SUS301CSP-H" And Val(ArrSize(0)) = 0.25) Then
                    TbxRemark.Text = "เช็คความแข็ง (Hardness) ของ Material และตัด Sample ส่ง QC ด้วย"
                ElseIf (TbxCustCode.Text.Trim.ToUpper = "NM1" And TbxMatSpec.Text.Trim.ToUpper = "SUS304-BA" And Val(ArrSize(0)) = 0.25) Then
                    TbxRemark.Text = "เช็คความแข็ง (Hardness) ของ Material และตัด Sample ส่ง QC ด้วย"
                ElseIf (TbxCustCode.Text.Trim.ToUpper = "NM2" And TbxMatSpec.Text.Trim.ToUpper = "SUS304-BA" And Val(ArrSize(0)) = 0.25) Then
                    TbxRemark.Text = "เช็คความแข็ง (Hardness) ของ Material และตัด Sample ส่ง QC ด้วย"
                ElseIf (TbxCustCode.Text.Trim.ToUpper = "NM3" And TbxMatSpec.Text.Trim.ToUpper = "SUS304-BA" And Val(ArrSize(0)) = 0.25) Then
                    TbxRemark.Text = "เช็คความแข็ง (Hardness) ของ Material และตัด Sample ส่ง QC ด้วย"
                ElseIf (TbxCustCode.Text.Trim.ToUpper = "NMM" And TbxMatSpec.Text.Trim.ToUpper = "SUS304-BA" And Val(ArrSize(0)) = 0.25) Then
                    TbxRemark.Text = "เช็คความแข็ง (Hardness) ของ Material และตัด Sample ส่ง QC ด้วย"
                End If

            End If
        Catch ex As Exception
            ' Errors are only shown to the user. The fields already filled before the failure keep
            ' their new values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' JobType is compared case-sensitively with "Slit", "Cut" and "Reroll". Any other value loads
    ''' nothing and leaves GridControl1 showing its previous member. SqlDataAdapter.Fill opens a
    ''' closed connection and closes it again, which is why this method never opens sqlconn itself.
    ''' </summary>
    Private Sub LoadCuttingDetail(ByVal OrderSheetNo As String, ByVal JobNo As String, ByVal JobType As String)
        If JobType = "Slit" Then
            Try
                Dim SqlSelectDetail As New SqlDataAdapter
                SqlSelectDetail.SelectCommand = sqlconn.CreateCommand
                ' CUST_PO_NO and PART_CODE fall back to the lowest values among the delivery-date
                ' split items made from this item. Width, thickness, camber and burr limits fall
                ' back to the part-code master. An unknown RESULT_TYPE code maps to NULL.
                SqlSelectDetail.SelectCommand.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ITEM, " & _
                " ISNULL(OS.CUST_PO_NO, D.CUST_PO_NO) CUST_PO_NO, ISNULL(OS.PART_CODE, D.PART_CODE) PART_CODE, OS.TEMP_MAT_NO  " & _
                " , OS.SIZE, OS.CUT_W, OS.ID, OS.OD, OS.GAIN_PC, OS.GAIN_WT, OS.DELI_PC, OS.DELI_WT  " & _
                " , CASE " & _
                " WHEN OS.RESULT_TYPE = 'CFG' THEN 'Customer Finish Goods'  " & _
                " 	WHEN OS.RESULT_TYPE = 'NFG' THEN 'Keep to Stock'  " & _
                " 	WHEN OS.RESULT_TYPE = 'TM' THEN 'Material for Next Process'  " & _
                " 	WHEN OS.RESULT_TYPE = 'KFG' THEN 'Keep Stock Finish Goods' " & _
                "    END RESULT_TYPE " & _
                " ,  ISNULL(OS.LIMIT_W, P.LIMIT_WIDTH) LIMIT_W, ISNULL(OS.LIMIT_T, P.LIMIT_THICK) LIMIT_T, ISNULL(OS.CAMBER, P.CAMBER) CAMBER, ISNULL(OS.BURR, P.BURR) BURR, ISNULL(OS.CUT_REMARK, '') CUT_REMARK  " & _
                " from CS_ORDER_SHEET_SLIT_ITEM OS LEFT JOIN CS_PART_CODE P ON OS.PART_CODE = P.PART_CODE " & _
                "                                   LEFT JOIN (SELECT ORDER_SHEET_NO, FROM_JOB_NO, FROM_ITEM_NO, MIN(CUST_PO_NO) CUST_PO_NO, MIN(PART_CODE) PART_CODE FROM CS_ORDER_SHEET_DELIDATE_ITEM GROUP BY ORDER_SHEET_NO, FROM_JOB_NO, FROM_ITEM_NO) D ON OS.ORDER_SHEET_NO = D.ORDER_SHEET_NO AND OS.JOB_NO = D.FROM_JOB_NO AND OS.ITEM = D.FROM_ITEM_NO  " & _
                " where OS.ORDER_SHEET_NO = @ORDER_SHEET_NO and OS.JOB_NO = @JOB_NO " & _
                " "

                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

                ' Each table is cleared before Fill so that rows from an earlier job do not stay
                ' in the grid.
                DataTable_SlitItem.Clear()
                SqlSelectDetail.Fill(DataTable_SlitItem)

                ' The member name must match the name of DataTable_SlitItem in the grid's data
                ' source, or the grid will not show these rows.
                GridControl1.DataMember = "SLIT_ITEM"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf JobType = "Cut" Then
            Try
                Dim SqlSelectDetail As New SqlDataAdapter
                SqlSelectDetail.SelectCommand = sqlconn.CreateCommand
                ' Cut items use the same PO and part-code fallback as slit items. They have no
                ' limit or camber columns.
                SqlSelectDetail.SelectCommand.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.ITEM, ISNULL(OS.CUST_PO_NO, D.CUST_PO_NO) CUST_PO_NO, ISNULL(OS.PART_CODE, D.PART_CODE) PART_CODE, OS.TEMP_MAT_NO " & _
                " 	, OS.SIZE, OS.CUT_LENGTH, OS.GAIN_PC, OS.GAIN_WT, OS.DELI_PC, OS.DELI_WT  " & _
                " , CASE " & _
                " WHEN OS.RESULT_TYPE = 'CFG' THEN 'Customer Finish Goods' " & _
                " 		WHEN OS.RESULT_TYPE = 'NFG' THEN 'Keep to Stock' " & _
                " 		WHEN OS.RESULT_TYPE = 'TM' THEN 'Material for Next Process' " & _
                " 		WHEN OS.RESULT_TYPE = 'KFG' THEN 'Keep Stock Finish Goods' " & _
                " 	  END RESULT_TYPE  " & _
                " from CS_ORDER_SHEET_CUT_ITEM OS " & _
                "		LEFT JOIN (SELECT ORDER_SHEET_NO, FROM_JOB_NO, FROM_ITEM_NO, MIN(CUST_PO_NO) CUST_PO_NO, MIN(PART_CODE) PART_CODE FROM CS_ORDER_SHEET_DELIDATE_ITEM GROUP BY ORDER_SHEET_NO, FROM_JOB_NO, FROM_ITEM_NO) D ON OS.ORDER_SHEET_NO = D.ORDER_SHEET_NO AND OS.JOB_NO = D.FROM_JOB_NO AND OS.ITEM = D.FROM_ITEM_NO " & _
                " where OS.ORDER_SHEET_NO = @ORDER_SHEET_NO and OS.JOB_NO = @JOB_NO "

                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

                DataTable_CutItem.Clear()
                SqlSelectDetail.Fill(DataTable_CutItem)

                GridControl1.DataMember = "CUT_ITEM"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf JobType = "Reroll" Then
            Try
                Dim SqlSelectDetail As New SqlDataAdapter
                SqlSelectDetail.SelectCommand = sqlconn.CreateCommand
                ' A reroll item has a single QTY and WT, which are returned as both gain and
                ' delivery amounts. Only the CFG and NFG result codes are mapped to labels.
                SqlSelectDetail.SelectCommand.CommandText = " select ORDER_SHEET_NO, JOB_NO, ITEM, CUST_PO_NO, PART_CODE " & _
                " 	, SIZE, CUT_LENGTH, QTY GAIN_PC, WT GAIN_WT, QTY DELI_PC, WT DELI_WT, ID, OD  " & _
                "  , CASE " & _
                " WHEN RESULT_TYPE = 'CFG' THEN 'Customer Finish Goods' " & _
                " 		WHEN RESULT_TYPE = 'NFG' THEN 'Keep to Stock' " & _
                " 	  END RESULT_TYPE " & _
                " from CS_ORDER_SHEET_REROLL_ITEM  where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                SqlSelectDetail.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

                DataTable_RerollItem.Clear()
                SqlSelectDetail.Fill(DataTable_RerollItem)

                GridControl1.DataMember = "REROLL_ITEM"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LoadCuttingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        '----2 Select Process Header for Cutting ------'>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>
        Dim In_Flag As String = ""
        ' True only when a saved cutting-order header row exists for this sheet and job. It
        ' controls both the limit fallback and the button enabling below.
        Dim CreateSucces As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand()
            ' ISNULL makes a missing ISSUE_BY show as empty and a missing BURR show as "0".
            sqlcmd.CommandText = "select CUT_MACHINE, SPOOL, LIMIT_W, LIMIT_T, LIMIT_L, CAMBER, UNCOILER, ID, OD, IN_FLAG, REMARK, ISNULL(ISSUE_BY, '') ISSUE_BY, ISNULL(BURR, 0) BURR " & _
            " from CS_CUTTING_ORDER where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim sdr = sqlcmd.ExecuteReader()
            If sdr.Read() Then
                ' In_Flag keeps the IN_FLAG value for the button check after the connection is
                ' closed.
                In_Flag = sdr.Item("IN_FLAG").ToString
                CboCutMachine.Text = sdr.Item("CUT_MACHINE").ToString
                ' The raw value goes to EditValue, so a NULL spool passes DBNull to the lookup
                ' instead of an empty string.
                LueSpool.EditValue = sdr.Item("SPOOL")
                TbxLimitW.Text = sdr.Item("LIMIT_W").ToString
                TbxLimitT.Text = sdr.Item("LIMIT_T").ToString
                TbxLimitL.Text = sdr.Item("LIMIT_L").ToString
                TbxCamber.Text = sdr.Item("CAMBER").ToString
                tbxBurr.Text = sdr.Item("BURR").ToString
                CboUncoiler.Text = sdr.Item("UNCOILER").ToString
                TbxID.Text = sdr.Item("ID").ToString
                TbxOD.Text = sdr.Item("OD").ToString
                ' The saved remark goes on a new line after any automatic hardness remark from
                ' LoadJobOrderDetail, instead of replacing it.
                If (TbxRemark.Text <> "") Then
                    TbxRemark.Text = TbxRemark.Text & vbCrLf & sdr.Item("REMARK").ToString
                Else
                    TbxRemark.Text = sdr.Item("REMARK").ToString
                End If
                TbxIssueBy.Text = sdr.Item("ISSUE_BY").ToString
                CreateSucces = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        '----2.1 Select Process Header Limit---------'>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>
        Try
            sqlconn.Open()
            Dim sqlcmdlimit As SqlCommand
            ' The subquery unions cut items, slit items, order-sheet rows of job type '3', and
            ' delivery-date split rows, which carry no part code. The query then takes the
            ' smallest limit across all their part codes. LIMIT_HIGHT is read back as
            ' LIMIT_LENGTH.
            sqlcmdlimit = sqlconn.CreateCommand()

            ' The aggregate has no GROUP BY, so it always returns exactly one row, even when no
            ' item or part code matches. The result is then NULL and ToString gives "". These
            ' values only fill limits that no header was read for or that the header left empty.
            sqlcmdlimit.CommandText = " SELECT MIN(P.LIMIT_THICK) LIMIT_THICK, MIN(P.LIMIT_WIDTH) LIMIT_WIDTH, MIN(P.LIMIT_HIGHT) LIMIT_LENGTH " & _
            " FROM CS_ORDER_SHEET O LEFT JOIN  " & _
            " 	(  " & _
            " 		SELECT [ORDER_SHEET_NO], [JOB_NO], [ITEM], [RESULT_TYPE], [CUST_PO_NO], [PART_CODE], [TEMP_MAT_NO], [CUT_LENGTH],NULL SLIT_WIDTH, NULL CUT_W, [SPEC], [SIZE], NULL [ID], NULL [OD], [GAIN_PC], [GAIN_WT], [DELI_PC], [DELI_WT], [UNIT_PRICE], [UNIT_PRICE_TYPE],NULL [TRUCK_PRICE], [USER_ID], [UPDATE_TIME] FROM [CS_ORDER_SHEET_CUT_ITEM]  " & _
            " 		UNION ALL  " & _
            " 		SELECT [ORDER_SHEET_NO], [JOB_NO], [ITEM], [RESULT_TYPE], [CUST_PO_NO], [PART_CODE], [TEMP_MAT_NO], NULL CUT_LENGTH,[SLIT_WIDTH], [CUT_W], [SPEC], [SIZE], [ID], [OD], [GAIN_PC], [GAIN_WT], [DELI_PC], [DELI_WT], [UNIT_PRICE], [UNIT_PRICE_TYPE], [TRUCK_PRICE], [USER_ID], [UPDATE_TIME] FROM [CS_ORDER_SHEET_SLIT_ITEM]  " & _
            " 		UNION ALL  " & _
            " 		SELECT [ORDER_SHEET_NO], [JOB_NO], 1 [ITEM], 'CFG' [RESULT_TYPE], [CUST_PO_NO], [PART_CODE], NULL [TEMP_MAT_NO], NULL CUT_LENGTH,NULL SLIT_WIDTH, NULL CUT_W, NULL [SPEC], NULL [SIZE],NULL [ID], NULL [OD],USE_PC GAIN_PC, USE_WT GAIN_WT, USE_PC DELI_PC, USE_WT DELI_WT,[UNIT_PRICE], [UNIT_PRICE_TYPE], [TRUCK_PRICE], [USER_ID], [UPDATE_TIME] FROM [CS_ORDER_SHEET]  " & _
            " 		WHERE JOB_TYPE = '3'  " & _
            " 		UNION ALL  " & _
            " 		SELECT [ORDER_SHEET_NO], [JOB_NO], 1 [ITEM],'DEL' [RESULT_TYPE],'' [CUST_PO_NO],NULL PART_CODE, CONVERT(VARCHAR(50),FROM_JOB_NO) [TEMP_MAT_NO], NULL CUT_LENGTH,NULL SLIT_WIDTH, NULL CUT_W, NULL [SPEC], [SIZE],NULL [ID], NULL [OD],GAIN_QTY GAIN_PC, 0 GAIN_WT, DELI_QTY DELI_PC, 0 DELI_WT,0 [UNIT_PRICE], NULL [UNIT_PRICE_TYPE], 0 [TRUCK_PRICE], [USER_ID], [UPDATE_TIME] FROM CS_ORDER_SHEET_DELIDATE_ITEM  " & _
            " 		  " & _
            " 	) OS ON O.ORDER_SHEET_NO = OS.ORDER_SHEET_NO AND O.JOB_NO = OS.JOB_NO  " & _
            " 	LEFT JOIN CS_PART_CODE P ON OS.PART_CODE = P.PART_CODE   WHERE O.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
            "  AND O.JOB_NO = @JOB_NO  "

            sqlcmdlimit.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmdlimit.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim sdrLimit = sqlcmdlimit.ExecuteReader()
            If sdrLimit.Read() Then
                ' Each limit is replaced when no header was found, or when the header value is
                ' empty. For example, a header with LIMIT_W empty and LIMIT_T "0.3" gets only its
                ' width from the part code. Without a header, all three limits are overwritten,
                ' possibly with "".
                If Not CreateSucces OrElse TbxLimitW.Text = "" Then TbxLimitW.Text = sdrLimit.Item("LIMIT_WIDTH").ToString
                If Not CreateSucces OrElse TbxLimitT.Text = "" Then TbxLimitT.Text = sdrLimit.Item("LIMIT_THICK").ToString
                If Not CreateSucces OrElse TbxLimitL.Text = "" Then TbxLimitL.Text = sdrLimit.Item("LIMIT_LENGTH").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Without a header row, the buttons keep whatever state they already had.
        If CreateSucces = True Then
            BtnSave.Enabled = True
            BtnCancel.Enabled = True
        End If
        ' An IN_FLAG of "*" disables both buttons, even when a header was found. This check must
        ' come after the enabling step so that it overrides it.
        If In_Flag = "*" Then
            BtnSave.Enabled = False
            BtnCancel.Enabled = False
        End If

        ' The keys come from TbxOrderSheetNo and CboJobNo, not from the parameters. Those controls
        ' must already hold the same sheet and job for this check to match.
        Try
            'select NCP ไหม
            sqlconn.Open()
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            sql.CommandText = "SELECT NCP_NO FROM CS_NCP_ITEM WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO"
            sql.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sql.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            Dim sdr = sql.ExecuteReader()
            ' Any NCP row for the job disables Cancel but leaves Save as set above.
            If sdr.Read() Then
                BtnCancel.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection here also ends the open reader, leaving sqlconn closed for
            ' the next load.
            sqlconn.Close()
        End Try
    End Sub

End Class
