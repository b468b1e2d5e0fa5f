''' <summary>
''' Records a delivery order whose items are received mother coils picked by number and tied to a
''' customer purchase order. Leaving the D/O box loads a saved order's header and items into
''' DataTable1. Leaving the Cust P/O box fills the customer details, then the credit figures through
''' LoadCredit. Leaving the pallet box looks up one coil into the entry boxes, which BtnAdd or
''' BtnUpdateRow copy into DataTable1. BtnSave writes a header and then one detail per row in one
''' transaction. Every database step shares sqlconn, opening it and closing it in Finally, so one
''' step must close it before another opens it.
''' </summary>
Public Class CSSMDO3
#Region "Declaration"
    ''' <summary>
    ''' Row limit for DataTable1; BtnAdd refuses a row once the table already holds this many.
    ''' </summary>
    Const MAX_ITEM As Integer = 6
#End Region

#Region "Method"
    ''' <summary>
    ''' Resets the form to a blank order: the D/O date becomes today via DateFunction.THDateNow, the
    ''' other boxes and the item rows are emptied, and the update and cancel buttons stop acting on
    ''' rows or orders no longer shown. TbxDONo is left as it is, so callers that want it blank
    ''' clear it themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = DateFunction.THDateNow
        TbxDueDate.Text = ""
        ClearCustPoNoDetail()
        TbxCustPoNo.Text = ""
        TbxRemark.Text = ""
        ChkConsign.Checked = False
        GTbxPalleteNo.Text = ""
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        ' Removes the rows of every table in DataSet1, so TbxDONo_Leave can Fill the item table
        ' afresh instead of adding to the previous order's rows.
        DataSet1.Clear()
        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Empties only the boxes filled by the P/O and credit lookups, so a new P/O number never shows
    ''' the previous customer's details or credit.
    ''' </summary>
    Private Sub ClearCustPoNoDetail()
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""
        TbxCRCreditUsed.Text = ""
        TbxCRCreditLine.Text = ""
    End Sub

    ''' <summary>
    ''' Gives the largest value in the column, or 0 for an empty table. Val reads the cell's numeric
    ''' text, so for items 1, 2 and 5 the result is 5 and BtnAdd numbers the new row 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer
        MaxItem = 0
        Dim Row As DataRow
        For Each Row In DT.Rows
            If MaxItem < Val(Row.Item(ItemColName)) Then
                MaxItem = CInt(Val(Row.Item(ItemColName)))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Renumbers the column 1, 2, 3 in current row order, so rows numbered 1, 3, 4 after a delete
    ''' become 1, 2, 3. No row may be in the Deleted state here, because writing to a deleted row
    ''' throws; this is why BtnDel calls AcceptChanges first.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim R As Integer
        For R = 0 To DT.Rows.Count - 1
            DT.Rows(R).Item(ItemColName) = R + 1
        Next
    End Sub

    ''' <summary>
    ''' Gate for BtnSave: a P/O number is required, both credit boxes must parse, and used may equal
    ''' the line but not exceed it. For example, 50000 used against a 50000 line passes, while
    ''' 50000.01 fails.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCustPoNo.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If

        ' Credit used and credit line are compared as decimals, without rounding. Empty or
        ' unreadable credit boxes block the save.
        Dim CreditUsed As Decimal
        Dim CreditLine As Decimal
        ' Only LoadCredit fills these boxes, so they stay empty after a failed or cleared P/O
        ' lookup, and the message therefore points back to the P/O box.
        If Not Decimal.TryParse(TbxCRCreditUsed.Text, CreditUsed) OrElse Not Decimal.TryParse(TbxCRCreditLine.Text, CreditLine) Then
            MsgBox("Customer's credit could not be read. Please check [Cust P/O No.] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If
        If CreditUsed > CreditLine Then
            MsgBox("Customer's credit is over maximum credit line.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Reads the customer's outstanding amount as of today from the database function
    ''' GET_AR_AMT_BY_CUST. It also reads the stored credit line, which becomes 0 when null, shows
    ''' both in the credit boxes and warns when used exceeds the line. No value is ever assigned to
    ''' the result, so it is False in every case, and the one caller ignores it.
    ''' </summary>
    Private Function LoadCredit(ByVal CustCode As String) As Boolean
        Try
            ' Open throws if sqlconn is already open, so LoadCustPoNoDetail closes it before
            ' calling here.
            sqlconn.Open()
            Dim C As SqlClient.SqlCommand = sqlconn.CreateCommand
            C.CommandText = "select DBO.GET_AR_AMT_BY_CUST(@CUST_CODE,@ORDER_DATE) CREDIT, ISNULL(CREDIT_LINE,0) CREDIT_LINE" _
                        & " FROM CS_CUSTOMER" _
                        & " WHERE CUST_CODE = @CUST_CODE"
            C.Parameters.AddWithValue("@CUST_CODE", CustCode)
            ' Today's date goes through the same ThDate2DBDate conversion as the form's date
            ' boxes, which hold dd/MM/yyyy text (style 103 in the queries).
            C.Parameters.AddWithValue("@ORDER_DATE", DateFunction.ThDate2DBDate(DateTime.Now.ToString("dd/MM/yyyy")))
            Dim R As SqlClient.SqlDataReader = C.ExecuteReader
            If R.Read Then
                TbxCRCreditUsed.Text = R.Item("CREDIT").ToString()
                TbxCRCreditLine.Text = R.Item("CREDIT_LINE").ToString()
                ' This is only a warning: the figures stay in the boxes, and ValidatedSave repeats
                ' the comparison when saving.
                If CDec(TbxCRCreditUsed.Text) > CDec(TbxCRCreditLine.Text) Then
                    MsgBox("Customer's credit is over maximum credit line.")
                    TbxCRCreditUsed.Focus()
                    Exit Function
                End If
            Else
                ' An unknown customer leaves both credit boxes empty, so ValidatedSave will refuse
                ' to save.
                MsgBox("This [Customer] not Found.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills the customer boxes from the matching P/O, then loads the credit figures. The query
    ''' binds the trimmed text of TbxCustPoNo; the argument is used only for the empty check.
    ''' </summary>
    Private Sub LoadCustPoNoDetail(ByVal CustPoNo As String)
        If CustPoNo = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim C As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The *= join is a left outer join, so a P/O whose customer row is missing still
            ' returns, with blank customer columns.
            C.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " _
                                & " " & vbTab & ", C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " _
                                & " " & vbTab & ", convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " _
                                & " " & vbTab & ", CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME " _
                                & " from CS_CUST_PO CP, CS_CUSTOMER C " _
                                & " where CP.CUST_CODE *= C.CUST_CODE " _
                                & "   and CP.CUST_PO_NO = @CUST_PO_NO "
            C.Parameters.AddWithValue("@CUST_PO_NO", TbxCustPoNo.Text.Trim)
            Dim R As SqlClient.SqlDataReader = C.ExecuteReader
            If R.Read Then
                ' Both callers clear the detail boxes first, so a cancelled P/O leaves the detail
                ' and credit boxes empty, and saving is then blocked.
                If R.Item("CANCEL_FLAG").ToString = "*" Then  'Cancelled.
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    TbxCustPoNo.Focus()
                    Exit Sub
                Else
                    TbxCustPoNo.Text = R.Item("CUST_PO_NO").ToString
                    TbxCustPoRefNo.Text = R.Item("CUST_REF_NO").ToString
                    TbxQuotationNo.Text = R.Item("QUOTATION_NO").ToString
                    TbxOrderDate.Text = R.Item("ORDER_DATE").ToString
                    TbxDeliveryDate.Text = R.Item("DUE_DATE").ToString
                    TbxCustCode.Text = R.Item("CUST_CODE").ToString
                    TbxCustName.Text = R.Item("CUST_NAME").ToString
                    TbxAddress1.Text = R.Item("ADDRESS1").ToString
                    TbxAddress2.Text = R.Item("ADDRESS2").ToString
                    ' The customer table's CREDIT column fills the payment term box; it does not
                    ' fill the credit boxes.
                    TbxPaymentTerm.Text = R.Item("CREDIT").ToString
                    TbxDeliveryPlace.Text = R.Item("PLACE_DELEVERY").ToString
                    ' The reader and connection must be closed before LoadCredit reopens sqlconn.
                    ' The Finally then calls Close again, which does nothing on a closed
                    ' connection.
                    R.Close()
                    sqlconn.Close()
                    LoadCredit(TbxCustCode.Text)
                End If
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                TbxCustPoNo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "Event"
    ''' <summary>
    ''' Re-enables the main menu entry so the form can be opened again.
    ''' </summary>
    Private Sub CSSMDO3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavCSSMDO3.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set once here, and every later handler reuses it. The viewer is
    ''' prepared with CSSMDO_Report, and BtnView later supplies its parameters.
    ''' </summary>
    Private Sub CSSMDO3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString)
        ReportViewerMini1.InitReport(New CSSMDO_Report)
        ClearControl()
    End Sub

    ''' <summary>
    ''' Details are cleared before the lookup so they never outlive an edited P/O number. Text made
    ''' only of spaces is reset to empty.
    ''' </summary>
    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        ClearCustPoNoDetail()
        If TbxCustPoNo.Text.Trim = "" Then
            TbxCustPoNo.Text = ""
            Exit Sub
        End If

        LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)
    End Sub

    ''' <summary>
    ''' Only the pallet number is required; all the other item fields may be blank.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The checks run in order: required pallet, row limit, duplicate. Rows.Find matches the
    ''' trimmed pallet number against DataTable1's primary key, so a repeated number is refused
    ''' before any row is built.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() Then
            If DataTable1.Rows.Count = MAX_ITEM Then
                MsgBox("Maximum Item is " & MAX_ITEM)
                Exit Sub
            End If

            If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
                MsgBox("This Item was already Added.")
                Exit Sub
            End If

            Try
                Dim DR As DataRow = DataTable1.NewRow
                ' Numbering continues from the highest item, so rows 1 to 3 give 4 and an empty
                ' table gives 1.
                DR.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                DR.Item("PALLETE_NO") = GTbxPalleteNo.Text.Trim
                DR.Item("MAT_SPEC") = GTbxSpec.Text.Trim
                DR.Item("SIZE") = GTbxSize.Text.Trim
                ' Blank part code or in-MC becomes DBNull. QTY and WT are set from the text as it
                ' is; if the column cannot take it, the exception reaches the Catch and no row is
                ' added.
                DR.Item("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
                DR.Item("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
                DR.Item("QTY") = GTbxQty.Text.Trim
                DR.Item("WT") = GTbxWt.Text.Trim
                DataTable1.Rows.Add(DR)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' GetDataSourceRowIndex maps the grid's row handle to the DataTable index, which differs once
    ''' the grid is sorted or filtered. AcceptChanges then removes the deleted row for good, so
    ''' RearrangeItem only touches live rows.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused row into the entry boxes and offers BtnUpdateRow. Nothing happens unless
    ''' the grid control has focus, so focus changes made while another control is active leave the
    ''' entry boxes alone.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused = False Then
            Exit Sub
        End If

        If DataTable1.Rows.Count > 0 Then
            GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
            GTbxInMC.Text = GridView1.GetFocusedRowCellValue("IN_MC").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same as GridView1_Click for keyboard navigation, keeping the entry boxes in step
    ''' with the focused row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = False Then
            Exit Sub
        End If

        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
            GTbxInMC.Text = GridView1.GetFocusedRowCellValue("IN_MC").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the entry boxes back into the focused row, with blanks becoming DBNull. ValidateRow
    ''' guarantees a pallet number, and ITEM is left untouched so the row keeps its number.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If ValidateRow() Then
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Try
                ' DR is typed as Object, so DR("...") binds late to DataRow's default Item
                ' property.
                Dim DR As Object = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                DR("PALLETE_NO") = IIf(GTbxPalleteNo.Text.Trim = "", DBNull.Value, GTbxPalleteNo.Text.Trim)
                DR("MAT_SPEC") = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
                DR("SIZE") = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)
                DR("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
                DR("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
                DR("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
                DR("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
                BtnUpdateRow.Visible = False
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dependent boxes are cleared first, so a failed lookup leaves no values from an earlier coil.
    ''' </summary>
    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        If GTbxPalleteNo.Text.Trim = "" Then
            GTbxPalleteNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim C As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' A coil qualifies only if it is received, not out and not cancelled. Its consign flag
            ' must match the check box, with null counted as ''. It must also be received before
            ' the day after the D/O date: a coil in at 23:00 on that date passes, and one in just
            ' after midnight does not.
            C.CommandText = " SELECT MC.MAT_NO, MC.IN_DATE, M.MAT_SPEC, MC.SIZE, MC.REMAIN_QTY, MC.REMAIN_WT " _
            & " FROM CS_Mother_Coil MC, CS_MATERIAL M " _
            & " WHERE MC.MAT_CODE = M.MAT_CODE " _
            & "   AND MC.IN_FLAG = '*' " _
            & "   AND MC.OUT_FLAG IS NULL " _
            & "   AND MC.CANCEL_FLAG IS NULL " _
            & "   AND ISNULL(MC.CONSIGN_FLAG,'') = @CONSIGN_FLAG " _
            & "   AND MC.IN_DATE < DATEADD(DAY,1,CONVERT(DATETIME,@DO_DATE,20)) " _
            & "   AND MC.MAT_NO = @MAT_NO "
            C.Parameters.AddWithValue("@MAT_NO", GTbxPalleteNo.Text.Trim)
            C.Parameters.AddWithValue("@DO_DATE", DateFunction.ThDate2DBDate(TbxDODate.Text.Trim))
            ' ChkConsign must be set before the pallet box is left, since it decides which coils
            ' this query can find.
            C.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(ChkConsign.Checked = True, "*", ""))
            Dim R As SqlClient.SqlDataReader = C.ExecuteReader
            If R.Read Then
                GTbxPalleteNo.Text = R.Item("MAT_NO").ToString
                GTbxSpec.Text = R.Item("MAT_SPEC").ToString
                GTbxSize.Text = R.Item("SIZE").ToString
                ' IN_MC is fixed to "COIL", the same constant the item query in TbxDONo_Leave
                ' returns.
                GTbxInMC.Text = "COIL"
                GTbxQty.Text = R.Item("REMAIN_QTY").ToString
                GTbxWt.Text = R.Item("REMAIN_WT").ToString
            Else
                MsgBox("This [Mat No.] not Found.")
                GTbxPalleteNo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Try
                sqlconn.Open()
                Dim T As SqlClient.SqlTransaction = sqlconn.BeginTransaction
                'Header.
                Dim CmdH As SqlClient.SqlCommand = sqlconn.CreateCommand
                CmdH.Connection = sqlconn
                CmdH.Transaction = T
                CmdH.CommandType = CommandType.StoredProcedure
                CmdH.CommandText = "[CS_DO3_HEADER]"
                ' A blank D/O box sends DBNull; whatever the procedure returns as output is then
                ' used for the details and shown afterward.
                CmdH.Parameters.AddWithValue("@P_DO_NO", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text.Trim))
                CmdH.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
                CmdH.Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDueDate.Text.Trim)))
                CmdH.Parameters.AddWithValue("@P_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
                CmdH.Parameters.AddWithValue("@P_CUST_PO_NO", IIf(TbxCustPoNo.Text.Trim = "", DBNull.Value, TbxCustPoNo.Text.Trim))
                CmdH.Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
                ' The flag is sent as "*" or DBNull; the pallet lookup's ISNULL(...,'') treats
                ' that null as the unchecked value.
                CmdH.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkConsign.Checked = True, "*", DBNull.Value))
                CmdH.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
                CmdH.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                CmdH.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
                CmdH.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output
                CmdH.ExecuteNonQuery()
                Dim OutputDONo As String = CStr(CmdH.Parameters("@P_OUT_DO_NO").Value)
                'Detail.
                Dim CmdD As SqlClient.SqlCommand = sqlconn.CreateCommand
                CmdD.Connection = sqlconn
                CmdD.Transaction = T
                CmdD.CommandType = CommandType.StoredProcedure
                CmdD.CommandText = "[CS_DO3_DETAIL]"
                CmdD.Parameters.AddWithValue("@P_DO_NO", OutputDONo)
                CmdD.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
                ' These parameters are declared once and reassigned per row. Only ITEM and the
                ' pallet number are sent; spec, size, quantity and weight in the grid are not
                ' passed.
                CmdD.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                CmdD.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                CmdD.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                Dim R As DataRow
                ' An empty DataTable1 saves a header with no details.
                For Each R In DataTable1.Rows
                    CmdD.Parameters("@P_ITEM").Value = R.Item("ITEM")
                    CmdD.Parameters("@P_MAT_NO").Value = R.Item("PALLETE_NO")
                    CmdD.ExecuteNonQuery()
                Next
                T.Commit()
                ' The D/O box receives the new number only after Commit succeeds.
                TbxDONo.Text = OutputDONo
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' BtnCancel is enabled only after TbxDONo_Leave finds an order, and ClearControl disables it
    ''' again. The procedure runs without a transaction, and the form is cleared only after it
    ''' succeeds.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim CmdH As SqlClient.SqlCommand = sqlconn.CreateCommand
                CmdH.CommandType = CommandType.StoredProcedure
                CmdH.CommandText = "[CS_DO3_CANCEL]"
                CmdH.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
                CmdH.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                CmdH.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ClearControl()
                TbxDONo.Text = ""
                TbxDONo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    ''' <summary>
    ''' ClearControl empties DataTable1 first, so the Fill below does not add to the previous
    ''' order's rows. Only orders of DO_TYPE '2' that are not cancelled are found.
    ''' </summary>
    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ClearControl()
        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim Found As Boolean
        Found = False
        Try
            sqlconn.Open()
            Dim C As SqlClient.SqlCommand = sqlconn.CreateCommand
            C.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE, REMARKS, CUST_PO_NO " _
            & " , convert(varchar(30),OUT_DATE,103) DELIVERY_DATE, CONSIGN_FLAG " _
            & " from CS_DO where DO_TYPE = '2' AND DO_NO = @DO_NO and CANCEL_FLAG IS NULL "
            C.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim R As SqlClient.SqlDataReader = C.ExecuteReader
            If R.Read Then
                TbxDONo.Text = R.Item("DO_NO").ToString
                TbxDODate.Text = R.Item("DO_DATE").ToString
                TbxDueDate.Text = R.Item("DUE_DATE").ToString
                TbxDeliveryDate.Text = R.Item("DELIVERY_DATE").ToString
                ' The box is checked only when the stored flag is exactly "*".
                ChkConsign.Checked = CBool(IIf(R.Item("CONSIGN_FLAG").ToString = "*", True, False))
                TbxRemark.Text = R.Item("REMARKS").ToString
                TbxCustPoNo.Text = R.Item("CUST_PO_NO").ToString
                BtnCancel.Enabled = True
                Found = True
            Else
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' LoadCustPoNoDetail overwrites TbxDeliveryDate with the P/O's due date, so the D/O's own
        ' delivery date is saved and restored around the call.
        If Found Then
            Dim DeliveryDate As String = TbxDeliveryDate.Text
            LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)
            TbxDeliveryDate.Text = DeliveryDate
            Try
                ' The connection is closed here, so Fill opens it and closes it again itself.
                Dim SA As New SqlClient.SqlDataAdapter
                SA.SelectCommand = sqlconn.CreateCommand
                SA.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, M.MAT_SPEC, DO.SIZE, DO.DO_QTY QTY, DO.DO_WT WT, 'COIL' IN_MC" _
                & " from CS_DO_ITEM DO, CS_MATERIAL M " _
                & " WHERE M.MAT_CODE = DO.MAT_CODE " _
                & "   AND DO.DO_NO = @DO_NO " _
                & " ORDER BY ITEM "
                SA.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                SA.Fill(DataTable1)
                ' Stored item numbers are replaced by 1, 2, 3 in ITEM order, so gaps such as 1, 2,
                ' 4 become 1, 2, 3.
                RearrangeItem(DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The report range runs from the shown D/O number to the same number, so only that one order
    ''' prints. The Catch restores the cursor before the message box so the wait cursor is not shown
    ''' during it.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("doNoFrom", TbxDONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("doNoTo", TbxDONo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region
End Class
