' Loads one order sheet job into the unplanned cutting-order form and checks the form before it is
' saved. LoadJobOrderDetail fills the job and material text boxes first. LoadCuttingOrderHeader,
' CheckScrap, the size mask and LoadCuttingPackDetail then read those boxes (pallet number, size,
' spec, customer code), so the load order matters. The readers share sqlconn, each opening and
' closing it around its query, while the SqlDataAdapter fills open and close it themselves.
' LoadRemainMatDetail fills DataTable1, which LoadFGDetail then inspects, and ValidatedSave checks
' the defect rows loaded into DataTable_Defect.
Imports System.Data.SqlClient

Partial Public Class CSCTR_UNP2
    Inherits Form

#Region "Unplanned Cutting Order 2"

    ''' <summary>
    ''' Fills the job and material fields for one order sheet and job. The pallet number can refer
    ''' to a mother coil, a finished-goods pack or a temporary material row, so all three are
    ''' searched in one query.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The three UNION branches differ only in the stock table and its join key (MAT_NO,
            ' PACK_NO, TEMP_MAT_NO). The temporary-material branch takes MAT_SPEC straight from
            ' its own row and skips CS_MATERIAL. Order sheets with a non-null CANCEL_FLAG give no
            ' row, and UNION drops duplicate rows.
            sqlcmd.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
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

            ' Each parameter is used in all three branches; one AddWithValue per name covers every
            ' use.
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            ' Only the first row is used. When nothing matches, every text box keeps its previous
            ' value and no message is shown.
            If dr.Read Then
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString
                TbxDeliveryTo.Text = dr("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = dr("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = dr("DELIVERY_TIME").ToString
                TbxJobType.Text = dr("JOB_TYPE").ToString
                TbxPalleteNo.Text = dr("PALLETE_NO").ToString
                TbxPONo.Text = dr("IN_NO").ToString
                TbxMatRemainQty.Text = dr("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = dr("REMAIN_WT").ToString
                TbxUseQty.Text = dr("USE_PC").ToString
                TbxUseWt.Text = dr("USE_WT").ToString
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxMatSize.Text = dr("SIZE").ToString
                TbxMatTemper.Text = dr("TEMPER").ToString
                TbxMatAlloy.Text = dr("ALLOY").ToString
                TbxMatID.Text = dr("ID").ToString
                TbxMatOD.Text = dr("OD").ToString
                TbxCutL.Text = dr("CUT_L").ToString
                TbxUseL.Text = dr("USE_L").ToString
                TbxScrapTo.Text = dr("SCRAP_TO").ToString
                TbxEYE.Text = dr("EYE").ToString
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved cutting-order header for the job and sets the buttons from its state, then
    ''' builds the size input mask and the part-code list. InFlag is ByRef so the caller gets
    ''' IN_FLAG back; when no header row exists it is left as passed in.
    ''' </summary>
    Private Sub LoadCuttingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String, ByRef InFlag As String)

        Dim ASize_Red As String
        Dim UnplanFlag As String = ""
        Dim Found As Boolean
        Found = False
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select CUT_MACHINE, IN_FLAG, SCRAP_KG, TOPEND_KG, ACTUAL_SCRAP " & _
            " , BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT " & _
            " , CONVERT(VARCHAR(10),ACTUAL_CUT_DATE,103) ACTUAL_CUT_DATE" & _
            " , CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE" & _
            " , UNPLANNED_FLAG " & _
            " from CS_CUTTING_ORDER where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            If dr.Read Then
                InFlag = dr("IN_FLAG").ToString
                UnplanFlag = dr("UNPLANNED_FLAG").ToString
                ' "*" marks a job already received, so its stored cut date is shown. Any other
                ' value pre-fills today's date from DateFunction.THDateNow.
                If InFlag = "*" Then
                    TbxActualCutDate.Text = dr("ACTUAL_CUT_DATE").ToString
                Else
                    TbxActualCutDate.Text = DateFunction.THDateNow()
                End If
                TbxIssuedDate.Text = dr("ISSUED_DATE").ToString
                TbxCutMachine.Text = dr("CUT_MACHINE").ToString
                TbxScrapKGs.Text = dr("SCRAP_KG").ToString
                TbxTopEndKG.Text = dr("TOPEND_KG").ToString
                TbxActualScrap.Text = dr("ACTUAL_SCRAP").ToString
                ' Pallet and PO numbers are copied from the boxes LoadJobOrderDetail filled, not
                ' read from this query, so that method must run first.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text
                TbxBeforeQty.Text = dr("BEFORE_QTY").ToString
                TbxBeforeWt.Text = dr("BEFORE_WT").ToString
                TbxUseQty_R.Text = dr("USE_QTY").ToString
                TbxUseWt_R.Text = dr("USE_WT").ToString
                TbxRemainQty_R.Text = dr("REMAIN_QTY").ToString
                TbxRemainWt_R.Text = dr("REMAIN_WT").ToString


                ' The tab page is only ever enabled here, never disabled, so it stays enabled if
                ' an earlier received job switched it on.
                If InFlag = "*" Then
                    XtraTabPage4.PageEnabled = True
                End If

                Found = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'Check for Actual Scrap from MC or FG
        CheckScrap()

        ' CheckScrap has already run by this point, even when no header was found. This exit skips
        ' the size mask and the part-code reload.
        If Found = False Then 'No Cutting Order Header
            MsgBox("This Job has no Cutting Order yet.")
            Exit Sub
        End If

        ' For a received job Save is disabled. A planned job gets only a warning, while an
        ' unplanned one enables Cancel. Nothing here turns Save back on for a job that is not
        ' received.
        If InFlag = "*" Then
            BtnSave.Enabled = False
            If UnplanFlag <> "*" Then 'Actual Planned Job
                '------------------------------------------------------------
                MsgBox("This Job was already Received. Cannot Manage with this Program.")
            Else 'Actual Unplanned Job
                '------------------------------------------------------------
                BtnCancel.Enabled = True
            End If
        End If

        'Set Size Regular Expression Validation
        Dim MatSize As String = TbxMatSize.Text.ToUpper
        ' The material size prefix becomes a fixed part of the mask. For example, "1.5X1000XCOIL"
        ' gives "1.5", which becomes "1\.5". Entries such as "1.5X1250XCOIL" or
        ' "1.5X1250X2500/3000.5" are then accepted. A size with no "X" uses the whole text as the
        ' prefix.
        ASize_Red = MatSize.Split("X"c)(0)
        ASize_Red = ASize_Red.Replace(".", "\.")
        ResSize_MAT.Mask.EditMask = ASize_Red & "X\d+(\.\d{1,2})?X((COIL)|(\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?)"
        ResSize_FG.Mask.EditMask = ResSize_MAT.Mask.EditMask
        ResSize_DEF.Mask.EditMask = ResSize_MAT.Mask.EditMask

        'Load Material Part Code
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " select P.PART_CODE " & _
            " from CS_PART_CODE P, CS_MATERIAL M " & _
            " where P.MAT_CODE = M.MAT_CODE " & _
            "   and M.MAT_SPEC = @MAT_SPEC " & _
            "   and P.CANCEL_FLAG is null " & _
            " order by P.PART_CODE "
            ' Part codes come from every non-cancelled part whose material has the same spec, in
            ' code order. The combo list is cleared only after the query succeeds, so a failed
            ' query leaves the old list in place.
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", TbxMatSpec.Text.Trim)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            ResPartCode_FG.Items.Clear()
            While dr.Read
                ResPartCode_FG.Items.Add(dr("PART_CODE").ToString)
            End While


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sets the scrap fields from the pallet's stock row. Only mother coils and finished goods are
    ''' searched, so a temporary-material pallet finds no row and the fields are left unchanged.
    ''' </summary>
    Sub CheckScrap()
        Try
            ' Closing first avoids Open throwing if an earlier step left the shared connection
            ' open.
            sqlconn.Close()
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo " & _
                " UNION " & _
                " SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "

            sqlcmd.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                Dim ConsignFlag As String = dr("CONSIGN_FLAG").ToString
                ' For consigned stock (CONSIGN_FLAG "*") scrap is stock remaining weight minus the
                ' order's remaining weight, with blanks taken as 0 and negatives clamped to 0. For
                ' example, 1200 and 1150 give 50, while 1100 and 1150 give -50, which is shown as
                ' "0". Non-numeric text makes Convert throw, and the Catch shows the error.
                If ConsignFlag = "*" Then
                    TbxActualScrap.Enabled = True
                    TbxScrapKGs.Text = Convert.ToDecimal(IIf(dr("REMAIN_WT").ToString = "", 0, dr("REMAIN_WT").ToString)) - Convert.ToDecimal(IIf(TbxRemainWt_R.Text.Trim = "", 0, TbxRemainWt_R.Text.Trim))
                    If Convert.ToDecimal(TbxScrapKGs.Text) < 0 Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' Non-consigned stock copies the scrap kilograms into Actual Scrap and locks
                    ' the field, so the two values stay equal.
                    TbxActualScrap.Text = Convert.ToDecimal(IIf(TbxScrapKGs.Text.Trim = "", 0, TbxScrapKGs.Text.Trim))
                    TbxActualScrap.Enabled = False
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the form in a fixed order. The first failure shows a message, focuses the field and
    ''' returns False. True is returned only after every check passes.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Return False
        End If

        If CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            CboJobNo.Focus()
            Return False
        End If

        If TbxActualCutDate.Text.Trim = "" Then
            MsgBox("Please Fill [Actual Cut Date] before Save.")
            TbxActualCutDate.Focus()
            Return False
        End If

        ' A scrap weight is required only when a scrap number is entered.
        If TbxScrap.Text.Trim <> "" Then
            If TbxScrapWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Wg] before Save.")
                TbxScrapWg.Focus()
                Return False
            End If
        End If

        ' When CheckEdit1 is ticked, the return number, quantity and weight are all required.
        If CheckEdit1.Checked = True Then
            If TbxScrapReturnNo.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return No.] before Save.")
                TbxScrapReturnNo.Focus()
                Return False
            End If
            If TbxScrapReturnQty.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Qty] before Save.")
                TbxScrapReturnQty.Focus()
                Return False
            End If

            If TbxScrapReturnWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Wt] before Save.")
                TbxScrapReturnWg.Focus()
                Return False
            End If
        End If

        'CHECK Defect Pallet No. DUPLICATE
        '-------------------------------------------------------------------------------------------
        For i As Integer = 0 To Me.DataTable_Defect.Rows.Count - 1
            ' Each defect row's PACK_NO is looked up in CS_FINISH_GOODS, and any match counts as a
            ' duplicate. The grid is moved to that row's PACK_NO cell. A query error also returns
            ' False, and Finally closes the connection on every path, Return included.
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandText = "select PACK_NO Found from CS_FINISH_GOODS where PACK_NO = @PACK_NO"
                sqlcmd.Parameters.AddWithValue("@PACK_NO", DataTable_Defect.Rows(i).Item("PACK_NO"))
                Dim dr As SqlDataReader = sqlcmd.ExecuteReader
                If dr.Read Then
                    MsgBox("This Defect Pallet No. was Duplicated.")
                    Me.GridView_DEF.Focus()
                    Me.GridView_DEF.FocusedRowHandle = Me.GridView_DEF.GetRowHandle(i)
                    Me.GridView_DEF.FocusedColumn = Me.GridView_DEF.Columns("PACK_NO")
                    Return False
                Else
                    Continue For
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            Finally
                sqlconn.Close()
            End Try
        Next
        '-------------------------------------------------------------------------------------------

        If TbxScrap.Text <> "" Then
            ' The scrap number must equal the order sheet number with "BS" (for branch CSNBOI) or
            ' "OS" (otherwise) replaced by "SCR", then "-" and the job number. For example,
            ' "OS123" with job "2" requires "SCR123-2". TbxScrap itself is compared untrimmed, so
            ' extra spaces fail the check. Replace changes every occurrence of the text, not only
            ' a prefix.
            If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            Else
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            End If
        End If


        Return True
    End Function

    ''' <summary>
    ''' Loads the cutting-order items into DataTable_FG. The left join keeps items that have no
    ''' finished-goods pack yet, with empty actual quantity, weight and area. CUST_CODE is the
    ''' customer box value returned as a constant column, so LoadJobOrderDetail must run first.
    ''' LoadFGDetail also fills DataTable_FG, so whichever runs last decides its contents.
    ''' </summary>
    Private Sub LoadCuttingPackDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " select I.CUST_PO_NO, I.PART_CODE, I.SIZE, @CUST_CODE CUST_CODE " & _
            " 	,I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA" & _
            " from CS_CUTTING_ORDER_ITEM I left join CS_FINISH_GOODS FG ON FG.PACK_NO = I.PACK_NO " & _
            " WHERE I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            DataTable_FG.Clear()
            da.Fill(DataTable_FG)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the remaining-material rows from a stored procedure. Coil remains are loaded into
    ''' DataTable1 only when the job type is not "CUT". Otherwise DataTable1 is neither cleared nor
    ''' refilled and keeps any earlier rows, which LoadFGDetail will then read.
    ''' </summary>
    Private Sub LoadRemainMatDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "CSCTR2_UNP_LOAD_MAT_REMAIN_DETAIL"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataTable_RemainMat.Clear()
            da.Fill(DataTable_RemainMat)

            If TbxJobType.Text.Trim.ToUpper <> "CUT" Then
                Dim da1 As New SqlDataAdapter
                da1.SelectCommand = sqlconn.CreateCommand
                da1.SelectCommand.CommandType = CommandType.StoredProcedure
                da1.SelectCommand.CommandText = "CSCTR2_UNP_LOAD_MAT_REMAIN_COIL_DETAIL"
                da1.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                da1.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                DataTable1.Clear()
                da1.Fill(DataTable1)
            End If

            ' Groups are expanded so the loaded rows are visible without manual clicks.
            GridView_MAT.ExpandAllGroups()
            ExpandAllRows(GridView_MAT)
            GridView1.ExpandAllGroups()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads DataTable_FG from a stored procedure. Coil detail is also loaded into DataTable2
    ''' only when the first row of DataTable1 has "COIL" in its SIZE, in any letter case. An empty
    ''' DataTable1 skips the coil step.
    ''' </summary>
    Private Sub LoadFGDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            Dim da2 As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "CSCTR2_UNP_LOAD_DETAIL"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataTable_FG.Clear()
            da.Fill(DataTable_FG)

            If Me.DataTable1.Rows.Count > 0 Then
                If Me.DataTable1.Rows(0).Item("SIZE").ToString.ToUpper.Contains("COIL") Then
                    da2.SelectCommand = sqlconn.CreateCommand
                    da2.SelectCommand.CommandType = CommandType.StoredProcedure
                    da2.SelectCommand.CommandText = "CSCTR2_UNP_LOAD_COIL_DETAIL"
                    da2.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                    da2.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                    DataTable2.Clear()
                    da2.Fill(DataTable2)

                    ' The grids are collapsed and then expanded again so grouping and detail rows
                    ' show the freshly filled tables expanded.
                    Me.GridView1.CollapseAllGroups()
                    Me.GridView1.CollapseAllDetails()
                    Me.GridView1.ExpandAllGroups()
                    ExpandAllRows(Me.GridView1)
                    Me.GridView2.CollapseAllGroups()
                    Me.GridView2.ExpandAllGroups()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Defect packs are the finished-goods rows of this order sheet and job held in warehouse
    ''' '01C3', sorted by PACK_NO. They fill DataTable_Defect, whose PACK_NO values ValidatedSave
    ''' checks.
    ''' </summary>
    Private Sub LoadCuttingDefectDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " select PACK_NO, SIZE, ID, OD, CUST_CODE, REMAIN_QTY ACTUAL_PC, REMAIN_WT ACTUAL_WT, ST_AREA" & _
            ", COIL_DETAIL, REMARK " & _
            " from CS_FINISH_GOODS " & _
            " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO  " & _
            "  and WH_CODE = '01C3' " & _
            " order by PACK_NO "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            DataTable_Defect.Clear()
            da.Fill(DataTable_Defect)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
