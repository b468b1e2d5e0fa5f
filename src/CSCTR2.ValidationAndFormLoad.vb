' Partial form logic for recording a cutting job result against an order sheet and job number. The
' user enters an order sheet, picks a job, and the job-change handlers reload headers, packs,
' defects, pallet, scrap and inspection data into the form. ValidatedSave gates saving: it checks
' required fields, the scrap number format, planned weight, existing NCP records and locked
' months. All methods share one form-level SqlConnection that the Load handler creates; each query
' opens it and closes it in a Finally block, so it is closed between calls.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing


Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and usually focuses
    ''' the offending control. Only the weight-over-plan check warns without blocking; every other
    ''' failing check returns False.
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
        If TbxTopEndKG.Text.Trim = "" Then
            MsgBox("Please Fill [Top End Wt] before Save.")
            TbxTopEndKG.Focus()
            Return False
        End If
        ' Rows marked Deleted are skipped because reading their items would throw; every remaining
        ' pack row must have a stock area before saving.
        If DataTable1.Rows.Count > 0 Then
            For i = 0 To DataTable1.Rows.Count - 1
                If Not DataTable1.Rows(i).RowState = DataRowState.Deleted Then
                    If DataTable1.Rows(i).Item("ST_AREA").ToString = "" Then
                        MsgBox("กรุณากรอก [STOCK AREA] ในตารางให้ครบถ้วน")
                        Return False
                    End If
                End If
            Next
        End If
        ' A scrap weight is only required when a scrap number has been entered; an empty scrap
        ' number skips this.
        If TbxScrap.Text.Trim <> "" Then
            If TbxScrapWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Wg] before Save.")
                TbxScrapWg.Focus()
                Return False
            End If
        End If
        If TbxTopEndKG.Text.Trim = "" Then
            MsgBox("Please Fill [Top End Wt] before Save.")
            TbxTopEndKG.Focus()
            Return False
        End If
        ' The three scrap return fields become mandatory only when the scrap return box is ticked.
        If ChkScrapReturn.Checked = True Then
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
        ' The scrap number must be derived exactly from the order sheet and job. For example, with
        ' order sheet OS123 and job 2 the expected value is SCR123-2. For the branch code tested
        ' here the order sheet prefix BS is replaced instead, so BS123 gives the same SCR123-2.
        If Not TbxScrap.Text = "" Then
            If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
                If TbxScrap.Text <> (TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim) Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            Else
                If TbxScrap.Text <> (TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim) Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            End If
        End If

        'Check Weight Over Plan
        Try
            ' The planned limit is USE_WT plus 5%, rounded to three decimals, with a null USE_WT
            ' treated as 0. For example, USE_WT 1000 gives MAX_WT 1050.000. Packs 900 plus defects
            ' 50 plus scrap 120 total 1070, which exceeds 1050 and triggers the warning, but the
            ' save still goes ahead.
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            cmd.CommandText = " SELECT CONVERT(DECIMAL(18, 3), ISNULL(USE_WT, 0.00)*1.05) MAX_WT FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @order_sheet_no and JOB_NO = @job_no "
            cmd.Parameters.AddWithValue("@order_sheet_no", Me.TbxOrderSheetNo.Text.Trim)
            cmd.Parameters.AddWithValue("@job_no", Me.CboJobNo.Text.Trim)
            Dim dr = cmd.ExecuteReader
            ' If no order sheet row matches, no weight check is made at all.
            If dr.Read Then
                Dim vMAX_WT As Decimal = Val(dr("MAX_WT").ToString)
                Dim vFG_WT As Decimal = 0
                Dim vDEFECT_WT As Decimal = 0
                Dim vSCRAP_WT As Decimal = 0
                'Calculate vFG_WT
                vFG_WT = GetSummaryField(Me.DataTable1, "TOTAL_WT")
                'Calculate vDEFECT_WT
                vDEFECT_WT = GetSummaryField(Me.DataTable_Defect, "WT")

                Dim vTotalWeight As Decimal = vFG_WT + vDEFECT_WT
                ' Val reads only the leading number of the text, so an empty or non-numeric scrap
                ' weight counts as 0.
                vSCRAP_WT = Val(TbxScrapKGs.Text.ToString)
                vTotalWeight += vSCRAP_WT

                If vTotalWeight <= vMAX_WT Then
                    'ok
                Else
                    MsgBox("Warning: น้ำหนักที่ผลิตได้มากกว่าน้ำหนักที่วางแผนเกิน 5 %")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        'check ว่าทำ NCP แล้ว ไม่ให้ save ซ้ำ
        Try
            ' The query counts NCP items joined through finished goods and coil detail for this
            ' order sheet and job. Any nonzero count blocks the save, because NCP has already been
            ' raised for these packs. The Return inside Try still runs the Finally, so the
            ' connection is closed.
            sqlconn.Open()
            Dim cmd1 = sqlconn.CreateCommand
            cmd1.CommandText = " SELECT COUNT(*) NCP_COUNT " & _
    " FROM CS_FINISH_GOODS FG, CS_COIL_DETAIL C, CS_NCP_ITEM N, CS_NCP_HEADER H " & _
    " WHERE FG.PACK_NO = C.PACK_NO " & _
    " AND FG.PACK_NO = N.PACK_NO " & _
    " AND N.NCP_NO = H.NCP_NO " & _
    " AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
    " AND FG.JOB_NO = @JOB_NO "
            cmd1.Parameters.AddWithValue("@order_sheet_no", Me.TbxOrderSheetNo.Text.Trim)
            cmd1.Parameters.AddWithValue("@job_no", Me.CboJobNo.Text.Trim)

            Dim dr1 = cmd1.ExecuteReader
            If dr1.Read Then
                Dim vNcpCount As Integer = CInt(Val(dr1("NCP_COUNT").ToString))
                If vNcpCount <> 0 Then
                    MsgBox("ทำ NCP แล้ว ไม่สามารถบันทึกซ้ำได้")
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'ifcutdate locked return false
        Dim vYear As String
        Dim vMonth As String
        ' The actual cut date text is read by position: characters 7-10 give the year and
        ' characters 4-5 give the month, which assumes a dd/MM/yyyy layout. Val removes leading
        ' zeros, so a month of 03 is passed as "3".
        vYear = (Val(Mid(TbxActualCutDate.Text, 7, 4))).ToString
        vMonth = Val(Mid(TbxActualCutDate.Text, 4, 2)).ToString
        If DateFunction.IsYearMonthLocked(vYear, vMonth) Then
            MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Inspection can only be saved when the inspection table has at least one row.
    ''' </summary>
    Private Function ValidatedSaveInspection() As Boolean
        If DataTable4.Rows.Count = 0 Then
            MsgBox("There are no Inspection For This Job. Unable to Save Inspection.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies the pallet, PO and usage values into the result fields and works out what remains as
    ''' before minus use. For example, a before quantity of 10 and a use of 4 gives 6. Val makes
    ''' empty fields count as 0.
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

    ''' <summary>
    ''' Sets the check label, the re-check box and the Save and Submit buttons from whether this
    ''' material was scanned for this order sheet and job. Callers use these side effects rather
    ''' than the return value.
    ''' </summary>
    Private Function CuttingMatCheck() As Boolean
        Dim vResult As Boolean = False
        If Not TbxMatNo.Text.Trim = "" Then
            Try
                sqlconn.Open()
                Dim cmd = sqlconn.CreateCommand
                ' The scalar subquery takes in_flag from the cutting order; it must return at most
                ' one row, or SQL Server raises an error, which is caught below.
                cmd.CommandText = " select mat_no, " & _
                                         "(select in_flag from cs_cutting_order where order_sheet_no = @order_sheet_no and job_no = @job_no) in_flag " & _
                                          " from cs_cutting_mat_checked " & _
                                          " where mat_no = @matno " & _
                                          " and planning_no = @order_sheet_no " & _
                                          " and job_no = @job_no "

                cmd.Parameters.AddWithValue("@matno", Me.TbxMatNo.Text.Trim)
                cmd.Parameters.AddWithValue("@order_sheet_no", Me.TbxOrderSheetNo.Text.Trim)
                cmd.Parameters.AddWithValue("@job_no", Me.CboJobNo.Text.Trim)

                Dim dr = cmd.ExecuteReader
                If dr.Read Then
                    'Mat no checked
                    Me.lblCuttingMatCheckResult.Text = "OK"
                    Me.lblCuttingMatCheckResult.BackColor = Drawing.Color.Green

                    Me.TbxMatNoCheck.Visible = False
                    ' When the cutting order's in_flag is "*", the material passes the check but
                    ' both buttons stay disabled, so the job cannot be saved or submitted again.
                    If dr("in_flag").ToString = "*" Then
                        Me.BtnSubmit.Enabled = False
                        Me.BtnSave.Enabled = False
                    Else
                        Me.BtnSubmit.Enabled = True
                        Me.BtnSave.Enabled = True
                    End If
                Else
                    'this mat no may be outsourced cutting
                    'or may be treated mat no
                    'so do not check
                    If Me.TbxMatNo.Text.StartsWith("TM", StringComparison.Ordinal) Or Me.TbxCutMachine.Text = "OUTSOURCE" Then
                        Me.lblCuttingMatCheckResult.Text = "OK"
                        Me.lblCuttingMatCheckResult.BackColor = Drawing.Color.Green

                        Me.TbxMatNoCheck.Visible = False

                        Me.BtnSubmit.Enabled = True
                        Me.BtnSave.Enabled = True
                    Else
                        Me.lblCuttingMatCheckResult.Text = "NOT OK"
                        Me.lblCuttingMatCheckResult.BackColor = Drawing.Color.Red

                        Me.TbxMatNoCheck.Focus()
                        Me.TbxMatNoCheck.Visible = True

                        Me.BtnSubmit.Enabled = False
                        Me.BtnSave.Enabled = False
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            ' An empty material number clears the result and disables saving until a material is
            ' loaded.
            Me.lblCuttingMatCheckResult.Text = ""
            Me.lblCuttingMatCheckResult.BackColor = Drawing.Color.Transparent

            Me.TbxMatNoCheck.Visible = False

            Me.BtnSubmit.Enabled = False
            Me.BtnSave.Enabled = False
        End If

    End Function


    Private Sub CSCTR2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form re-enables its entry on the main menu.
        My.Forms.MainMenu1.NavCSCTR2.Enabled = True
    End Sub

    Private Sub CSCTR2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared connection is created here, so every other database method on this form
        ' depends on Load having run first.
        sqlconn = New System.Data.SqlClient.SqlConnection(GetSqlConnString())
        Try
            sqlconn.Open()

            Dim cmd = sqlconn.CreateCommand
            cmd.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim dr = cmd.ExecuteReader
            ' Each stock area code is added to both area editors, so the two stay in the same
            ' order.
            Do While dr.Read
                ResST_AREA.Items.Add(dr("ST_AREA").ToString)
                ResST_AREA2.Items.Add(dr("ST_AREA").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()

            Dim cmd = sqlconn.CreateCommand
            cmd.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"
            Dim dr = cmd.ExecuteReader
            ' Warehouse codes fill both warehouse editors in the same way.
            Do While dr.Read
                ResWH_CODE.Items.Add(dr("WH_CODE").ToString)
                ResWH_CODE2.Items.Add(dr("WH_CODE").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Call ClearControl()
        Call ClearControlCheckMC()
    End Sub
    Private Sub TbxOrderSheetNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxOrderSheetNo.KeyDown
        ' Only Enter triggers the lookup. It first wipes the job, pack type and all loaded detail
        ' so nothing from a previous order sheet stays visible.
        If e.KeyCode = Keys.Enter Then
            Call ClearControl()
            Call ClearControlCheckMC()
            CboJobNo.Text = ""
            CboJobNo.Properties.Items.Clear()
            CboPackType.Properties.Items.Clear()
            If TbxOrderSheetNo.Text.Trim = "" Then
                TbxOrderSheetNo.Text = ""
                Exit Sub
            End If
            Dim vResult As Boolean = False
            Try
                sqlconn.Open()
                Dim cmd = sqlconn.CreateCommand
                cmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)

                Dim dr = cmd.ExecuteReader
                ' The text is replaced with the value stored in the database. An Exit Sub on not
                ' found still runs the Finally that closes the connection, and skips the job list.
                If dr.Read Then
                    TbxOrderSheetNo.Text = dr("ORDER_SHEET_NO").ToString
                Else
                    MsgBox("This [Order Sheet No.]not Found.")
                    TbxOrderSheetNo.Focus()
                    Exit Sub
                End If
                vResult = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The job list is built only after the order sheet was found without an error.
            If vResult Then
                Call GenJobNoList(TbxOrderSheetNo.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The reload order matters. TbxMatNo is read by CuttingMatCheck and LoadPalleteDetail after
    ''' the loaders above them have run, so those calls must stay below them.
    ''' </summary>
    Private Sub CboJobNo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.EditValueChanged
        Call ClearControl()
        Call ClearControlCheckMC()
        If CboJobNo.Text = "" Then Exit Sub
        Call LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadPackType(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        Call LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadCuttingPackDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call CuttingMatCheck()
        Call LoadPalleteDetail(TbxMatNo.Text.Trim)

        Call LoadScrapDetail()
        Call LoadIsInspectionCustomer()
        Call LoadCheckMCDetail()
        Call LoadKnifeSettingDetail()
        ' Cutting jobs hide one inspection tab and load the check sheet. Other job types hide the
        ' other tab, fill the cut length list, then load inspection for its current text.
        If TbxJobType.Text.ToUpper = "CUT" Then 'Cutting 
            XtraTabPage7.PageVisible = False
            Call LoadInspectionCheckSheet(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Else
            XtraTabPage8.PageVisible = False
            Call genCboCUT_L(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            Call LoadInspectionCheck(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CboCutL.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the job box repeats the reload. Unlike the change handler, it sets both tabs'
    ''' visibility explicitly and skips inspection loading for OUTSOURCE machines. It does not
    ''' reload customer inspection or knife settings.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        Call ClearControl()
        Call ClearControlCheckMC()
        If CboJobNo.Text = "" Then Exit Sub
        Call LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadPackType(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        Call LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadCuttingPackDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Call CuttingMatCheck()
        Call LoadPalleteDetail(TbxMatNo.Text.Trim)
        Call LoadScrapDetail()
        Call LoadCheckMCDetail()
        If TbxJobType.Text.ToUpper = "CUT" Then 'Cutting 
            XtraTabPage7.PageVisible = False
            XtraTabPage8.PageVisible = True
            If TbxCutMachine.Text.Trim <> "OUTSOURCE" Then
                Call LoadInspectionCheckSheet(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            End If
        Else
            XtraTabPage7.PageVisible = True
            XtraTabPage8.PageVisible = False
            Call genCboCUT_L(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            If TbxCutMachine.Text.Trim <> "OUTSOURCE" Then
                Call LoadInspectionCheck(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CboCutL.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks the pallet number up as a mother coil or a finished goods pack and picks a scrap rule
    ''' from its consignment flag.
    ''' </summary>
    Sub CalScrap()
        Try
            ' The connection is closed first so that Open does not throw if it was left open.
            sqlconn.Close()
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            cmd.CommandText = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo  UNION  SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "
            cmd.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)
            Dim rd As SqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                ' For consigned stock the scrap weight is taken from the scrap return weight and
                ' clamped at 0. Convert.ToDecimal throws on empty or non-numeric text, and the
                ' Catch shows that as a message.
                If (rd("CONSIGN_FLAG").ToString = "*") Then
                    TbxScrapKGs.Text = TbxScrapReturnWg.Text
                    If (Convert.ToDecimal(TbxScrapKGs.Text) < 0) Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' For non-consigned stock the actual scrap is copied from the scrap weight,
                    ' with empty text treated as 0, and the field is locked.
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
