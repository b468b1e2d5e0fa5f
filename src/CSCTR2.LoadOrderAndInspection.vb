' These methods fill a cutting-result form for one order sheet and job from SQL Server, sharing
' the form-level sqlconn, which most of them open and close around a single query.
' LoadJobOrderDetail fills the order and source-material fields first, because
' LoadCuttingOrderHeader copies some of those fields and then calls CheckScrap, which reads boxes
' both of them have set. genCboCUT_L fills the cut-length lists. LoadInspectionCheck uses
' IsExistLoadInspectionCheck to pick one of two stored procedures, fills DataTable4 and passes it
' to RearrangeItem. Errors are shown with MsgBox and not rethrown, so callers carry on with
' whatever fields were already set.
Imports System.Data.SqlClient

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the order, customer and material fields for one order sheet and job, then derives
    ''' scrap or return document numbers from the order sheet text box and job combo rather than
    ''' from the parameters.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim Sql As SqlCommand
        Try
            ' The connection must be closed on entry, otherwise Open throws; the exception is
            ' caught and shown, and Finally still closes the connection.
            sqlconn.Open()
            Sql = sqlconn.CreateCommand
            ' The pallet number may name a mother coil (MAT_NO), a finished-goods pack (PACK_NO)
            ' or a temporary material (TEMP_MAT_NO), so three joined selects are combined with
            ' UNION, which also drops identical rows. Cancelled orders are excluded, and style 103
            ' formats the delivery date as dd/mm/yyyy. The temporary branch takes MAT_SPEC from
            ' CS_TEMP_MATERIAL directly, with no CS_MATERIAL join.
            Sql.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
                              " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                              " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                              " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID " & _
                              " , OS.ALLOY, OS.TEMPER, OS.MAT_SPEC, OS.CONSIGN_FLAG, OS.SIZE_T " & _
                              " from " & _
                              " 	(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                              " 	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                              " 	, OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                              " 	, MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID " & _
                              " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC, MC.CONSIGN_FLAG, DBO.UTIL_GETSIZE_T(MC.SIZE) SIZE_T " & _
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
                              " 	, MS.ALLOY, MS.TEMPER, MS.MAT_SPEC, FG.CONSIGN_FLAG, DBO.UTIL_GETSIZE_T(FG.SIZE) SIZE_T " & _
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
                              " 	, MS.ALLOY, MS.TEMPER, TM.MAT_SPEC, TM.CONSIGN_FLAG, DBO.UTIL_GETSIZE_T(TM.MAT_SIZE) SIZE_T " & _
                              " 	from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS " & _
                              " 	where OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
                              " 	and OS.CANCEL_FLAG is NULL " & _
                              " 	and OS.CUST_CODE = C.CUST_CODE " & _
                              " 	and OS.JOB_TYPE = J.TYPE_ID " & _
                              " 	and TM.MAT_SPEC = MS.MAT_SPEC " & _
                              " 	and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                              " 	and OS.JOB_NO = @JOB_NO " & _
                              " 	) OS "
            Sql.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Sql.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dbReader As SqlDataReader
            dbReader = Sql.ExecuteReader()
            ' Only the first row is used; if none matches, every field keeps its previous value.
            If dbReader.Read() Then
                TbxCustCode.Text = dbReader("CUST_CODE").ToString
                TbxCustName.Text = dbReader("CUST_NAME").ToString
                TbxDeliveryTo.Text = dbReader("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = dbReader("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = dbReader("DELIVERY_TIME").ToString
                TbxJobType.Text = dbReader("JOB_TYPE").ToString
                ' The same PALLETE_NO fills the material number, the pallet number and the check
                ' material number boxes.
                TbxMatNo.Text = dbReader("PALLETE_NO").ToString
                TbxPalleteNo.Text = dbReader("PALLETE_NO").ToString
                TbxPONo.Text = dbReader("IN_NO").ToString
                TbxMatRemainQty.Text = dbReader("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = dbReader("REMAIN_WT").ToString
                TbxUseQty.Text = dbReader("USE_PC").ToString
                TbxUseWt.Text = dbReader("USE_WT").ToString
                TbxMatSpec.Text = dbReader("MAT_SPEC").ToString
                TbxMatSize.Text = dbReader("SIZE").ToString
                TbxMatTemper.Text = dbReader("TEMPER").ToString
                TbxMatAlloy.Text = dbReader("ALLOY").ToString
                TbxMatID.Text = dbReader("ID").ToString
                TbxMatOD.Text = dbReader("OD").ToString
                TbxCutL.Text = dbReader("CUT_L").ToString
                TbxUseL.Text = dbReader("USE_L").ToString
                TbxScrapTo.Text = dbReader("SCRAP_TO").ToString
                TbxEYE.Text = dbReader("EYE").ToString
                ' Only the exact text "*" ticks the box; NULL or any other value leaves it
                ' unticked.
                ChkConsignFlag.Checked = IIf(dbReader("CONSIGN_FLAG").ToString = "*", True, False)
                TbxCheckMatNo.Text = dbReader("PALLETE_NO").ToString
                TbxCheckSpec.Text = dbReader("MAT_SPEC").ToString
                tbxChkSizeT.Text = dbReader("SIZE_T").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()
        End Try


        ' This runs even when the query failed, using whatever the boxes hold. Substring(2, 7)
        ' needs at least 9 characters in the order sheet box, otherwise it throws outside the Try.
        ' Example: sheet "OS12345678" and job "01" give "RTN1234567-01". Customer "MAT" matches
        ' neither branch, so nothing is generated.
        If ChkConsignFlag.Checked = True And TbxCustCode.Text <> "MAT" Then
            TbxScrapReturnNo.Text = "RTN" & TbxOrderSheetNo.Text.Substring(2, 7) & "-" & CboJobNo.Text.Trim
            TbxScrap.Enabled = False
            TbxTop.Enabled = False
            TbxEnd.Enabled = False
        ElseIf ChkConsignFlag.Checked = False And TbxCustCode.Text <> "MAT" Then
            TbxScrap.Text = "SCR" & TbxOrderSheetNo.Text.Substring(2, 7) & "-" & CboJobNo.Text.Trim
            TbxTop.Text = "TSCR" & TbxOrderSheetNo.Text.Substring(2, 7) & "-" & CboJobNo.Text.Trim
            TbxEnd.Text = "ESCR" & TbxOrderSheetNo.Text.Substring(2, 7) & "-" & CboJobNo.Text.Trim
            TbxScrapReturnNo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the saved cutting-order row for the sheet and job into the result fields, recalculates
    ''' scrap and sets the Save and Cancel buttons according to whether a result was already
    ''' recorded.
    ''' </summary>
    Private Sub LoadCuttingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim Sql As SqlCommand
        ' The empty defaults mean that when no row is found or the query fails, the button logic
        ' after the Try does nothing.
        Dim InFlag As String = ""
        Dim UnplannedFlag As String = ""
        Dim DataFound As Boolean = False

        Try
            sqlconn.Open()
            Sql = sqlconn.CreateCommand
            Sql.CommandText = "select CUT_MACHINE, IN_FLAG, SCRAP_KG, TOPEND_KG ,ACTUAL_SCRAP , BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT " & _
                              " , CONVERT(VARCHAR(10),ACTUAL_CUT_DATE,103) ACTUAL_CUT_DATE , CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE" & _
                              " , UNPLANNED_FLAG, ISNULL(RESULT_BY, '') RESULT_BY " & _
                              " from CS_CUTTING_ORDER where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            Sql.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Sql.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dbReader As SqlDataReader
            dbReader = Sql.ExecuteReader()

            If dbReader.Read() Then
                InFlag = dbReader("IN_FLAG").ToString
                UnplannedFlag = dbReader("UNPLANNED_FLAG").ToString

                If InFlag = "*" Then
                    'pull out already saved data
                    TbxActualCutDate.Text = dbReader("ACTUAL_CUT_DATE").ToString
                Else
                    'pull out current date
                    TbxActualCutDate.Text = THDateNow()
                End If


                TbxCutMachine.Text = dbReader("CUT_MACHINE").ToString
                TbxScrapKGs.Text = dbReader("SCRAP_KG").ToString
                TbxTopEndKG.Text = dbReader("TOPEND_KG").ToString
                TbxActualScrap.Text = dbReader("ACTUAL_SCRAP").ToString
                ' These copy fields set by LoadJobOrderDetail, so that method must have run first.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text

                TbxBeforeQty.Text = dbReader("BEFORE_QTY").ToString
                TbxBeforeWt.Text = dbReader("BEFORE_WT").ToString

                ' BEFORE_QTY fills both the result before-quantity box and the material quantity
                ' box.
                TbxMatQTY.Text = dbReader("BEFORE_QTY").ToString
                TbxMatUseQTY.Text = dbReader("USE_QTY").ToString

                TbxUseQty_R.Text = dbReader("USE_QTY").ToString
                TbxUseWt_R.Text = dbReader("USE_WT").ToString
                TbxRemainQty_R.Text = dbReader("REMAIN_QTY").ToString
                TbxRemainWt_R.Text = dbReader("REMAIN_WT").ToString
                TbxResultBy.Text = dbReader("RESULT_BY").ToString

                If InFlag = "*" Then
                    BtnSave.Enabled = False
                End If

                ' The reader is closed before CheckScrap, which closes and reopens this same
                ' connection and reads TbxRemainWt_R and TbxScrapKGs set just above.
                dbReader.Close()

                CheckScrap()

                If InFlag = "*" Then
                End If

                DataFound = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' CheckScrap has already closed the connection by this point; calling Close on a
            ' closed SqlConnection does not raise an error.
            sqlconn.Close()
        End Try

        ' When a result is already saved, Save is locked. An unplanned receipt only gets a
        ' warning, while a planned one enables Cancel and shows it in red.
        If InFlag = "*" Then
            BtnSave.Enabled = False
            If UnplannedFlag = "*" Then
                MsgBox("This Job was already Received as Unplanned. Cannot Manage with this Program.")
            Else
                BtnCancel.Enabled = True
                BtnCancel.BackColor = System.Drawing.Color.Red
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True when CS_PLANNING_MESUREMENT has any row for the sheet and job typed on the
    ''' form. If the query throws, the message is shown and False is returned. The Return statements
    ''' inside Try still run Finally, so the connection is always closed afterwards.
    ''' </summary>
    Private Function IsExistLoadInspectionCheck() As Boolean
        Dim chk As Boolean = False
        Dim Sql As SqlCommand
        Try
            sqlconn.Open()
            Sql = sqlconn.CreateCommand
            Sql.CommandText = " SELECT [ORDER_SHEET_NO] " & vbCrLf & _
                              "       ,[JOB_NO] " & vbCrLf & _
                              " FROM [dbo].[CS_PLANNING_MESUREMENT] " & vbCrLf & _
                              " WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO AND [JOB_NO] = @JOBNO "
            Sql.Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
            Sql.Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim)
            Dim dbReader As SqlDataReader
            dbReader = Sql.ExecuteReader()
            If dbReader.Read() Then
                chk = True
                Return chk
            Else
                chk = False
                Return chk
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return chk
    End Function

    ''' <summary>
    ''' Fills both cut-length lists with the same CUT_L values, in the order the stored procedure
    ''' returns them, with duplicates kept.
    ''' </summary>
    Private Sub genCboCUT_L(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim Sql As SqlCommand
        Try
            sqlconn.Open()

            Sql = sqlconn.CreateCommand
            Sql.CommandType = CommandType.StoredProcedure
            Sql.CommandText = "CS_CUTTING_RESULT_LOAD_CUT_L"

            Sql.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Sql.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim dr As SqlDataReader
            dr = Sql.ExecuteReader
            ' Both lists are cleared before reading, so a failure part-way leaves them empty or
            ' partly filled.
            CboCutL.Properties.Items.Clear()
            CboCutLSheet.Properties.Items.Clear()
            While dr.Read
                CboCutL.Properties.Items.Add(dr("CUT_L").ToString)
                CboCutLSheet.Properties.Items.Add(dr("CUT_L").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads inspection data into DataTable4. Saved measurements come from the _EXIST procedure,
    ''' and the default set comes from the plain procedure. The existence check reads the form's
    ''' sheet and job boxes, not these parameters.
    ''' </summary>
    Private Sub LoadInspectionCheck(ByVal OrderSheetNo As String, ByVal JobNo As String, ByVal CutL As String)

        If IsExistLoadInspectionCheck() = True Then
            Try
                ' The adapter is given sqlconn while it is closed; SqlDataAdapter.Fill opens a
                ' closed connection itself and closes it again.
                Dim MyCommand4 As New SqlClient.SqlDataAdapter
                MyCommand4.SelectCommand = sqlconn.CreateCommand
                MyCommand4.SelectCommand.CommandType = CommandType.StoredProcedure
                MyCommand4.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_EXIST"

                MyCommand4.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                MyCommand4.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                MyCommand4.SelectCommand.Parameters.AddWithValue("@P_CUT_L", CutL)

                ' The table is cleared before Fill, so when Fill throws, RearrangeItem still
                ' receives an empty or partly filled table.
                DataTable4.Clear()
                MyCommand4.Fill(DataTable4)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' The header fields come only from the first row; the cut length typed by the user is
            ' replaced by the saved one.
            If DataTable4.Rows.Count > 0 Then
                CboCutL.Text = DataTable4.Rows(0)("CUT_L").ToString
                TbxInspectionDate.Text = DataTable4.Rows(0)("INSPECTION_DATE").ToString
                TbxMicrometer.Text = DataTable4.Rows(0)("MICROMETER").ToString
                TbxVernier.Text = DataTable4.Rows(0)("VERNIER").ToString
                TbxDialGuage.Text = DataTable4.Rows(0)("DIAL_GAUGE").ToString
                TbxOther.Text = DataTable4.Rows(0)("OTHER").ToString
                TbxInspectionUserID.Text = DataTable4.Rows(0)("INSPECTION_USER_ID").ToString
                ' These combos receive the raw cell values, which may be DBNull, rather than
                ' strings.
                cboSlitSpool.EditValue = DataTable4.Rows(0)("IS_SPOOL")
                cboSlitBurr.EditValue = DataTable4.Rows(0)("IS_BURR")
                cboSlitPackType.EditValue = DataTable4.Rows(0)("IS_PACK_TYPE")
                cboSlitPalletType.EditValue = DataTable4.Rows(0)("IS_PALLET_TYPE")
                cboSlitUnderPallet.EditValue = DataTable4.Rows(0)("IS_UNDER_PALLET")
                cboSlitEye.EditValue = DataTable4.Rows(0)("IS_EYE")
                cboSlitSpacer.EditValue = DataTable4.Rows(0)("IS_SPACER")
                cboSlitPacking.EditValue = DataTable4.Rows(0)("IS_PACKING")
                cboSlitCable.EditValue = DataTable4.Rows(0)("IS_CABLE")
                cboSlitSample.EditValue = DataTable4.Rows(0)("IS_SAMPLE")
            End If
            Call RearrangeItem(DataTable4, "ITEM")
        Else
            ' With no saved inspection, no header field is touched; only the table is refilled.
            Try
                Dim MyCommand4 As New SqlClient.SqlDataAdapter
                MyCommand4.SelectCommand = sqlconn.CreateCommand
                MyCommand4.SelectCommand.CommandType = CommandType.StoredProcedure
                MyCommand4.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION"

                MyCommand4.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                MyCommand4.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                MyCommand4.SelectCommand.Parameters.AddWithValue("@P_CUT_L", CutL)

                DataTable4.Clear()
                MyCommand4.Fill(DataTable4)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Call RearrangeItem(DataTable4, "ITEM")
        End If
    End Sub
    ''' <summary>
    ''' Recalculates scrap weight for the current pallet, depending on whether its source material
    ''' is consigned.
    ''' </summary>
    Public Sub CheckScrap()
        Dim Sql As SqlCommand
        Try
            ' The connection is closed first so that Open succeeds even when a caller left it
            ' open.
            sqlconn.Close()
            sqlconn.Open()
            Sql = sqlconn.CreateCommand
            ' Only mother coils and finished goods are searched, so a temporary-material pallet
            ' finds no row and all fields stay unchanged.
            Sql.CommandText = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo " & _
                                " UNION " & _
                                " SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "
            Sql.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)
            Dim dbReader As SqlDataReader
            dbReader = Sql.ExecuteReader()
            If dbReader.Read() Then
                ' For consigned material, scrap is the stock remaining weight minus the result
                ' remaining weight, with empty values treated as 0 and negative results floored to
                ' 0. Example: REMAIN_WT 1250.5 and result 1200 give 50.5; a result of 1300 gives
                ' -49.5, which becomes "0". Non-numeric text throws, and the error is shown by the
                ' Catch.
                If dbReader("CONSIGN_FLAG").ToString = "*" Then
                    TbxActualScrap.Enabled = True
                    TbxScrapKGs.Text = Convert.ToDecimal(IIf(dbReader("REMAIN_WT").ToString = "", 0, dbReader("REMAIN_WT").ToString)) - _
                                        Convert.ToDecimal(IIf(TbxRemainWt_R.Text.Trim() = "", 0, TbxRemainWt_R.Text.Trim()))

                    If Convert.ToDecimal(TbxScrapKGs.Text) < 0 Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' For unconsigned material, actual scrap is copied from the scrap-kilograms
                    ' box, with empty treated as 0, and the field is locked against editing.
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

End Class
