' Loads one job of an order sheet into the packing-result form and checks it before saving.
' Entering an order sheet number fills the job list. Choosing or leaving a job clears the form,
' then loads the job's material detail, its packing header and detail, and its defect rows, and
' locks editing if the actual pack month is closed. The methods share one connection, sqlconn,
' which each block opens and then closes in its Finally. ValidatedSave and CalMaterialUseResult
' read the text boxes and grid that these loads fill.
Imports System.Data.SqlClient

Partial Public Class CSPAR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first row the reader returns is used. If no row matches, the text boxes keep
    ''' whatever was in them before the call.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Three UNION branches resolve PALLETE_NO against different stock tables: a mother
            ' coil (MAT_NO), a finished-goods pack (PACK_NO) or a temporary material
            ' (TEMP_MAT_NO). Each branch fills the same column list, so the reader's field names
            ' do not depend on the source. Cancelled order sheets are excluded in every branch.
            ' Style 103 formats DELIVERY_DATE as dd/mm/yyyy text. The temporary-material branch
            ' returns NULL for MAT_CODE.
            sqlcmd.CommandText = " " & _
            "select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME  " & _
            ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME  " & _
            ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO  " & _
            ", OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID  " & _
            ", OS.ALLOY, OS.TEMPER, OS.MAT_SPEC, OS.MAT_CODE  " & _
            "from  " & _
            vbTab & "(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME  " & _
            vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME  " & _
            vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO  " & _
            vbTab & ", MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID  " & _
            vbTab & ", MS.ALLOY, MS.TEMPER, MS.MAT_SPEC, MC.MAT_CODE  " & _
            vbTab & "from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS  " & _
            vbTab & "where OS.PALLETE_NO = MC.MAT_NO  " & _
            vbTab & "and OS.CANCEL_FLAG is NULL  " & _
            vbTab & "and OS.CUST_CODE = C.CUST_CODE  " & _
            vbTab & "and OS.JOB_TYPE = J.TYPE_ID  " & _
            vbTab & "and MC.MAT_CODE = M.MAT_CODE  " & _
            vbTab & "and M.MAT_SPEC = MS.MAT_SPEC  " & _
            vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
            vbTab & "and OS.JOB_NO = @JOB_NO  " & _
            vbTab & "  " & _
            vbTab & "UNION  " & _
            vbTab & "select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME  " & _
            vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME  " & _
            vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO  " & _
            vbTab & ", FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID  " & _
            vbTab & ", MS.ALLOY, MS.TEMPER, MS.MAT_SPEC , FG.MAT_CODE " & _
            vbTab & "from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS  " & _
            vbTab & "where OS.PALLETE_NO = FG.PACK_NO  " & _
            vbTab & "and OS.CANCEL_FLAG is NULL  " & _
            vbTab & "and OS.CUST_CODE = C.CUST_CODE  " & _
            vbTab & "and OS.JOB_TYPE = J.TYPE_ID  " & _
            vbTab & "and FG.MAT_CODE = M.MAT_CODE  " & _
            vbTab & "and M.MAT_SPEC = MS.MAT_SPEC  " & _
            vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
            vbTab & "and OS.JOB_NO = @JOB_NO  " & _
            vbTab & "  " & _
            vbTab & "UNION  " & _
            vbTab & "select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME  " & _
            vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME  " & _
            vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO  " & _
            vbTab & ", TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID  " & _
            vbTab & ", MS.ALLOY, MS.TEMPER, TM.MAT_SPEC, NULL MAT_CODE  " & _
            vbTab & "from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS  " & _
            vbTab & "where OS.PALLETE_NO = TM.TEMP_MAT_NO  " & _
            vbTab & "and OS.CANCEL_FLAG is NULL  " & _
            vbTab & "and OS.CUST_CODE = C.CUST_CODE  " & _
            vbTab & "and OS.JOB_TYPE = J.TYPE_ID  " & _
            vbTab & "and TM.MAT_SPEC = MS.MAT_SPEC  " & _
            vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
            vbTab & "and OS.JOB_NO = @JOB_NO  " & _
            vbTab & ") OS "

            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader
            ' A NULL column reads as DBNull, and its ToString gives an empty string, so a missing
            ' value leaves the box blank rather than raising an error.
            If sqlrd.Read Then
                TbxCustCode.Text = sqlrd("CUST_CODE").ToString
                TbxCustName.Text = sqlrd("CUST_NAME").ToString
                TbxDeliveryTo.Text = sqlrd("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = sqlrd("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = sqlrd("DELIVERY_TIME").ToString
                TbxPalleteNo.Text = sqlrd("PALLETE_NO").ToString
                TbxPONo.Text = sqlrd("IN_NO").ToString
                TbxMatRemainQty.Text = sqlrd("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = sqlrd("REMAIN_WT").ToString
                TbxUseQty.Text = sqlrd("USE_PC").ToString
                TbxUseWt.Text = sqlrd("USE_WT").ToString
                TbxMatSpec.Text = sqlrd("MAT_SPEC").ToString
                TbxMatSize.Text = sqlrd("SIZE").ToString
                TbxMatTemper.Text = sqlrd("TEMPER").ToString
                TbxMatAlloy.Text = sqlrd("ALLOY").ToString
                TbxMatID.Text = sqlrd("ID").ToString
                TbxMatOD.Text = sqlrd("OD").ToString
                TbxCutL.Text = sqlrd("CUT_L").ToString
                TbxUseL.Text = sqlrd("USE_L").ToString
                TbxScrapTo.Text = sqlrd("SCRAP_TO").ToString
                TbxEYE.Text = sqlrd("EYE").ToString
                TbxMatCode.Text = sqlrd("MAT_CODE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This runs even when the query fails, so the connection is never left open for the
            ' next load.
            sqlconn.Close()
        End Try

        ' This runs after the connection is closed. A temporary-material row leaves TbxMatCode
        ' empty, so GenPartCodeLue is skipped for it.
        If TbxMatCode.Text.Trim <> "" Then
            GenPartCodeLue(TbxMatCode.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Fills DataTable_defect with finished-goods rows for this job that sit in warehouse 01C3, in
    ''' pack order. The query renames columns: PACK_NO comes back as DEFECT_NO and COIL_NO as
    ''' PACK_NO, which is the shape the defect table expects.
    ''' </summary>
    Private Sub LoadPackingDefectDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim SqlDa As SqlDataAdapter = New SqlDataAdapter

            ' The connection is not opened here. SqlDataAdapter.Fill opens a closed connection
            ' itself and closes it again afterwards.
            SqlDa.SelectCommand = sqlconn.CreateCommand
            SqlDa.SelectCommand.CommandText = " " & _
                "select PACK_NO DEFECT_NO, COIL_NO PACK_NO, PART_CODE, SIZE, IN_QTY QTY, IN_WT WT, ST_AREA, WH_CODE, REMARK " & _
                " from CS_FINISH_GOODS  " & _
                "WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE = '01C3' order by PACK_NO"
            SqlDa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            SqlDa.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            ' The table is cleared before filling so that rows from an earlier job do not pile up.
            ' RearrangeItem then runs on the freshly loaded rows with the column name ITEM.
            DataTable_defect.Clear()
            SqlDa.Fill(DataTable_defect)
            RearrangeItem(DataTable_defect, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: header fields first, then the packing grid. The first
    ''' failure shows a message, moves focus to the field at fault and returns False.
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

        If TbxActualPackDate.Text.Trim = "" Then
            MsgBox("Please Fill [Actual Pack Date] before Save.")
            TbxActualPackDate.Focus()
            Return False
        End If


        Dim SumActualWt, TotalWt As Decimal
        SumActualWt = 0
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If DataTable1.Rows(i).RowState = DataRowState.Deleted Then Continue For
            If DataTable1.Rows(i)("TOTAL_WT").ToString = "" Then
                MsgBox("Please Fill [Actual Wt] before Save.")
                GridView1.Focus()
                ' GetRowHandle turns the DataTable index into the grid's row handle, so focus
                ' lands on the row that has the empty weight.
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                GridView1.FocusedColumn = GridView1.Columns("TOTAL_WT")
                Return False
            Else

                ' For example, grid weights of 10 and 20 give a SumActualWt of 30.
                SumActualWt = SumActualWt + CDec(DataTable1.Rows(i)("TOTAL_WT").ToString)
            End If
        Next

        If TbxUseWt.Text.Trim <> "" Then
            TotalWt = CDec(TbxUseWt.Text.ToString)
        End If

        ' With a use weight of 25 and the 30 above, the warning is shown, but the method does not
        ' return. Exceeding the material weight therefore warns and does not block the save.
        If TbxUseWt.Text.Trim <> "" AndAlso SumActualWt > TotalWt Then
            MsgBox("น้ำหนักที่แยก Pack มากกว่าน้ำหนัก Material")
        End If

        ' Every row that is not deleted must have a stock area. This check runs after the weight
        ' checks, so a missing weight is reported first.
        If DataTable1.Rows.Count > 0 Then
            For i As Integer = 0 To DataTable1.Rows.Count - 1

                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then

                    If DataTable1.Rows(i)("ST_AREA").ToString = "" Then
                        MsgBox("กรุณากรอก [STOCK AREA] ในตารางให้ครบถ้วน")
                        Return False
                    End If
                End If
            Next

        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies the loaded material values into the result boxes and works out what remains. Val
    ''' reads the leading number and treats a blank as 0. For example, before-qty 100 and use-qty 40
    ''' give 60.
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
    ''' Turns the navigation item back on, so the form can be opened again from the main menu after
    ''' it closes.
    ''' </summary>
    Private Sub CSPAR2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPAR2.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set before any query runs. Stock areas and warehouse codes are
    ''' loaded in separate Try blocks, so if the first lookup fails, the second still runs.
    ''' ClearControl runs last, after both lists are filled.
    ''' </summary>
    Private Sub CSPAR2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Try
            sqlconn.Open()
            Dim SqlCmd As SqlCommand = sqlconn.CreateCommand

            'find stock area in database
            SqlCmd.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim SqlRd As SqlDataReader = SqlCmd.ExecuteReader
            Do While SqlRd.Read
                ' Only the code column is added to the editor's item list. AREA_NAME is read but
                ' not used.
                Me.ResST_AREA.Items.Add(SqlRd("ST_AREA").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            Dim SqlCmd As SqlCommand = sqlconn.CreateCommand

            'find WH code in database
            SqlCmd.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"
            Dim SqlRd As SqlDataReader = SqlCmd.ExecuteReader
            Do While SqlRd.Read
                Me.ResWH_CODE.Items.Add(SqlRd("WH_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ClearControl()
    End Sub

    ''' <summary>
    ''' Acts only on Enter. The form and the job list are cleared before the lookup, so a failed
    ''' lookup leaves no job from the previous order sheet.
    ''' </summary>
    Private Sub TbxOrderSheetNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxOrderSheetNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ClearControl()
            Me.CboJobNo.Text = ""
            Me.CboJobNo.Properties.Items.Clear()

            If TbxOrderSheetNo.Text.Trim = "" Then
                TbxOrderSheetNo.Text = ""
                Exit Sub
            End If

            Dim Found As Boolean = False
            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand
                SqlCmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                SqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                Dim SqlRd As SqlDataReader = SqlCmd.ExecuteReader
                If SqlRd.Read Then
                    ' The text box is replaced with the value stored in the database, so the later
                    ' queries use the stored form of the number.
                    TbxOrderSheetNo.Text = SqlRd("ORDER_SHEET_NO").ToString
                Else
                    MsgBox("This [Order Sheet No.]not Found.")
                    TbxOrderSheetNo.Focus()
                    ' Exit Sub inside Try still runs the Finally block, so the connection is
                    ' closed, and Found stays False.
                    Exit Sub
                End If
                Found = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The job list is built only after the connection is closed, because GenJobNoList runs
            ' outside the Try block.
            If Found = True Then
                GenJobNoList(TbxOrderSheetNo.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The order of loads matters. LoadPackingHeader must fill TbxActualPackDate before the lock
    ''' check below reads it.
    ''' </summary>
    Private Sub CboJobNo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.EditValueChanged
        ClearControl()
        If CboJobNo.Text = "" Then Exit Sub
        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        If TbxActualPackDate.Text.Trim <> "" Then
            ' This reads the date as dd/mm/yyyy: characters 7–10 give the year and characters 4–5
            ' the month. Val drops a leading zero, so a month of "07" becomes "7". A date shorter
            ' than 10 characters makes Substring throw.
            Dim ActualYear As String = Val(TbxActualPackDate.Text.ToString.Substring(6, 4)).ToString
            Dim ActualMonth As String = Val(TbxActualPackDate.Text.ToString.Substring(3, 2)).ToString
            ' For a locked month, both save and cancel are disabled for the job that was just
            ' loaded.
            If IsYearMonthLocked(ActualYear, ActualMonth) = True Then
                BtnSave.Enabled = False
                BtnCancel.Enabled = False
                MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same reload as EditValueChanged, so every time focus leaves the job box the form is
    ''' cleared and all data for the job is queried again.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearControl()
        If CboJobNo.Text = "" Then Exit Sub
        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        ' This is the same lock check as in EditValueChanged, and it depends on LoadPackingHeader
        ' having run first.
        If TbxActualPackDate.Text.Trim <> "" Then
            Dim ActualYear As String = Val(TbxActualPackDate.Text.ToString.Substring(6, 4)).ToString
            Dim ActualMonth As String = Val(TbxActualPackDate.Text.ToString.Substring(3, 2)).ToString
            If IsYearMonthLocked(ActualYear, ActualMonth) = True Then
                BtnSave.Enabled = False
                BtnCancel.Enabled = False
                MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
                Exit Sub
            End If
        End If
    End Sub

End Class
