' Backs a delivery-order entry form that loads a customer P/O header from SQL Server and keeps an
' in-memory DataTable1 of pallet rows shown in GridView1. Every query shares the form's single
' sqlconn, whose connection string is set in the Load handler. Each direct reader opens sqlconn
' and closes it in its Finally. Leaving TbxCustPoNo runs LoadCustPoNoDetail, which fills the
' header and then the delivery-place lookup. Leaving GTbxPalleteNo fetches one finished-goods
' pallet into the edit boxes, which BtnAdd_Click copies into a new grid row and BtnUpdateRow_Click
' writes back over the focused row.
Imports System.Data.SqlClient
Imports FenvoRix.DateFunction

Partial Public Class CSSMDO2
    Inherits System.Windows.Forms.Form

    ''----------------------------------------------------------------------------
    '' Load Customer Po No Detial 
    ''----------------------------------------------------------------------------
    Private Function LoadCustPoNoDetail(ByVal CustPoNo As String) As Boolean
        ' A blank P/O number means there is nothing to load, so it counts as success and the
        ' header is left as the caller cleared it.
        If CustPoNo = "" Then Return True

        Dim bRet As Boolean = True
        Try
            ' The Finally below closes sqlconn on every path, including the early Return False for
            ' a cancelled customer.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' The old *= operator is a left outer join, so a P/O whose customer code has no
            ' CS_CUSTOMER row still comes back, with blank customer columns.
            sqlcmd.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " & _
             " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " & _
             " 	, convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " & _
             " 	, CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME, CONVERT(VARCHAR(10), C.CREDIT_EXPIRE_DATE, 103) CREDIT_EXPIRE_DATE, C.CANCEL_FLAG CUST_CANCEL_FLAG " & _
             " from CS_CUST_PO CP, CS_CUSTOMER C " & _
             " where CP.CUST_CODE *= C.CUST_CODE " & _
             "   and CP.CUST_PO_NO = @CUST_PO_NO "
            sqlcmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCustPoNo.Text.Trim)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                ' A cancelled P/O only sets bRet False and still fills the header, whereas a
                ' cancelled customer returns at once with nothing filled.
                If dr.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    bRet = False
                End If
                If dr.Item("CUST_CANCEL_FLAG").ToString = "*" Then
                    MsgBox("Customer " + dr.Item("CUST_CODE") + " is Cancelled.")
                    ' Returning here skips both the header fill and the delivery-place and credit
                    ' load after the Try.
                    Return False
                End If

                TbxCustPoNo.Text = dr.Item("CUST_PO_NO").ToString
                TbxCustPoRefNo.Text = dr.Item("CUST_REF_NO").ToString
                TbxQuotationNo.Text = dr.Item("QUOTATION_NO").ToString
                TbxOrderDate.Text = dr.Item("ORDER_DATE").ToString
                TbxCustCode.Text = dr.Item("CUST_CODE").ToString
                TbxCustName.Text = dr.Item("CUST_NAME").ToString
                TbxAddress1.Text = dr.Item("ADDRESS1").ToString
                TbxAddress2.Text = dr.Item("ADDRESS2").ToString
                TbxPaymentTerm.Text = dr.Item("CREDIT").ToString
                TbxDeliveryPlace.Text = dr.Item("PLACE_DELEVERY").ToString
                TbxCreditExpireDate.Text = dr.Item("CREDIT_EXPIRE_DATE").ToString
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                bRet = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            bRet = False
        Finally
            sqlconn.Close()
        End Try

        ' The delivery places load only while bRet is True. A cancelled P/O fills the header but
        ' gets no delivery places. An exception in the first query sets bRet False, so this block
        ' is skipped and the function reports failure.
        If bRet Then
            Try
                Dim cmd As New SqlDataAdapter
                ' SqlDataAdapter.Fill opens and closes the closed sqlconn itself, so this block
                ' needs no Open or Close.
                cmd.SelectCommand = sqlconn.CreateCommand
                cmd.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                cmd.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim tb As New DataTable
                cmd.Fill(tb)
                ' Both the display and value members are the place code, so the lookup shows and
                ' returns the same code.
                LueDeliveryPlace.Properties.DataSource = tb
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

                ' Load สำคัญจำนวนวัน
                LoadCredit(TbxCustCode.Text)

            Catch ex As Exception
                ' A failure here is only reported and leaves bRet True, so the caller still treats
                ' the P/O as loaded.
                MsgBox(ex.Message)
            End Try
        End If

        Return bRet
    End Function

    Private Sub CSSMDO2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry for this form once the form is closed.
        MainMenu1.NavCSSMDO2.Enabled = True
    End Sub

    ''----------------------------------------------------------------------------
    '' Form Load 
    ''----------------------------------------------------------------------------
    Private Sub CSSMDO2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any handler opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        ReportViewerMini1.InitReport(New CSSMDO_Report)

        ClearControl()
    End Sub

    ''----------------------------------------------------------------------------
    '' Cust PO No Leave 
    ''----------------------------------------------------------------------------
    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        ' Clearing runs before the blank check, so emptying the P/O box also resets the header.
        ClearCustPoNoDetail()

        If TbxCustPoNo.Text.Trim = "" Then
            ' A whitespace-only entry is normalised to an empty box.
            TbxCustPoNo.Text = ""
            Return
        End If

        If Not LoadCustPoNoDetail(TbxCustPoNo.Text.Trim) Then
            ' On any failure, focus goes back to the P/O box so the user can correct it.
            TbxCustPoNo.Focus()
        End If
    End Sub

    Private Function ValidateRow() As Boolean
        ' Only the pallet number is required. Every other field may be blank.
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Not ValidateRow() Then Return

        ' Check Duplicate Key
        If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
            MsgBox("This Item was already Added.")
            Return
        End If

        Try
            ' Add RowData
            Dim NewRow As DataRow
            NewRow = DataTable1.NewRow()
            ' ITEM is numbered one past what FindMaxItem returns. For example, if it returns 3,
            ' the new row gets 4.
            NewRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            NewRow("PALLETE_NO") = GTbxPalleteNo.Text.Trim
            NewRow("MAT_SPEC") = GTbxSpec.Text.Trim
            NewRow("SIZE") = GTbxSize.Text.Trim
            ' A blank part code or IN_MC is stored as DBNull. QTY, WT, ST_AREA and CUST_DATA below
            ' are stored as trimmed text even when blank.
            NewRow("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
            NewRow("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
            NewRow("QTY") = GTbxQty.Text.Trim
            NewRow("WT") = GTbxWt.Text.Trim
            NewRow("ST_AREA") = GtbxWHCode.Text.Trim
            NewRow("CUST_DATA") = GTbxCustData.Text.Trim
            DataTable1.Rows.Add(NewRow)

            GTbxPalleteNo.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''----------------------------------------------------------------------------
    '' Delete Select Rows 
    ''----------------------------------------------------------------------------
    Private Sub BtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' InvalidRowHandle is the grid's invalid row handle, meaning no row has focus.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the view's row handle to the DataTable index, which can
            ' differ once the grid is sorted or filtered.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row for good, so RearrangeItem renumbers ITEM over
            ' only the remaining rows.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")

            ' The edit boxes no longer match a focused row after the delete, so the update button
            ' is hidden.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' The grid-focus guard stops row changes made while the user is elsewhere from overwriting
        ' the edit boxes.
        If GridControl1.IsFocused() Then
            If DataTable1.Rows.Count > 0 Then
                ' ToString turns a DBNull cell into an empty string, so null columns show as blank
                ' boxes.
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

    ''' <summary>
    ''' Does the same fill as the click handler but reacts to keyboard or programmatic focus moves.
    ''' The click handler covers re-clicking the row that already has focus.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused() Then
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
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

    ''----------------------------------------------------------------------------
    '' Update Data Row Fom the Edit 
    ''----------------------------------------------------------------------------
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' Update needs the same pallet-number rule as Add. Unlike Add, there is no duplicate check
        ' here.
        If Not ValidateRow() Then Return

        ' Check Validate
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If

        ' Update when edit
        Dim UpdRow As Object = Nothing
        Try
        ' UpdRow is typed Object, so BeginEdit, the column setters and CancelEdit are late-bound
        ' calls on the DataRow.
        UpdRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
        UpdRow.BeginEdit()
        ' Every blank box becomes DBNull on update, including QTY and WT, which Add stores as
        ' empty text.
        UpdRow("PALLETE_NO") = IIf(GTbxPalleteNo.Text.Trim = "", DBNull.Value, GTbxPalleteNo.Text.Trim)
        UpdRow("MAT_SPEC") = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
        UpdRow("SIZE") = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)
        UpdRow("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
        UpdRow("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)
        UpdRow("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
        UpdRow("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
        UpdRow("ST_AREA") = IIf(GtbxWHCode.Text.Trim = "", DBNull.Value, GtbxWHCode.Text.Trim)
        UpdRow("CUST_DATA") = IIf(GTbxCustData.Text.Trim = "", DBNull.Value, GTbxCustData.Text.Trim)
        UpdRow.EndEdit()

        BtnUpdateRow.Visible = False
        Catch ex As Exception
            ' Any exception from a setter or from EndEdit cancels the pending edit, so the row
            ' keeps its previous values.
            If UpdRow IsNot Nothing Then UpdRow.CancelEdit()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''----------------------------------------------------------------------------
    '' LeaveFocus on Pallete No
    '' Auto Update From Pallete Information
    ''----------------------------------------------------------------------------
    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave
        ' The pallet-derived boxes are cleared first, so a rejected or missing pallet leaves them
        ' empty. GTbxCustData is not touched.
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GtbxWHCode.Text = ""


        ' A blank pallet number just clears the boxes and skips the query.
        If GTbxPalleteNo.Text.Trim = "" Then
            GTbxPalleteNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand

            ' Only pallets that are marked in, have no out, out-MC or out number, and are not
            ' cancelled qualify. The IN_DATE test adds one day to the DO date, so anything
            ' received up to the end of that day matches.
            cmd.CommandText = " SELECT FG.PACK_NO, M.MAT_SPEC, FG.SIZE, FG.PART_CODE" & _
             ", FG.IN_MC, FG.REMAIN_QTY, FG.REMAIN_WT, FG.CONSIGN_FLAG" & _
             ",FG.ST_AREA, ISNULL(FG.ORDER_NO,'') ORDER_NO " & _
             " FROM CS_FINISH_GOODS FG, CS_MATERIAL M " & _
             " WHERE FG.MAT_CODE = M.MAT_CODE " & _
             "   AND FG.IN_FLAG = '*' " & _
             "   AND FG.OUT_FLAG IS NULL " & _
             "   AND FG.OUT_MC IS NULL " & _
             "   AND FG.CANCEL_FLAG IS NULL " & _
             "   AND FG.OUT_NO IS NULL " & _
             "   AND FG.IN_DATE < DATEADD(DAY,1,CONVERT(DATETIME,@DO_DATE,20)) " & _
             "   AND FG.PACK_NO = @PACK_NO "
            cmd.Parameters.AddWithValue("@PACK_NO", GTbxPalleteNo.Text.Trim)
            ' @DO_DATE is converted with SQL style 20 (yyyy-mm-dd), so ThDate2DBDate's result must
            ' be in that layout.
            cmd.Parameters.AddWithValue("@DO_DATE", ThDate2DBDate(TbxDODate.Text.Trim))

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' A null CONSIGN_FLAG rejects the pallet. Exit Sub still runs the Finally, which
                ' closes sqlconn.
                If IsDBNull(dr.Item("CONSIGN_FLAG")) Then
                    MsgBox("This [Pallete No.] is not for SUBCON.")
                    GTbxPalleteNo.Focus()
                    Exit Sub
                End If
                ' ORDER_NO comes back through ISNULL as '', so a pallet with no order fails this
                ' comparison rather than throwing.
                If dr.Item("ORDER_NO").ToString = "" Then
                    MsgBox("This [Pallete No.] is Keep To Stock")
                    GTbxPalleteNo.Focus()
                    Exit Sub
                End If

                ' The pallet box is rewritten with PACK_NO as stored, replacing the user's trimmed
                ' entry.
                GTbxPalleteNo.Text = dr.Item("PACK_NO").ToString
                GTbxSpec.Text = dr.Item("MAT_SPEC").ToString
                GTbxSize.Text = dr.Item("SIZE").ToString
                GTbxPartCode.Text = dr.Item("PART_CODE").ToString
                GTbxInMC.Text = dr.Item("IN_MC").ToString
                GTbxQty.Text = dr.Item("REMAIN_QTY").ToString
                GTbxWt.Text = dr.Item("REMAIN_WT").ToString
                GtbxWHCode.Text = dr.Item("ST_AREA").ToString

            Else
                MsgBox("This [Pallete No.] not Found.")
                GTbxPalleteNo.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

End Class
