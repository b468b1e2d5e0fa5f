' Loads one order sheet's jobs and their slit, cut, delivery-date and reroll item rows from SQL
' Server into the form's DataTables, then copies the focused grid job into the editing controls
' for its job type. It also has two lookups that test a material number's "*" flags. LoadOrderJob
' must run before LoadDetailFromGrid, which reads DataTable_OrderJob by grid index and calls
' Rows.Find on the cut and delivery-date tables. The adapters leave connection handling to Fill,
' while IsOutMat and IsInMat open and close the shared sqlconn themselves.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False when the order has no matching job row or any query fails; True means the job
    ''' table and the four item tables were filled.
    ''' </summary>
    Private Function LoadOrderJob(ByVal OrderNo As String) As Boolean
        Dim Success As Boolean = True
        Try
            ' Clears every table in DataSet1, so any of the filled tables held there do not keep
            ' rows from the previous order next to the new ones.
            DataSet1.Clear()

            Dim Adp_OrderJob As New SqlDataAdapter
            Adp_OrderJob.SelectCommand = sqlconn.CreateCommand
            ' Style 103 formats the date as dd/mm/yyyy text. It comes before OS.*, so this text
            ' column gets the DELIVERY_DATE name. The implicit inner joins keep a job only when
            ' its job, sale and delivery type ids and its customer all match lookup rows. Casting
            ' JOB_NO to INT sorts numerically, so job 2 comes before job 10.
            Adp_OrderJob.SelectCommand.CommandText = " select convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.*" & _
                                                    ", J.JOB_TYPE JOB_TYPE_NAME, S.SALE_TYPE SALE_TYPE_NAME, D.DELIVERY_TYPE DELIVERY_TYPE_NAME " & _
                                                    "  , C.CUST_NAME, C.CUST_CODE DEBIT_TO, C.CREDIT " & _
                                                    " from CS_ORDER_SHEET OS, CS_JOB_TYPE J, CS_SALE_TYPE S, CS_DELIVERY_TYPE D, CS_CUSTOMER C " & _
                                                    " where OS.JOB_TYPE = J.TYPE_ID and OS.SALE_TYPE = S.TYPE_ID AND OS.DELIVERY_TYPE = D.TYPE_ID AND OS.CUST_CODE = C.CUST_CODE  " & _
                                                    " and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                                    " order by CONVERT(INT,OS.JOB_NO) "
            ' The order number is sent as a parameter rather than spliced into the SQL; each item
            ' query below does the same.
            Adp_OrderJob.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderNo)
            ' Delete stays disabled until LoadDetailFromGrid loads a job and enables it again.
            BtnDel.Enabled = False

            Adp_OrderJob.Fill(DataTable_OrderJob)

            ' With no job rows the method returns early, and none of the four item queries run.
            If DataTable_OrderJob.Rows.Count = 0 Then
                Return False
            End If

            Dim Adp_SlitItem As New SqlDataAdapter
            Adp_SlitItem.SelectCommand = sqlconn.CreateCommand
            Adp_SlitItem.SelectCommand.CommandText = " SELECT * FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO"
            Adp_SlitItem.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderNo)
            ' Every item table is filtered only by order sheet number, so it holds the items of
            ' all jobs on the sheet. LoadDetailFromGrid and the result panels pick out the current
            ' job.
            Adp_SlitItem.Fill(DataTableSlitItem)

            Dim Adp_CutItem As New SqlDataAdapter
            Adp_CutItem.SelectCommand = sqlconn.CreateCommand
            Adp_CutItem.SelectCommand.CommandText = " SELECT * FROM CS_ORDER_SHEET_CUT_ITEM WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO"
            Adp_CutItem.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderNo)
            Adp_CutItem.Fill(DataTableCutItem)

            Dim Adp_DeliDateItem As New SqlDataAdapter
            Adp_DeliDateItem.SelectCommand = sqlconn.CreateCommand
            ' DELI_DATE is also turned into dd/mm/yyyy text. The vbTab only adds whitespace inside
            ' the SQL.
            Adp_DeliDateItem.SelectCommand.CommandText = " SELECT ORDER_SHEET_NO, JOB_NO, FROM_JOB_NO, FROM_ITEM_NO, CUST_PO_NO, PART_CODE  " & vbTab & _
                                                         ", SIZE, GAIN_QTY, DELI_QTY, convert(varchar(30),DELI_DATE,103) DELI_DATE " & _
                                                         " FROM CS_ORDER_SHEET_DELIDATE_ITEM  " & _
                                                         " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO "
            Adp_DeliDateItem.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderNo)
            Adp_DeliDateItem.Fill(DataTableDeliDateItem)

            Dim Adp_RerollItem As New SqlDataAdapter
            Adp_RerollItem.SelectCommand = sqlconn.CreateCommand
            Adp_RerollItem.SelectCommand.CommandText = " SELECT * FROM CS_ORDER_SHEET_REROLL_ITEM WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO"
            Adp_RerollItem.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderNo)
            Adp_RerollItem.Fill(DataTableRerollItem)

        Catch ex As Exception
            ' Any failure is shown to the user and reported as False. Tables filled before the
            ' failing query keep their rows.
            MsgBox(ex.Message)
            Success = False
        End Try
        Return Success
    End Function

    ''' <summary>
    ''' Starts from ClearControl, then fills the header fields and one job-type section from the
    ''' focused grid row. The sale detail is loaded using the order number already in
    ''' TbxORDER_SHEET_NO. A DBNull cell's ToString gives an empty string.
    ''' </summary>
    Private Sub LoadDetailFromGrid()
        ClearControl()

        TbxOrderCustCode.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
        TbxOrderCustName.Text = GridView1.GetFocusedRowCellValue("CUST_NAME").ToString
        TbxJobNo.Text = GridView1.GetFocusedRowCellValue("JOB_NO").ToString
        TbxOrderRefNo.Text = GridView1.GetFocusedRowCellValue("ORDER_REF_NO").ToString
        CboJobType.SelectedValue = GridView1.GetFocusedRowCellValue("JOB_TYPE").ToString
        CboSaleType.SelectedValue = GridView1.GetFocusedRowCellValue("SALE_TYPE").ToString
        CboDeliveryType.SelectedValue = GridView1.GetFocusedRowCellValue("DELIVERY_TYPE").ToString
        TbxDebitTo.Text = GridView1.GetFocusedRowCellValue("DEBIT_TO").ToString
        TbxHandTo.Text = GridView1.GetFocusedRowCellValue("HAND_TO").ToString
        TbxCredit.Text = GridView1.GetFocusedRowCellValue("CREDIT").ToString

        ' The raw cell value is assigned without ToString, so the lookup editor gets the value in
        ' its original type.
        LueDeliveryPlace.EditValue = GridView1.GetFocusedRowCellValue("DELIVERY_TO")
        TbxDeliveryDate.Text = GridView1.GetFocusedRowCellValue("DELIVERY_DATE").ToString
        TbxDeliveryTime.Text = GridView1.GetFocusedRowCellValue("DELIVERY_TIME").ToString

        ' Per the section comments, "1" is slit, "2" cut, "3" pack, "6" reroll and "9" delivery
        ' date. Any other job type fills only the header fields above.
        If CboJobType.SelectedValue = "1" Then
            '--------SLIT--------
            Slit_TbxPalleteNoSearch.SetCustCriteria(TbxOrderCustCode.Text.Trim)
            Slit_TbxPalleteNoSearch.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GetMaterialDetail(Slit_TbxPalleteNoSearch.Text.Trim, "1")


            ' Uses TbxORDER_SHEET_NO, which this method does not set, so that box must already
            ' hold the loaded order number.
            GetTotalMatWt(TbxORDER_SHEET_NO.Text.Trim, TbxJobNo.Text.Trim)
            Slit_TbxUseQty.EditValue = GridView1.GetFocusedRowCellValue("USE_PC")
            Slit_TbxUseWt.EditValue = GridView1.GetFocusedRowCellValue("USE_WT")
            Slit_SpnCutL.EditValue = GridView1.GetFocusedRowCellValue("CUT_L")
            ' Here the use length comes from PRemainCoilLength for the pallet, while the stored
            ' USE_L goes to the total use length below.
            Slit_TbxUseL.EditValue = PRemainCoilLength(Slit_TbxPalleteNoSearch.Text.Trim)

            Slit_TbxScrapTo.Text = GridView1.GetFocusedRowCellValue("SCRAP_TO").ToString
            Slit_CboEYE.Text = GridView1.GetFocusedRowCellValue("EYE").ToString
            Dim WtPerPc, CoilLen As Decimal
            ' Gives weight per piece, for example USE_WT 1200 with USE_PC 3 gives 400. IIf
            ' evaluates both branches, but Val returns Double, so dividing by a zero quantity
            ' gives Infinity without throwing, and the zero case then picks 0.
            WtPerPc = IIf(Val(Slit_TbxUseQty.EditValue) = 0, 0, Val(Slit_TbxUseWt.EditValue) / Val(Slit_TbxUseQty.EditValue))
            ' GetDataSourceRowIndex maps the focused row handle, which can differ after sorting or
            ' grouping, to a row index. The grid must be bound to DataTable_OrderJob for this to
            ' pick the matching job.
            Dim OsRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

            CoilLen = CoilLength(Slit_TbxPalleteNoSearch.Text.Trim, WtPerPc)
            ' Each of the five slit panels gets its own item number (1 to 5) and the same job row,
            ' material, width, weight per piece and coil length.
            SlitResultItem1.LoadData(1, OsRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), WtPerPc, CoilLen)
            SlitResultItem2.LoadData(2, OsRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), WtPerPc, CoilLen)
            SlitResultItem3.LoadData(3, OsRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), WtPerPc, CoilLen)
            SlitResultItem4.LoadData(4, OsRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), WtPerPc, CoilLen)
            SlitResultItem5.LoadData(5, OsRow, DataTableSlitItem, Slit_TbxMatSpec.Text.Trim, Slit_TbxMatSize.Text, GetWidth(Slit_TbxMatSize.Text.Trim), WtPerPc, CoilLen)

            Slit_TbxTotalUseL.EditValue = GridView1.GetFocusedRowCellValue("USE_L")
            ''---------------LOAD SaleDetail -----------------
            GetSaleDetail(TbxORDER_SHEET_NO.Text.Trim, TbxJobNo.Text.Trim)
            Slit_TbxTruck.EditValue = GridView1.GetFocusedRowCellValue("TRUCK_PRICE")
            Slit_TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
        ElseIf CboJobType.SelectedValue = "2" Then
            '--------CUT--------
            ClearCutJob_MaterialResult()

            Cut_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
            Cut_TbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GetMaterialDetail(Cut_TbxPalleteNo.Text.Trim, "2")

            Cut_TbxUseQty.EditValue = GridView1.GetFocusedRowCellValue("USE_PC")
            Cut_TbxUseWt.EditValue = GridView1.GetFocusedRowCellValue("USE_WT")
            Cut_TbxUseL.EditValue = GridView1.GetFocusedRowCellValue("USE_L")

            Cut_TbxScrapTo.Text = GridView1.GetFocusedRowCellValue("SCRAP_TO").ToString
            Cut_CboEye.Text = GridView1.GetFocusedRowCellValue("EYE").ToString
            Dim OsRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

            Dim RemainL As Decimal = PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim)
            ' The three cut panels share the remaining coil length, passed twice, and the material
            ' density and use quantity from the controls.
            CutResultItem1.LoadData(1, OsRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, RemainL, Val(Cut_TbxUseQty.Text.Trim), RemainL)
            CutResultItem2.LoadData(2, OsRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, RemainL, Val(Cut_TbxUseQty.Text.Trim), RemainL)
            CutResultItem3.LoadData(3, OsRow, DataTableCutItem, TbxOrderCustCode.Text, MatDensity, Cut_TbxMatSpec.Text.Trim, Cut_TbxMatSize.Text.Trim, RemainL, Val(Cut_TbxUseQty.Text.Trim), RemainL)
            ' Item "1" of the job supplies the main cut width and length. Rows.Find needs
            ' DataTableCutItem's primary key to be order sheet number, job number and item number,
            ' in that order. It also needs a row with item "1" to exist for this job.
            Dim PkCutItem() As Object = {OsRow.Item("ORDER_SHEET_NO"), OsRow.Item("JOB_NO"), "1"}
            Dim rdCutMain As DataRow = DataTableCutItem.Rows.Find(PkCutItem)
            Cut_SpnCutW.EditValue = rdCutMain.Item("CUT_W").ToString
            Cut_SpnCutL.EditValue = rdCutMain.Item("CUT_L").ToString
            ' The cut width and length controls are shown only when GetLength of the size text
            ' returns something other than "COIL".
            If GetLength(Cut_TbxMatSize.Text.Trim) <> "COIL" Then
                Cut_LblCutW.Visible = True
                Cut_LblCutL.Visible = True
                Cut_SpnCutW.Visible = True
                Cut_SpnCutL.Visible = True
            Else
                Cut_LblCutW.Visible = False
                Cut_LblCutL.Visible = False
                Cut_SpnCutW.Visible = False
                Cut_SpnCutL.Visible = False
            End If

            '---------------LOAD SaleDetail -----------------
            GetSaleDetail(TbxORDER_SHEET_NO.Text.Trim, TbxJobNo.Text.Trim)
            Cut_TbxTruckPrice.EditValue = GridView1.GetFocusedRowCellValue("TRUCK_PRICE")
            Cut_TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
        ElseIf CboJobType.SelectedValue = "3" Then
            '--------PACK--------
            Pack_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
            Pack_TbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GetMaterialDetail(Pack_TbxPalleteNo.Text.Trim, "3")

            Pack_TbxUseQty.EditValue = GridView1.GetFocusedRowCellValue("USE_PC")
            Pack_TbxUseWt.EditValue = GridView1.GetFocusedRowCellValue("USE_WT")

            Pack_CboCustPoNo.Text = GridView1.GetFocusedRowCellValue("CUST_PO_NO").ToString
            ' The part-code lookup is rebuilt from the customer PO before the stored part code is
            ' written into it.
            GenPartCodeLueForPACK(Pack_CboCustPoNo.Text.Trim, Pack_LuePartCode)
            Pack_LuePartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
            GetPartCodeDetail(Pack_LuePartCode.Text.Trim, "3")

            ' KEEP_STOCK uses the same "*" marker convention as the IN_FLAG and OUT_FLAG columns.
            Pack_ChkKeepStock.Checked = IIf(GridView1.GetFocusedRowCellValue("KEEP_STOCK").ToString = "*", True, False)

            '---------------LOAD SaleDetail -----------------
            GetSaleDetail(TbxORDER_SHEET_NO.Text.Trim, TbxJobNo.Text.Trim)
            Pack_TbxTruckPrice.EditValue = GridView1.GetFocusedRowCellValue("TRUCK_PRICE")
            Pack_TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
        ElseIf CboJobType.SelectedValue = "6" Then
            '------------REROLL-----------
            Reroll_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
            Reroll_TbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GetMaterialDetail(Reroll_TbxPalleteNo.Text.Trim, "6")

            Reroll_TbxUseQty.EditValue = GridView1.GetFocusedRowCellValue("USE_PC")
            Reroll_TbxUseWt.EditValue = GridView1.GetFocusedRowCellValue("USE_WT")
            Reroll_TbxUseL.EditValue = GridView1.GetFocusedRowCellValue("USE_L")

            Reroll_TbxScrapTo.Text = GridView1.GetFocusedRowCellValue("SCRAP_TO").ToString
            Reroll_CboEye.Text = GridView1.GetFocusedRowCellValue("EYE").ToString

            Dim OsRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

            Dim RemainL As Decimal = PRemainCoilLength(Reroll_TbxPalleteNo.Text.Trim)
            ' Each of the three reroll panels gets its item number, and the remaining coil length
            ' twice.
            RerollResultItem1.LoadData(1, OsRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, RemainL, RemainL)
            RerollResultItem2.LoadData(2, OsRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, RemainL, RemainL)
            RerollResultItem3.LoadData(3, OsRow, DataTableRerollItem, Reroll_TbxMatSpec.Text.Trim, Reroll_TbxMatSize.Text.Trim, RemainL, RemainL)

            '---------------LOAD SaleDetail -----------------
            GetSaleDetail(TbxORDER_SHEET_NO.Text.Trim, TbxJobNo.Text.Trim)
            Reroll_TbxTruckPrice.EditValue = GridView1.GetFocusedRowCellValue("TRUCK_PRICE")
            Reroll_TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
        ElseIf CboJobType.SelectedValue = "9" Then
            '------------DELIVERY DATE-----------
            Dim OsRow As DataRow = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

            ' The delivery-date table is keyed by order sheet number and job number only, so it
            ' holds one delivery-date row per job.
            Dim PkDeliDate() As Object = {OsRow.Item("ORDER_SHEET_NO"), OsRow.Item("JOB_NO")}
            Dim RdDeliDate As DataRow = DataTableDeliDateItem.Rows.Find(PkDeliDate)
            DeliDate_JobNo.Text = RdDeliDate.Item("FROM_JOB_NO").ToString
            DeliDate_ItemNo.Text = RdDeliDate.Item("FROM_ITEM_NO").ToString
            DeliDate_Size.Text = RdDeliDate.Item("SIZE").ToString
            DeliDate_GainQty.Text = RdDeliDate.Item("GAIN_QTY").ToString
            DeliDate_DeliQty.Text = RdDeliDate.Item("DELI_QTY").ToString
            DeliDate_DeliDate.Text = RdDeliDate.Item("DELI_DATE").ToString
            DeliDate_CboCustPoNo.Text = RdDeliDate.Item("CUST_PO_NO").ToString

            ' The plain GenPartCodeLue is used here, while pack jobs use GenPartCodeLueForPACK.
            GenPartCodeLue(DeliDate_CboCustPoNo.Text.Trim, DeliDate_LuePartCode)
            DeliDate_LuePartCode.Text = RdDeliDate.Item("PART_CODE").ToString
        End If

        ' Puts the buttons into the state for an already-saved job: update row hidden, reverse
        ' shown, and add and delete enabled.
        BtnUpdateRow.Visible = False
        BtnReverse.Visible = True
        BtnAdd.Enabled = True
        BtnDel.Enabled = True

    End Sub

    ''' <summary>
    ''' True only when the first row read has OUT_FLAG "*". The number is looked up as a mother coil
    ''' MAT_NO or a finished goods PACK_NO. No row or an error gives False.
    ''' </summary>
    Private Function IsOutMat(ByVal MatNo As String) As Boolean

        Dim Success As Boolean = False
        Try
            ' Opens the shared connection itself, so sqlconn must be closed on entry. Finally
            ' closes it again, which also ends the open reader.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' UNION drops duplicate flag values. If the number matches both tables with different
            ' flags, the query sets no row order, so the reader may see either flag first.
            cmd.CommandText = " select OUT_FLAG from CS_MOTHER_COIL where MAT_NO = @MAT_NO " & vbCrLf & _
                                " union " & vbCrLf & _
                                " select OUT_FLAG from CS_FINISH_GOODS where PACK_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", MatNo)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                If dr.Item("OUT_FLAG").ToString = "*" Then
                    Success = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return Success
    End Function

    ''' <summary>
    ''' True only when the first row read has IN_FLAG "*". No matching row or an error gives False.
    ''' </summary>
    Private Function IsInMat(ByVal MatNo As String) As Boolean

        Dim Success As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' The third branch returns a constant "*", so any number found in CS_TEMP_MATERIAL is
            ' treated as in. If it also matches another table with a different flag, which row
            ' comes first is not fixed.
            cmd.CommandText = " select IN_FLAG from CS_MOTHER_COIL where MAT_NO = @MAT_NO " & vbCrLf & _
                              " union " & vbCrLf & _
                              " select IN_FLAG from CS_FINISH_GOODS where PACK_NO = @MAT_NO " & vbCrLf & _
                              " union " & vbCrLf & _
                              " select '*' IN_FLAG from CS_TEMP_MATERIAL where TEMP_MAT_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", MatNo)

            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                If dr.Item("IN_FLAG").ToString = "*" Then
                    Success = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Success
    End Function

End Class
