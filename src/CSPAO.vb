' Manages packing orders for jobs on an order sheet. GenJobNoList lists the sheet's active type-3
' jobs, LoadJobOrderDetail copies one job's material, customer and quantity data into the text
' boxes, LoadPackingDetail fills DataTable1 with the job's packing items, and
' LoadPackingOrderHeader sets the Save/Cancel buttons from any existing header. Every query shares
' the form's sqlconn, which each method opens and closes itself. CalPackWt reads TbxRemainWt and
' TbxRemainQty, so it needs LoadJobOrderDetail to have run first. On load the connection string
' must be set before any query, and ClearControl then puts the form into new-entry mode.
Imports System.Data.SqlClient
Partial Public Class CSPAO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into new-entry mode: inputs are blanked, the issued date is reset, split pack
    ''' goes back to 1 and the item grid data is cleared. The key fields and Save are re-enabled and
    ''' Cancel is disabled, which undoes the review-mode state that LoadPackingOrderHeader may have
    ''' set.
    ''' </summary>
    Private Sub ClearControl()
        TbxIssuedDate.Text = THDateNow()
        TbxDeliveryDate.Text = ""
        TbxMatForm.Text = ""
        TbxHeatNo.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxMatNo.Text = ""
        TbxPONo.Text = ""
        TbxID.Text = ""
        TbxOD.Text = ""
        TbxSize.Text = ""
        TbxRemainWt.Text = ""
        TbxRemainQty.Text = ""
        TbxRemainAfter.Text = ""
        TbxDeliPC.Text = ""
        TbxDeliWT.Text = ""
        TbxCustPoNo.Text = ""
        TbxItem.Text = ""

        SpnPack.Value = 1

        DataSet1.Clear()

        TbxOrderSheetNo.Enabled = True
        CboJobNo.Enabled = True
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' SqlDataAdapter.Fill opens and closes sqlconn itself when the connection is closed, so there
    ''' is no explicit Open here. Cancelled items (non-null CANCEL_FLAG) are left out, and DELI_DATE
    ''' comes back as dd/mm/yyyy text through style 103.
    ''' </summary>
    Private Sub LoadPackingDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim SelectAdapter As New SqlDataAdapter
            SelectAdapter.SelectCommand = sqlconn.CreateCommand
            SelectAdapter.SelectCommand.CommandText = " select ITEM, PACK_NO, QTY, WT, EYE, REMARK, PACK_TYPE, convert(varchar(10),DELI_DATE,103) DELI_DATE " _
                                                       & " from CS_PACKING_ORDER_ITEM " _
                                                       & " where CANCEL_FLAG is null " _
                                                       & "   and ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                                       & "   and JOB_NO = @JOB_NO "
            SelectAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            SelectAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            ' Fill appends rows, so the old data is cleared first to keep a previous job's items
            ' out of the grid.
            DataSet1.Clear()
            SelectAdapter.Fill(Me.DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the job combo with only the non-cancelled type-3 jobs of the sheet. The Convert(int,
    ''' JOB_NO) ordering sorts numerically, so "2" comes before "10". A JOB_NO that cannot convert
    ''' raises an error that is shown in a message box.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim command As SqlCommand = sqlconn.CreateCommand
            command.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and JOB_TYPE = 3 and ORDER_SHEET_NO = @ORDER_SHEET_NO order by Convert(int,JOB_NO)"
            command.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Dim ReadData As SqlDataReader = command.ExecuteReader()
            ' The old items are cleared only after the query has run, so a failing query leaves
            ' the previous list in place.
            CboJobNo.Properties.Items.Clear()
            Do While ReadData.Read
                CboJobNo.Properties.Items.Add(ReadData("JOB_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection in Finally also ends the open reader, on both success and
            ' failure.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs two queries on the same connection. The first reads the KEEP_STOCK flag, and a value of
    ''' "*" selects the keep-to-stock form of the second query. Only the first returned row is used,
    ''' and if nothing matches the text boxes keep their current values.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()
            Dim command2 As SqlCommand = sqlconn.CreateCommand
            command2.CommandText = "select KEEP_STOCK from CS_ORDER_SHEET where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and CANCEL_FLAG is null"
            command2.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            command2.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim ReadFlag As SqlDataReader = command2.ExecuteReader()
            Dim KeepStock As Boolean = False
            If ReadFlag.Read Then
                KeepStock = IIf(ReadFlag("KEEP_STOCK").ToString = "*", True, False)
            End If
            ' The reader has to be closed before command runs on this same connection, because a
            ' connection allows only one open reader by default.
            ReadFlag.Close()


            Dim command As SqlCommand = sqlconn.CreateCommand
            ' Both branches join the order's PALLETE_NO to a mother coil (MAT_NO), finished goods
            ' (PACK_NO) or temporary material (TEMP_MAT_NO), and UNION drops duplicate rows. In
            ' keep-to-stock mode the customer comes from the material record, the PO is the
            ' literal 'KEEP TO STOCK' and the part code is null. Otherwise the customer comes from
            ' CS_CUST_PO through the order's CUST_PO_NO.
            If KeepStock Then
                command.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.CUST_CODE, C.CUST_NAME, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 	,OS.PALLETE_NO, OS.SIZE, OS.HEAT_NO, OS.IN_NO, OS.REMAIN_WT, OS.OD, OS.ID, OS.REMAIN_QTY, OS.USE_PC, OS.USE_WT " _
                                      & " 	,'KEEP TO STOCK' CUST_PO_NO, null PART_CODE " _
                                      & " from (select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, MC.CUST_CODE " _
                                      & " 		, OS.PALLETE_NO, MC.SIZE, MC.HEAT_NO, MC.IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, MC.OD, MC.ID " _
                                      & " 	from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = MC.MAT_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	UNION " _
                                      & " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, FG.CUST_CODE " _
                                      & " 		, OS.PALLETE_NO, FG.SIZE, NULL HEAT_NO, FG.IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, FG.OD, FG.ID " _
                                      & " 	from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = FG.PACK_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	UNION " _
                                      & " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, TM.CUST_CODE " _
                                      & " 		, OS.PALLETE_NO, TM.MAT_SIZE SIZE, NULL HEAT_NO, NULL IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, NULL OD, NULL ID " _
                                      & " 	from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = TM.TEMP_MAT_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	) OS, CS_CUSTOMER C " _
                                      & " where OS.CUST_CODE = C.CUST_CODE "
            Else
                command.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, CP.CUST_CODE, C.CUST_NAME, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 	,OS.PALLETE_NO, OS.SIZE, OS.HEAT_NO, OS.IN_NO, OS.REMAIN_WT, OS.OD, OS.ID, OS.REMAIN_QTY, OS.USE_PC, OS.USE_WT, OS.CUST_PO_NO, OS.PART_CODE " _
                                      & " from (select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, OS.CUST_CODE, OS.CUST_PO_NO, OS.PART_CODE " _
                                      & " 		, OS.PALLETE_NO, MC.SIZE, MC.HEAT_NO, MC.IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, MC.OD, MC.ID " _
                                      & " 	from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = MC.MAT_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	UNION " _
                                      & " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, OS.CUST_CODE, OS.CUST_PO_NO, OS.PART_CODE " _
                                      & " 		, OS.PALLETE_NO, FG.SIZE, NULL HEAT_NO, FG.IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, FG.OD, FG.ID " _
                                      & " 	from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = FG.PACK_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	UNION " _
                                      & " 	select OS.ORDER_SHEET_NO, OS.JOB_NO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE " _
                                      & " 		, OS.USE_PC, OS.USE_WT, OS.CUST_CODE, OS.CUST_PO_NO, OS.PART_CODE " _
                                      & " 		, OS.PALLETE_NO, TM.MAT_SIZE SIZE, NULL HEAT_NO, NULL IN_NO, OS.BEFORE_QTY REMAIN_QTY, OS.BEFORE_WT REMAIN_WT, NULL OD, NULL ID " _
                                      & " 	from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS  " _
                                      & " 	where OS.PALLETE_NO = TM.TEMP_MAT_NO " _
                                      & " 	  and OS.CANCEL_FLAG is NULL " _
                                      & " 	  and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                      & " 	  and OS.JOB_NO = @JOB_NO " _
                                      & " 	) OS, CS_CUST_PO CP, CS_CUSTOMER C " _
                                      & " where CP.CUST_PO_NO = OS.CUST_PO_NO " _
                                      & "   and CP.CUST_CODE = C.CUST_CODE "
            End If

            ' Each placeholder is added once and serves every use of that name inside the union.
            command.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            command.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim ReadData As SqlDataReader = command.ExecuteReader()

            If ReadData.Read() Then
                TbxDeliveryDate.Text = ReadData("DELIVERY_DATE").ToString
                TbxHeatNo.Text = ReadData("HEAT_NO").ToString
                TbxCustCode.Text = ReadData("CUST_CODE").ToString
                TbxCustName.Text = ReadData("CUST_NAME").ToString
                TbxMatNo.Text = ReadData("PALLETE_NO").ToString
                TbxPONo.Text = ReadData("IN_NO").ToString
                TbxID.Text = ReadData("ID").ToString
                TbxOD.Text = ReadData("OD").ToString
                TbxSize.Text = ReadData("SIZE").ToString
                TbxRemainWt.Text = ReadData("REMAIN_WT").ToString
                TbxRemainQty.Text = ReadData("REMAIN_QTY").ToString
                TbxDeliPC.Text = ReadData("USE_PC").ToString
                TbxDeliWT.Text = ReadData("USE_WT").ToString
                ' Val treats blank or non-numeric text as 0. For example, remaining qty 10 and
                ' delivered pieces 4 give 6.
                TbxRemainAfter.Text = (Val(TbxRemainQty.Text.Trim) - Val(TbxDeliPC.Text.Trim)).ToString
                TbxCustPoNo.Text = ReadData("CUST_PO_NO").ToString
                TbxItem.Text = ReadData("PART_CODE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An existing header row switches the form to review mode (Save off, Cancel on). An IN_FLAG of
    ''' "*" then turns both buttons off. The button logic runs after Finally, so if the query fails
    ''' both flags keep their defaults and the buttons stay as they were.
    ''' </summary>
    Private Sub LoadPackingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim SplitFlag As String = ""
        Dim ModeReview As Boolean = False
        Try
            sqlconn.Open()
            Dim command As SqlCommand = sqlconn.CreateCommand
            command.CommandText = "select SPLIT_PACK, IN_FLAG from CS_PACKING_ORDER where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            command.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            command.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim ReadData As SqlDataReader = command.ExecuteReader()
            If ReadData.Read Then
                SplitFlag = ReadData("IN_FLAG").ToString
                ' A null SPLIT_PACK becomes "" and Val turns it into 0.
                SpnPack.EditValue = Val(ReadData("SPLIT_PACK").ToString)
                ModeReview = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If ModeReview Then
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
        End If

        If SplitFlag = "*" Then
            BtnSave.Enabled = False
            BtnCancel.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Returns the largest numeric value in the column, or 0 for an empty table or when no value is
    ''' above 0. For example, items 1, 3, 2 give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each row As DataRow In DT.Rows
            If MaxItem < Val(row(ItemColName)) Then
                MaxItem = Val(row(ItemColName))
            End If
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Renumbers the item column as 1..n in the current row order. For example, items 1, 3, 4
    ''' become 1, 2, 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Splits the remaining weight evenly over the remaining pieces. For example, 500 over 10
    ''' pieces is 50 each, so Qty 3 gives 150. If TbxRemainQty is blank or 0, the Double division
    ''' gives infinity or NaN and the conversion to Decimal throws.
    ''' </summary>
    Private Function CalPackWt(ByVal Qty As Integer) As Decimal
        Dim WtperQty As Decimal = Val(TbxRemainWt.Text) / Val(TbxRemainQty.Text)
        Return WtperQty * Qty
    End Function

    ''' <summary>
    ''' Sums the column through its text. DBNull gives "", which Val counts as 0, so "2", null and
    ''' "3.5" add up to 5.5.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim Summary As Decimal = 0
        For Each row As DataRow In DT.Rows
            Summary = Summary + Val(row(ItemColName).ToString)
        Next
        Return Summary
    End Function

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which gets a message and focus on the
    ''' offending control. An empty item table passes the row loop, so it only needs the header
    ''' fields.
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

        If SpnPack.EditValue Is Nothing Then
            MsgBox("Please Fill [Split Pack] before Save.")
            SpnPack.Focus()
            Return False
        End If

        ' Moves the grid focus to the QTY cell of the first row whose QTY is empty, so the user
        ' lands on it directly.
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i)("QTY").ToString = "" Then
                MsgBox("Please Fill [Qty] before Save.")
                GridView1.Focus()
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                GridView1.FocusedColumn = GridView1.Columns("QTY")
                Return False
            End If
        Next

        Return True
    End Function


    Private Sub CSPAO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes the main menu's navigation entry for this form usable again once the form has
        ' closed.
        My.Forms.MainMenu1.NavCSPAO.Enabled = True
    End Sub

    Private Sub CSPAO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must come before any query, because every method here uses sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        Try
            Dim SelectAdapter As New SqlDataAdapter
            SelectAdapter.SelectCommand = sqlconn.CreateCommand
            SelectAdapter.SelectCommand.CommandText = "select PACK_TYPE, DETAIL from CS_PACK_TYPE where CANCEL_FLAG IS NULL order by PACK_TYPE "
            Dim dt As New DataTable
            ' The row is created before Fill builds the schema, so once the columns are added it
            ' holds nulls in both. That leaves an empty choice at the top of the pack-style
            ' lookup, and the fetched rows follow after it.
            Dim row As DataRow = dt.NewRow
            dt.Rows.InsertAt(row, 0)
            SelectAdapter.Fill(dt)
            Me.LuePackStyle.Properties.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs last, so the form opens in new-entry mode with the issued date set and Cancel
        ' disabled.
        ClearControl()


    End Sub

End Class
