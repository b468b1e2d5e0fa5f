' Drives a customer-order entry form: a customer P/O number is looked up first, then pallets are
' checked against stock and collected as rows in DataTable1, which feeds GridView1. Leaving the
' P/O box clears the old detail and calls LoadCustPoNoDetail, which fills the customer fields and,
' on success, loads that customer's delivery places and calls LoadCredit. Leaving the pallet box
' looks up and screens the pallet into the G-prefixed edit boxes, which BtnAdd appends as a new
' row and BtnUpdateRow writes back over the focused row. All queries share the form's single
' sqlconn, which each step opens and closes in its own Try/Finally, so no step may run while
' another holds it open.
Imports System.Data.SqlClient

Partial Public Class CSSMTM
    Inherits System.Windows.Forms.Form

    Private Function LoadCredit(ByVal CustCode As String) As Boolean
        '---------------------
        'Select Credit Amount
        '---------------------
        Try
            ' sqlconn must be closed on entry, because Open on an already open connection throws
            ' and the Catch would only show that message; LoadCustPoNoDetail closes it before
            ' calling here.
            sqlconn.Open()
            Dim command As SqlCommand
            command = sqlconn.CreateCommand
            command.CommandText = "select DBO.GET_AR_AMT_BY_CUST(@CUST_CODE,@ORDER_DATE) CREDIT, ISNULL(CREDIT_LINE,0) CREDIT_LINE FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE"
            command.Parameters.AddWithValue("@CUST_CODE", CustCode)
            ' Credit used is measured as of today: the current date is formatted dd/MM/yyyy and
            ' passed through DateFunction.ThDate2DBDate before going to the database function.
            command.Parameters.AddWithValue("@ORDER_DATE", DateFunction.ThDate2DBDate(Date.Now.ToString("dd/MM/yyyy")))
            Dim reader As SqlDataReader = command.ExecuteReader
            If reader.Read Then
                TbxCRCreditUsed.Text = reader.Item("CREDIT").ToString
                TbxCRCreditLine.Text = reader.Item("CREDIT_LINE").ToString
                ' CDec throws on blank text, and the Catch then shows that message instead of the
                ' credit warning.
                If CDec(TbxCRCreditUsed.Text) <= CDec(TbxCRCreditLine.Text) Then
                Else
                    MsgBox("Customer's credit is over maximum credit line.")
                    TbxCRCreditUsed.Focus()
                End If
            Else
                ' On a missing customer the two credit boxes keep whatever they held before, and
                ' the panel colouring below is still worked out from those old values.
                MsgBox("This [Customer] not Found.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The panel is highlighted once usage reaches 85% of the line: with a line of 100000 and
        ' 85000 used, 85000 <= 85000, so it turns LemonChiffon. Val returns 0 for blank text, so
        ' two blank boxes (0 <= 0) also highlight it.
        If Val(TbxCRCreditLine.Text) * 0.85 <= Val(TbxCRCreditUsed.Text) Then
            PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Flat, False, False)
            PanelControl2.BackColor = Color.LemonChiffon
        Else
            PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Skin, False, True)
            PanelControl2.BackColor = Color.Transparent
        End If

    End Function

    Private Function LoadCustPoNoDetail(ByVal CustPoNo As String) As Boolean
        '-----------------------
        'Select CustPoNo Detail
        '-----------------------
        If CustPoNo = "" Then Return True

        Dim retVal As Boolean = True
        '## Check for scrap
        If CustPoNo = "SALE-SCRAP" Then
            ChkScrap.Checked = True

            '## Select Customer Infomation
            Try
                sqlconn.Open()
                Dim command As SqlCommand
                command = sqlconn.CreateCommand
                command.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  " _
                     & "from CS_CUSTOMER " _
                     & "where CUST_CODE = @CUST_CODE "
                ' The customer code comes from the text box rather than the parameter, so the user
                ' must have entered it before leaving the P/O box.
                command.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim reader As SqlDataReader = command.ExecuteReader
                If reader.Read Then
                    TbxCustName.Text = reader.Item("CUST_NAME").ToString
                    TbxAddress1.Text = reader.Item("ADDRESS1").ToString
                    TbxAddress2.Text = reader.Item("ADDRESS2").ToString
                    TbxPaymentTerm.Text = reader.Item("CREDIT").ToString
                Else
                    retVal = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                retVal = False
            Finally
                sqlconn.Close()
            End Try
        Else
            Try
                sqlconn.Open()
                Dim command As SqlCommand
                command = sqlconn.CreateCommand
                ' The legacy *= operator is a left outer join, so a P/O whose customer row is
                ' missing is still returned and its customer columns come back DBNull, which
                ' ToString turns into blank text. Style 103 formats the dates as dd/mm/yyyy.
                command.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " _
                     & " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " _
                     & " 	, convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " _
                     & " 	, CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME, CONVERT(VARCHAR(10), C.CREDIT_EXPIRE_DATE, 103) CREDIT_EXPIRE_DATE " _
                     & " from CS_CUST_PO CP, CS_CUSTOMER C " _
                     & " where CP.CUST_CODE *= C.CUST_CODE   " _
                     & " and CP.CUST_PO_NO = @CUST_PO_NO "
                ' This reads the text box rather than CustPoNo; the Leave handler passes that same
                ' trimmed text, so the two match.
                command.Parameters.AddWithValue("@CUST_PO_NO", TbxCustPoNo.Text.Trim)
                Dim reader As SqlDataReader = command.ExecuteReader
                If reader.Read Then
                    ' A cancelled P/O still fills every field below, but the False result makes
                    ' the caller refocus the P/O box and skips the delivery-place and credit
                    ' loading.
                    If reader.Item("CANCEL_FLAG").ToString = "*" Then
                        MsgBox("This [Cust P/O No.] was Cancelled.")
                        retVal = False
                    End If
                    TbxCustPoNo.Text = reader.Item("CUST_PO_NO").ToString
                    TbxCustPoRefNo.Text = reader.Item("CUST_REF_NO").ToString
                    TbxQuotationNo.Text = reader.Item("QUOTATION_NO").ToString
                    TbxOrderDate.Text = reader.Item("ORDER_DATE").ToString
                    TbxCustCode.Text = reader.Item("CUST_CODE").ToString
                    TbxCustName.Text = reader.Item("CUST_NAME").ToString
                    TbxAddress1.Text = reader.Item("ADDRESS1").ToString
                    TbxAddress2.Text = reader.Item("ADDRESS2").ToString
                    TbxPaymentTerm.Text = reader.Item("CREDIT").ToString
                    TbxDeliveryPlace.Text = reader.Item("PLACE_DELEVERY").ToString
                    TbxCreditExpireDate.Text = reader.Item("CREDIT_EXPIRE_DATE").ToString
                Else
                    MsgBox("This [Cust P/O No.] not Found.")
                    retVal = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                retVal = False
            Finally
                sqlconn.Close()
            End Try
        End If

        ' This runs only after the Try above has closed sqlconn. Fill opens a closed connection
        ' itself and closes it again, which leaves it closed for LoadCredit.
        If retVal Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' Only delivery places that are not cancelled are offered. The lookup both shows
                ' and stores the place code, in code order.
                da.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim dt As New DataTable
                da.Fill(dt)
                LueDeliveryPlace.Properties.DataSource = dt
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

                LoadCredit(TbxCustCode.Text)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return retVal

    End Function

    Private Sub CSSMTM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on once the form has closed.
        My.Forms.MainMenu1.NavCSSMTM.Enabled = True
    End Sub

    Private Sub CSSMTM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '## Define Connection String
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
        ReportViewerMini1.InitReport(New CSSMTM_Report)
        ReportViewerMini2.InitReport(New CSSMTR001_Report)
        ClearControl()
    End Sub

    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        ' Old P/O detail is cleared first, so a blank or rejected number never leaves the previous
        ' customer's data on screen.
        ClearCustPoNoDetail()
        If TbxCustPoNo.Text.Trim = "" Then
            TbxCustPoNo.Text = ""
            Return
        End If

        If LoadCustPoNoDetail(TbxCustPoNo.Text.Trim) = False Then
            TbxCustPoNo.Focus()
        End If
    End Sub

    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() = False Then Return
        ' The limit test uses equality, so adding stops once the row count reaches MAX_ITEM.
        If DataTable1.Rows.Count = MAX_ITEM Then
            MsgBox("Maximum Item is " & MAX_ITEM)
            Return
        End If
        ' Rows.Find searches DataTable1's primary key with the pallet number, which stops the same
        ' pallet from being added twice.
        If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
            MsgBox("This Item was already Added.")
            Return
        End If

        Try
            Dim dr As DataRow = DataTable1.NewRow
            ' ITEM numbers run on from the highest one present: if rows hold items 1, 2 and 3, the
            ' new row gets 4.
            dr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            dr("PALLETE_NO") = GTbxPalleteNo.Text.Trim
            dr("MAT_SPEC") = GTbxSpec.Text.Trim
            dr("SIZE") = GTbxSize.Text.Trim
            ' Only PART_CODE and IN_MC turn blank input into DBNull here; the other columns store
            ' the trimmed text even when it is empty.
            dr("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
            dr("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
            dr("QTY") = GTbxQty.Text.Trim
            dr("WT") = GTbxWt.Text.Trim
            dr("ST_AREA") = GtbxWHCode.Text.Trim
            dr("CUST_DATA") = GTbxCustData.Text.Trim
            DataTable1.Rows.Add(dr)
            ' Focus goes back to the pallet box, ready for the next pallet number to be scanned or
            ' typed.
            GTbxPalleteNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the grid's row handle, which can differ from the table
            ' position once the grid is sorted, to the DataTable1 index. AcceptChanges then
            ' removes the deleted row outright, so Rows.Count and later index lookups no longer
            ' see it.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            ' With the focused row gone, the edit boxes no longer match a row, so update is hidden
            ' until a row is picked again.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        '## Gripper click
        If GridControl1.IsFocused = True Then
            If DataTable1.Rows.Count > 0 Then
                '## Populate data into EditTextBox
                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxInMC.Text = GridView1.GetFocusedRowCellValue("IN_MC").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GtbxWHCode.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString

                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If

        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = True Then
            ' Does the same copy as the click handler, but keys on whether the new row handle is
            ' valid, so moving the focus off every row hides the update button.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                '## populate data into EditTextBox
                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxInMC.Text = GridView1.GetFocusedRowCellValue("IN_MC").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GtbxWHCode.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString

                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If

        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If ValidateRow() = False Then Return
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Try
            ' Unlike BtnAdd, every column here turns blank input into DBNull. ValidateRow has
            ' already refused a blank pallet number, so PALLETE_NO always gets text.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("PALLETE_NO") = IIf(GTbxPalleteNo.Text.Trim = "", DBNull.Value, GTbxPalleteNo.Text.Trim)
                .Item("MAT_SPEC") = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
                .Item("SIZE") = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)
                .Item("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
                .Item("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
                .Item("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
                .Item("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
                .Item("ST_AREA") = IIf(GtbxWHCode.Text.Trim = "", DBNull.Value, GtbxWHCode.Text.Trim)
                .Item("CUST_DATA") = IIf(GTbxCustData.Text.Trim = "", DBNull.Value, GTbxCustData.Text.Trim)

            End With
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On failure the update button stays visible, so the user can correct the boxes
                ' and try again.
                Return
            End Try

            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave
        ' The detail boxes are cleared before the lookup, so a rejected or unknown pallet leaves
        ' them empty. The store-area and customer-data boxes are not cleared here.
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""

        If GTbxPalleteNo.Text.Trim = "" Then
            GTbxPalleteNo.Text = ""
            Return
        End If

        Try
            sqlconn.Open()
            Dim command As SqlCommand
            command = sqlconn.CreateCommand
            ' Only pallets still in stock (IN_FLAG set and no OUT_MC) are found. IN_DATE must fall
            ' before the day after the DO date, so a pallet received at any time on the DO day
            ' itself still qualifies. The left join brings in DO_NO from temporary DO items
            ' whenever the pallet is already on one.
            command.CommandText = " SELECT FG.PACK_NO, M.MAT_SPEC, FG.SIZE, FG.PART_CODE, FG.IN_MC, FG.REMAIN_QTY, FG.REMAIN_WT, FG.CONSIGN_FLAG, ISNULL(FG.ORDER_NO,'') ORDER_NO " _
                & " , FG.IN_FLAG ,FG.OUT_FLAG ,FG.OUT_MC ,FG.CANCEL_FLAG ,FG.OUT_NO,FG.ST_AREA, T.DO_NO " _
                & " FROM CS_FINISH_GOODS FG LEFT JOIN CS_DO_TEMP_ITEM T ON FG.PACK_NO = T.PACK_NO, CS_MATERIAL M " _
                & " WHERE FG.MAT_CODE = M.MAT_CODE " _
                & "   AND FG.IN_FLAG = '*' " _
                & "   AND FG.OUT_MC IS NULL " _
                & "   AND FG.IN_DATE < DATEADD(DAY,1,CONVERT(DATETIME,@DO_DATE,20)) " _
                & "   AND FG.PACK_NO = @PACK_NO "

            command.Parameters.AddWithValue("@PACK_NO", GTbxPalleteNo.Text.Trim)
            ' The DO date text goes through DateFunction.ThDate2DBDate and is then read with
            ' CONVERT style 20, so that function's output has to be in that yyyy-mm-dd form.
            command.Parameters.AddWithValue("@DO_DATE", DateFunction.ThDate2DBDate(TbxDODate.Text.Trim))
            Dim reader As SqlDataReader = command.ExecuteReader
            If reader.Read Then

                ' Each rejection below shows a message and refocuses the box, then Returns.
                ' Finally still closes sqlconn, but the order-sheet check further down is skipped.
                ' The checks run in this order and only the first that matches is reported.
                If reader.Item("CONSIGN_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] is for SUBCON Only.")
                    GTbxPalleteNo.Focus()
                    Return
                End If


                ' ISNULL in the query turns a missing order number into blank text, so any pallet
                ' without one is refused unless the scrap box is ticked.
                If reader.Item("ORDER_NO").ToString = "" And ChkScrap.Checked = False Then
                    MsgBox("This [Pallete No.] is Keep To Stock")
                    GTbxPalleteNo.Focus()
                    Return
                End If

                If reader.Item("OUT_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] is Out of Stock")
                    GTbxPalleteNo.Focus()
                    Return
                End If

                If reader.Item("OUT_NO").ToString <> "" Then
                    MsgBox("This [Pallete No.] Use in Process ['" & reader.Item("OUT_NO").ToString & "']")
                    GTbxPalleteNo.Focus()
                    Return
                End If

                If reader.Item("DO_NO").ToString <> "" Then
                    MsgBox("This [Pallete No.] Already issued Temp DO No. ['" & reader.Item("DO_NO").ToString & "']")
                    GTbxPalleteNo.Focus()
                    Return
                End If

                If reader.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] was Cancelled.")
                    GTbxPalleteNo.Focus()
                    Return
                End If

                GTbxPalleteNo.Text = reader.Item("PACK_NO").ToString
                GTbxSpec.Text = reader.Item("MAT_SPEC").ToString
                GTbxSize.Text = reader.Item("SIZE").ToString
                GTbxPartCode.Text = reader.Item("PART_CODE").ToString
                GTbxInMC.Text = reader.Item("IN_MC").ToString
                GTbxQty.Text = reader.Item("REMAIN_QTY").ToString
                GTbxWt.Text = reader.Item("REMAIN_WT").ToString
                GtbxWHCode.Text = reader.Item("ST_AREA").ToString
            Else
                MsgBox("This [Pallete No.] not Found.")
                GTbxPalleteNo.Focus()
                Return
            End If
        Catch ex As Exception
            ' A failed query only shows its message and then falls through, so the order-sheet
            ' check below still runs.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'if found on order sheet
        Try
            sqlconn.Open()
            Dim command As SqlCommand
            command = sqlconn.CreateCommand
            command.CommandText = " SELECT PALLETE_NO, ORDER_SHEET_NO, JOB_NO FROM CS_ORDER_SHEET WHERE CANCEL_FLAG IS NULL AND PALLETE_NO = @PALLETE_NO "
            command.Parameters.AddWithValue("@PALLETE_NO", GTbxPalleteNo.Text.Trim)
            Dim reader As SqlDataReader = command.ExecuteReader
            ' A pallet on any order sheet that is not cancelled is refused after it has been
            ' loaded: the detail boxes are cleared again and focus returns to the pallet box.
            If reader.Read Then
                MsgBox("This [Pallete No.] Use in Order Sheet No ['" & reader.Item("ORDER_SHEET_NO").ToString & "']")
                GTbxSpec.Text = ""
                GTbxSize.Text = ""
                GTbxPartCode.Text = ""
                GTbxInMC.Text = ""
                GTbxQty.Text = ""
                GTbxWt.Text = ""
                GTbxPalleteNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
