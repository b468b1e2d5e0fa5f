' Handles editing and re-saving a job on an order sheet. BtnReverse_Click checks whether the
' focused job can still change, then enters edit mode. It puts the job's used quantity and weight
' back onto the material fields of the selected job-type panel and reloads that panel's result
' items. BtnUpdateRow_Click then removes the job through a stored procedure inside a transaction.
' It passes that open transaction to the Add routine for the job type, which saves the job again
' under the same JOB_NO. The shared sqlconn is opened and closed around each step, except during
' an update, where it stays open from the remove to the add. A slit width-ratio handler and a
' delivery-only material lookup, which fills the customer PO combo for the material's spec,
' complete the file.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports DataMatrix.net
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites the focused job: the stored procedure removes the old job, then the matching Add
    ''' routine saves it again under the same JOB_NO. The remove and the add run in one
    ''' transaction, which the Add routine commits, so a failed add keeps the old job.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' The focused row supplies the pallet, use values and JOB_NO below, so nothing can run
        ' without one.
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then Exit Sub

        ' The entered job data must pass the same checks as a new job before the old one is
        ' removed.
        If Not ValidatedAddJob() Then Exit Sub

        Dim removeFailMessage As String = ""
        ' IsJobRemovable fills removeFailMessage with the reason shown to the user.
        If Not IsJobRemovable(removeFailMessage) Then MsgBox("This Job Cannot Remove. (" & removeFailMessage & ")") : Exit Sub

        Dim JOB_NO As Integer

        ' PalNo starts as DBNull, and UseQty and UseWt start at 0. Types other than 1, 2 and 3
        ' therefore send the procedure a database null pallet and zero usage.
        Dim PalNo As Object = DBNull.Value
        Dim UseQty As Integer = 0
        Dim UseWt As Decimal = 0
        JOB_NO = 0

        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            ' Only the types routed below to AddSlitJob, AddCutJob and AddPackJob send the row's
            ' pallet and usage to the remove.
            If CboJobType.SelectedValue = "1" Or CboJobType.SelectedValue = "2" Or CboJobType.SelectedValue = "3" Then
                ' Val reads the leading number of the text, so an empty cell or one converted from
                ' DBNull gives 0.
                PalNo = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("PALLETE_NO").ToString
                UseQty = Val(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("USE_PC").ToString)
                UseWt = Val(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("USE_WT").ToString)
            End If
            ' JOB_NO is taken from the grid row and reused by the Add routine, so the job keeps
            ' its number; CInt needs the cell to hold a number.
            JOB_NO = CInt(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("JOB_NO").ToString)

            Dim pass As Boolean = False
            Dim sqltrans As SqlClient.SqlTransaction = Nothing
            Try
                ' The transaction begun here is passed to the Add routine rather than committed in
                ' this block.
                sqlconn.Open()
                sqltrans = sqlconn.BeginTransaction
                Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcomm.Connection = sqlconn
                sqlcomm.Transaction = sqltrans

                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CS_ORDER_SHEET_REMOVE]"

                ' The remove is keyed by the order-sheet and job-number text boxes, while the add
                ' uses JOB_NO from the grid row.
                sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_JOB_NO", TbxJobNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_PALLETE_NO", PalNo)
                sqlcomm.Parameters.AddWithValue("@p_USE_QTY", UseQty)
                sqlcomm.Parameters.AddWithValue("@p_USE_WT", UseWt)
                sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                sqlcomm.ExecuteNonQuery()
                ' pass tells the Finally block to keep the connection and its pending transaction
                ' open for the add.
                pass = True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' Finally still runs on this exit, and closing the connection discards the
                ' uncommitted remove.
                Exit Sub
            Finally
                ' The connection stays open after the remove, its transaction pending for the add.
                If Not pass Then sqlconn.Close()
            End Try

            ' Only the Add result decides whether the grid reloads, because pass is overwritten
            ' here. The Add routine commits the remove with its own rows, or closes the connection
            ' and so drops both.
            If CboJobType.SelectedValue.ToString = "1" Then
                pass = AddSlitJob(JOB_NO, sqltrans)
            ElseIf CboJobType.SelectedValue.ToString = "2" Then
                pass = AddCutJob(JOB_NO, sqltrans)
            ElseIf CboJobType.SelectedValue.ToString = "3" Then
                pass = AddPackJob(JOB_NO, sqltrans)
            ElseIf CboJobType.SelectedValue.ToString = "6" Then
                pass = AddRerollJob(JOB_NO, sqltrans)
            ElseIf CboJobType.SelectedValue.ToString = "9" Then
                pass = AddDeliDateJob(JOB_NO, sqltrans)
            End If
            ' A job type with no Add routine here is not removed: closing drops the pending remove.
            sqlconn.Close()

            ' The grid is reloaded from the database only when the add reported success.
            If pass Then
                LoadOrderJob(TbxORDER_SHEET_NO.Text.Trim)
            End If
            GridControl1.Focus()

            ' These settings end the edit mode entered by BtnReverse_Click: update and reverse are
            ' hidden, add is disabled and delete is enabled.
            BtnUpdateRow.Visible = False
            BtnReverse.Visible = False

            BtnAdd.Enabled = False
            BtnDel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode for the focused job, but only when no live cutting or packing order exists
    ''' for it and IsJobRemovable allows it. It then reverses the job's usage on the current panel
    ''' so the job can be recalculated.
    ''' </summary>
    Private Sub BtnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReverse.Click
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then Exit Sub

        Try
            sqlconn.Open()
            Dim sqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The union returns a row naming CUTTING or PACKING when either table has an order
            ' with a null CANCEL_FLAG for this sheet and job. Any such row blocks editing.
            sqlComm.CommandText = " select 'CUTTING' FOUND" _
             & " from CS_CUTTING_ORDER where CANCEL_FLAG is null" _
             & " and ORDER_SHEET_NO = @ORDER_SHEET_NO " _
             & " and JOB_NO = @JOB_NO " _
             & " union " _
             & " select 'PACKING' FOUND" _
             & " from CS_PACKING_ORDER where CANCEL_FLAG is null" _
             & " and ORDER_SHEET_NO = @ORDER_SHEET_NO " _
             & " and JOB_NO = @JOB_NO "
            sqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
            sqlComm.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)

            Dim sqlDReader As SqlClient.SqlDataReader = sqlComm.ExecuteReader

            If sqlDReader.Read Then
                MsgBox("This Job was already Issued " & sqlDReader("FOUND").ToString & ". Cannot EDIT or REMOVE.")
                ' Exiting inside Try still runs Finally, so the connection is closed.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        Dim removeFailMessage As String = ""
        ' On refusal, reverse is hidden and the panel is left as it was.
        If Not IsJobRemovable(removeFailMessage) Then
            MsgBox("This Job Cannot Edit. (" & removeFailMessage & ")")
            GridControl1.Focus()
            BtnReverse.Visible = False
            Exit Sub
        End If

        ' While editing, add and delete stay disabled, and update is the only way back.
        BtnUpdateRow.Visible = True
        BtnReverse.Visible = False

        BtnAdd.Enabled = False
        BtnDel.Enabled = False

        Dim MAT_WT As Decimal = 0
        Try
            sqlconn.Open()
            Dim sqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Selects temp material rows for this job whose TEMP_MAT_NO is not referenced by its
            ' slit, cut or reroll items. Only the first row's REMAIN_WT is read; with no rows,
            ' MAT_WT stays 0.
            sqlComm.CommandText = " select TM.TEMP_MAT_NO, TM.REMAIN_QTY, TM.REMAIN_WT" _
                                & " from CS_TEMP_MATERIAL TM" _
                                & " where ORDER_SHEET_NO = @p_ORDER_SHEET_NO" _
                                & " and JOB_NO = @p_JOB_NO" _
                                & "    and TM.TEMP_MAT_NO     not in (select TEMP_MAT_NO from CS_ORDER_SHEET_SLIT_ITEM  " _
                                & " 	  where TEMP_MAT_NO is not null and ORDER_SHEET_NO = @p_ORDER_SHEET_NO and JOB_NO = @p_JOB_NO " _
                                & " 	  UNION " _
                                & " 	  select TEMP_MAT_NO from CS_ORDER_SHEET_CUT_ITEM " _
                                & " 	  where TEMP_MAT_NO is not null and ORDER_SHEET_NO = @p_ORDER_SHEET_NO and JOB_NO = @p_JOB_NO " _
                                & " 	  UNION " _
                                & " 	  select TEMP_MAT_NO from CS_ORDER_SHEET_REROLL_ITEM " _
                                & " 	  where TEMP_MAT_NO is not null and ORDER_SHEET_NO = @p_ORDER_SHEET_NO and JOB_NO = @p_JOB_NO " _
                                & " 	) "
            sqlComm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_JOB_NO", TbxJobNo.Text.Trim)
            Dim dReader As SqlClient.SqlDataReader = sqlComm.ExecuteReader

            If dReader.Read Then
                MAT_WT = Val(dReader("REMAIN_WT").ToString)
            End If
        Catch ex As Exception
            ' A query error is shown but does not stop the reversal; MAT_WT then stays 0.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        Dim UseQty As Integer = 0
        Dim UseWt As Decimal = 0

        ' UseWt starts as the leftover temp weight, and each branch adds its panel's use weight to
        ' it.
        UseWt = UseWt + MAT_WT

        Dim MatRemainQty As Decimal
        If CboJobType.SelectedValue.ToString = "1" Then

            UseQty = Val(Slit_TbxUseQty.Text.Trim)
            UseWt = UseWt + Val(Slit_TbxUseWt.Text.Trim)

            Slit_TbxMatRemainQty.Text = Val(Slit_TbxMatRemainQty.Text.Trim) + UseQty
            Slit_TbxMatRemainWt.Text = Val(Slit_TbxMatRemainWt.Text.Trim) + UseWt

            Slit_TbxUseWt.Text = Val(Slit_TbxUseWt.Text.Trim) + MAT_WT

            ClearSlitJob_MaterialResult()

            ' MatRemainQty holds weight per piece, which is remain wt ÷ remain qty (510 ÷ 5 = 102
            ' in the example above), or 0 when the quantity is 0.
            MatRemainQty = IIf(Val(Slit_TbxMatRemainQty.EditValue) = 0, 0, Val(Slit_TbxMatRemainWt.EditValue) / Val(Slit_TbxMatRemainQty.EditValue))

            Dim dRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            Dim CoilL As Decimal
            ' CoilL is derived from the pallet and the per-piece weight, then given to the result
            ' items and the use-length box.
            CoilL = CoilLength(Slit_TbxPalleteNoSearch.Text.Trim, MatRemainQty)

            If Slit_TbxMatRemainQty.Text.Trim = "" Or Val(Slit_TbxMatRemainQty.EditValue) = 0 Then
                Slit_TbxUseWt.EditValue = 0
            Else
                Slit_TbxUseWt.Text = CDec(Val(Slit_TbxUseQty.Text.Trim) * Val(Slit_TbxMatRemainWt.Text.Trim) / Val(Slit_TbxMatRemainQty.Text.Trim)).ToString("0.000")
            End If

            ' The five result items get the same row, table and material values and differ only in
            ' the slot number passed first.
            SlitResultItem1.LoadData(1, dRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), MatRemainQty, CoilL)
            SlitResultItem2.LoadData(2, dRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), MatRemainQty, CoilL)
            SlitResultItem3.LoadData(3, dRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), MatRemainQty, CoilL)
            SlitResultItem4.LoadData(4, dRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), MatRemainQty, CoilL)
            SlitResultItem5.LoadData(5, dRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), MatRemainQty, CoilL)

            ' Total use length comes from the grid row, while the use length for this coil is
            ' CoilL.
            Slit_TbxTotalUseL.EditValue = GridView1.GetFocusedRowCellValue("USE_L")
            Slit_TbxUseL.EditValue = CoilL

            ' The gain weights are recalculated from the freshly loaded slit items.
            SlitResultItem_GainWtChanged()

        ElseIf CboJobType.SelectedValue.ToString = "2" Then

            UseQty = Val(Cut_TbxUseQty.Text.Trim)
            UseWt = UseWt + Val(Cut_TbxUseWt.Text.Trim)

            Cut_TbxMatRemainQty.Text = Val(Cut_TbxMatRemainQty.Text.Trim) + UseQty
            Cut_TbxMatRemainWt.Text = Val(Cut_TbxMatRemainWt.Text.Trim) + UseWt

            Cut_TbxUseWt.Text = Val(Cut_TbxUseWt.Text.Trim) + MAT_WT

            ClearCutJob_MaterialResult()

            MatRemainQty = IIf(Val(Cut_TbxMatRemainQty.EditValue) = 0, 0, Val(Cut_TbxMatRemainWt.EditValue) / Val(Cut_TbxMatRemainQty.EditValue))

            Dim dRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            Dim CoilL As Decimal
            CoilL = CoilLength(Cut_TbxPalleteNo.Text.Trim, MatRemainQty)

            If Cut_TbxMatRemainQty.Text.Trim = "" Or Val(Cut_TbxMatRemainQty.EditValue) = 0 Then
                Cut_TbxUseWt.EditValue = 0
            Else
                Cut_TbxUseWt.Text = CDec(Val(Cut_TbxUseQty.Text.Trim) * Val(Cut_TbxMatRemainWt.Text.Trim) / Val(Cut_TbxMatRemainQty.Text.Trim)).ToString("0.000")
            End If

            ' The three cut items differ only in slot number, and CoilL is passed in two argument
            ' positions.
            CutResultItem1.LoadData(1, dRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, CoilL, Val(Cut_TbxUseQty.Text.Trim), CoilL)
            CutResultItem2.LoadData(2, dRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, CoilL, Val(Cut_TbxUseQty.Text.Trim), CoilL)
            CutResultItem3.LoadData(3, dRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, CoilL, Val(Cut_TbxUseQty.Text.Trim), CoilL)

            ' Rows.Find searches DataTableCutItem's primary key with the values sheet, job and
            ' "1", in that order, and returns item 1's cut sizes.
            Dim cutRow As DataRow = DataTableCutItem.Rows.Find(New Object() {dRow("ORDER_SHEET_NO"), dRow("JOB_NO"), "1"})

            Cut_SpnCutW.EditValue = cutRow("CUT_W").ToString
            Cut_SpnCutL.EditValue = cutRow("CUT_L").ToString


            ' For a size whose length part is COIL, the cut width and length controls are hidden;
            ' otherwise they are shown.
            If GetLength(Cut_TbxMatSize.Text.Trim) = "COIL" Then
                Cut_LblCutW.Visible = False
                Cut_LblCutL.Visible = False
                Cut_SpnCutW.Visible = False
                Cut_SpnCutL.Visible = False
            Else
                Cut_LblCutW.Visible = True
                Cut_LblCutL.Visible = True
                Cut_SpnCutW.Visible = True
                Cut_SpnCutL.Visible = True
            End If


        ElseIf CboJobType.SelectedValue.ToString = "3" Then

            ' The pack branch only returns quantity and weight to the remain fields; it adds no
            ' MAT_WT to use weight and reloads no result items.
            UseQty = Val(Pack_TbxUseQty.Text.Trim)
            UseWt = UseWt + Val(Pack_TbxUseWt.Text.Trim)

            Pack_TbxMatRemainQty.Text = Val(Pack_TbxMatRemainQty.Text.Trim) + UseQty
            Pack_TbxMatRemainWt.Text = Val(Pack_TbxMatRemainWt.Text.Trim) + UseWt

        ElseIf CboJobType.SelectedValue.ToString = "6" Then

            ' Reroll follows the slit steps with three result items, but with no clear call first.
            UseQty = Val(Reroll_TbxUseQty.Text.Trim)
            UseWt = UseWt + Val(Reroll_TbxUseWt.Text.Trim)

            Reroll_TbxMatRemainQty.Text = Val(Reroll_TbxMatRemainQty.Text.Trim) + UseQty
            Reroll_TbxMatRemainWt.Text = Val(Reroll_TbxMatRemainWt.Text.Trim) + UseWt

            Reroll_TbxUseWt.Text = Val(Reroll_TbxUseWt.Text.Trim) + MAT_WT


            MatRemainQty = IIf(Val(Reroll_TbxMatRemainQty.EditValue) = 0, 0, Val(Reroll_TbxMatRemainWt.EditValue) / Val(Reroll_TbxMatRemainQty.EditValue))

            Dim dRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            Dim CoilL As Decimal
            CoilL = CoilLength(Reroll_TbxPalleteNo.Text.Trim, MatRemainQty)

            If Reroll_TbxMatRemainQty.Text.Trim = "" Or Val(Reroll_TbxMatRemainQty.EditValue) = 0 Then
                Reroll_TbxUseWt.EditValue = 0
            Else
                Reroll_TbxUseWt.Text = CDec(Val(Reroll_TbxUseQty.Text.Trim) * Val(Reroll_TbxMatRemainWt.Text.Trim) / Val(Reroll_TbxMatRemainQty.Text.Trim)).ToString("0.000")
            End If

            RerollResultItem1.LoadData(1, dRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, CoilL, CoilL)
            RerollResultItem2.LoadData(2, dRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, CoilL, CoilL)
            RerollResultItem3.LoadData(3, dRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, CoilL, CoilL)

        End If

    End Sub

    ''' <summary>
    ''' The ratio is 100 ÷ total width × use width to two decimals; a total of 1250 and a use of
    ''' 1000 give 80.00. An empty or "0" total skips the update, and an empty use width counts as 0.
    ''' </summary>
    Private Sub Slit_TbxUseWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slit_TbxUseWidth.TextChanged
        If (Slit_TbxTotalWidth.Text.Trim <> "") And (Slit_TbxTotalWidth.Text.Trim <> "0") Then
            Slit_tbxWidthRatio.Text = Format(Val(100 / CDbl(Slit_TbxTotalWidth.Text.Trim) * If(Slit_TbxUseWidth.Text.Trim = "", 0, CDbl(Slit_TbxUseWidth.Text.Trim))), "0.00")
        End If
    End Sub

    Private Sub DeliOnly_TbxSearchMatFG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliOnly_TbxSearchMatFG.Leave
        ClearDeliOnly_MaterialUse()

        ' The already-used check runs before the empty-text check, after the use fields have been
        ' cleared.
        If IsOutMat(DeliOnly_TbxSearchMatFG.Text) Then
            MessageBox.Show("Material is already used")
            Exit Sub
        End If

        If DeliOnly_TbxSearchMatFG.Text.Trim = "" Then Exit Sub

        ' Material details load before the PO query, which filters on DeliOnly_TbxMatSpec.
        GetMaterialDetail(DeliOnly_TbxSearchMatFG.Text.Trim, "4")

        ClearDeliOnlyJob_MaterialResult()

        Try
            Dim sqlda As New SqlClient.SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' Returns open POs (null cancel and close flags) that have at least one item with this
            ' material spec. DISTINCT keeps one row per PO, and style 103 formats dates as
            ' dd/mm/yyyy. The WHERE test on POI makes the LEFT JOIN act as an inner join.
            sqlda.SelectCommand.CommandText = " select DISTINCT PO.CUST_PO_NO, PO.CUST_CODE, convert(varchar(30),PO.ORDER_DATE,103) ORDER_DATE" _
                & "   	, convert(varchar(30),PO.DUE_DATE,103) DUE_DATE, PO.PLACE_DELEVERY" _
                & "   from CS_CUST_PO PO LEFT JOIN CS_CUST_PO_ITEM POI" _
                & " ON PO.CUST_PO_NO = POI.CUST_PO_NO " _
                & " where PO.CANCEL_FLAG is NULL AND PO.CLOSE_FLAG IS NULL  " _
                & " AND POI.MAT_SPEC = @MAT_SPEC " _
                & " "
            sqlda.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", DeliOnly_TbxMatSpec.Text.Trim)

            ' The table is cleared so that only this spec's POs reach the combo.
            DataTable_CustPoNo.Clear()

            sqlda.Fill(DataTable_CustPoNo)

            ' The PO combo is rebuilt from the refilled DataTable_CustPoNo.
            GenCustPoNoCbo(DeliOnly_CboPoNo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
