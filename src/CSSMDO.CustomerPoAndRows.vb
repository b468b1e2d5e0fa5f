' This partial form class loads a customer purchase order and maintains a grid of stock pallet
' rows held in DataTable1. Leaving the PO box calls LoadCustPoNoDetail, which fills the customer
' fields and then loads the delivery-place lookup and the credit figures through LoadCredit.
' Leaving the pallet box checks the pallet against finished-goods stock and the date in TbxDODate,
' and fills the row editor boxes. Add, update and delete write those boxes into DataTable1, and
' focusing a grid row copies it back into them. Every query shares the form-level sqlconn, which
' is opened and closed around each use, so the connection string set in the Load handler must
' already be in place.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid

Partial Public Class CSSMDO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the customer's outstanding amount as of today and the credit line, warns when the
    ''' amount is over the line, and then shades PanelControl2 once usage reaches 85% of the line.
    ''' </summary>
    Private Function LoadCredit(ByVal CustCode As String) As Boolean
        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            ' @CUST_CODE appears twice, once for the database function and once for the filter. A
            ' NULL CREDIT_LINE reads as 0.
            SqlComm.CommandText = "select DBO.GET_AR_AMT_BY_CUST(@CUST_CODE,@ORDER_DATE) CREDIT, ISNULL(CREDIT_LINE,0) CREDIT_LINE FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE"
            SqlComm.Parameters.AddWithValue("@CUST_CODE", CustCode)
            ' Today's date is formatted dd/MM/yyyy and passed through ThDate2DBDate before it goes
            ' to the database function.
            SqlComm.Parameters.AddWithValue("@ORDER_DATE", ThDate2DBDate(Date.Now.ToString("dd/MM/yyyy")))
            Dim DS As SqlDataReader = SqlComm.ExecuteReader

            If DS.Read() Then
                TbxCRCreditUsed.Text = DS.Item("CREDIT").ToString
                TbxCRCreditLine.Text = DS.Item("CREDIT_LINE").ToString

                ' CDec throws on empty text, for example from a NULL CREDIT. The Catch below
                ' reports it, and the 85% shading still runs on the shown values.
                If CDec(TbxCRCreditUsed.Text) > CDec(TbxCRCreditLine.Text) Then
                    MsgBox("Customer's credit is over maximum credit line.")
                    TbxCRCreditUsed.Focus()
                End If
            Else
                MsgBox("This [Customer] not Found.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' This runs after the Try, even when the lookup failed, and uses the boxes' current text.
        ' Val gives 0 for text it cannot parse. For example, a line of 100000 against 85000 used
        ' gives 85000 <= 85000, so the panel is shaded, while 84999 used is not. With both boxes
        ' empty, 0 <= 0 also shades the panel.
        If Val(TbxCRCreditLine.Text) * 0.85 <= Val(TbxCRCreditUsed.Text) Then
            ' Passing False as the last argument stops the panel following the default look and
            ' feel, so the flat style lets the LemonChiffon BackColor show. The other branch
            ' passes True to return to the default skin.
            PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Flat, False, False)
            PanelControl2.BackColor = Color.LemonChiffon
        Else
            PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Skin, False, True)
            PanelControl2.BackColor = Color.Transparent
        End If

    End Function

    ''' <summary>
    ''' Returns True for a blank PO number or a successful load. Returns False when the PO or
    ''' customer is not found, when either is cancelled, or when a query throws. TbxCustPoNo_Leave
    ''' puts focus back on the PO box when this returns False.
    ''' </summary>
    Private Function LoadCustPoNoDetail(ByVal CustPoNo As String) As Boolean
        If CustPoNo = "" Then Return True
        Dim res As Boolean = True
        ' The SALE-SCRAP PO number turns on ChkScrap, which lets GTbxPalleteNo_Leave accept
        ' pallets that have no ORDER_NO. In this branch the customer comes from whatever is
        ' already in TbxCustCode.
        If CustPoNo = "SALE-SCRAP" Then
            ChkScrap.Checked = True
            Try
                sqlconn.Open()
                Dim SqlComm As SqlCommand = sqlconn.CreateCommand
                SqlComm.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                                        " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
                SqlComm.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim ds As SqlDataReader = SqlComm.ExecuteReader
                If ds.Read Then
                    TbxCustName.Text = ds.Item("CUST_NAME").ToString
                    TbxAddress1.Text = ds.Item("ADDRESS1").ToString
                    TbxAddress2.Text = ds.Item("ADDRESS2").ToString
                    ' The customer's CREDIT column is shown in the payment-term box.
                    TbxPaymentTerm.Text = ds.Item("CREDIT").ToString

                Else
                    res = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                res = False
            Finally
                sqlconn.Close()
            End Try


        Else
            Try
                sqlconn.Open()
                Dim SqlComm As SqlCommand = sqlconn.CreateCommand
                ' The *= join keeps the PO row even when no customer matches, in which case the
                ' customer fields come back empty. The customer's cancel flag is aliased
                ' CUST_CANCEL_FLAG so it does not clash with the PO's own flag, and the dates use
                ' style 103 (dd/mm/yyyy).
                SqlComm.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " & _
                                        " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " & _
                                        " 	, convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " & _
                                        " 	, CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME, CONVERT(VARCHAR(10), C.CREDIT_EXPIRE_DATE, 103) CREDIT_EXPIRE_DATE, C.CANCEL_FLAG CUST_CANCEL_FLAG " & _
                                        " from CS_CUST_PO CP, CS_CUSTOMER C " & _
                                        " where CP.CUST_CODE *= C.CUST_CODE " & _
                                        "   and CP.CUST_PO_NO = @CUST_PO_NO "
                ' The filter takes the trimmed text of TbxCustPoNo.
                SqlComm.Parameters.AddWithValue("@CUST_PO_NO", TbxCustPoNo.Text.Trim)
                Dim ds As SqlDataReader = SqlComm.ExecuteReader
                If ds.Read Then
                    ' A cancelled PO still fills the fields below. Setting res to False only skips
                    ' the delivery-place and credit loading.
                    If ds.Item("CANCEL_FLAG").ToString = "*" Then
                        MsgBox("This [Cust P/O No.] was Cancelled.")
                        res = False
                    End If

                    ' A cancelled customer returns at once. Finally still closes the connection,
                    ' but none of the PO fields are filled.
                    If ds.Item("CUST_CANCEL_FLAG").ToString = "*" Then
                        MsgBox("Customer " + ds.Item("CUST_CODE") + " is Cancelled.")
                        Return False

                    End If

                    TbxCustPoNo.Text = ds.Item("CUST_PO_NO").ToString
                    TbxCustPoRefNo.Text = ds.Item("CUST_REF_NO").ToString
                    TbxQuotationNo.Text = ds.Item("QUOTATION_NO").ToString

                    TbxOrderDate.Text = ds.Item("ORDER_DATE").ToString
                    TbxCustCode.Text = ds.Item("CUST_CODE").ToString
                    TbxCustName.Text = ds.Item("CUST_NAME").ToString
                    TbxAddress1.Text = ds.Item("ADDRESS1").ToString
                    TbxAddress2.Text = ds.Item("ADDRESS2").ToString
                    TbxPaymentTerm.Text = ds.Item("CREDIT").ToString
                    TbxDeliveryPlace.Text = ds.Item("PLACE_DELEVERY").ToString
                    TbxCreditExpireDate.Text = ds.Item("CREDIT_EXPIRE_DATE").ToString

                Else
                    MsgBox("This [Cust P/O No.] not Found.")
                    res = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                res = False
            Finally
                sqlconn.Close()
            End Try
        End If

        ' This step runs only after a successful load. SqlDataAdapter.Fill opens and closes the
        ' closed connection itself, which leaves sqlconn closed so that LoadCredit can open it
        ' again.
        If res Then
            Try
                Dim CustDA As New SqlDataAdapter
                CustDA.SelectCommand = sqlconn.CreateCommand
                CustDA.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                CustDA.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim CustDT As New DataTable
                CustDA.Fill(CustDT)
                ' Only delivery places that are not cancelled appear. The lookup both shows and
                ' stores the place code.
                LueDeliveryPlace.Properties.DataSource = CustDT
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

                LoadCredit(TbxCustCode.Text)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return res
    End Function

    Private Sub CSSMDO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSMDO.Enabled = True
    End Sub

    Private Sub CSSMDO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set here before any handler opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        ReportViewerMini1.InitReport(New CSSMDO_Report)

        ClearControl()
    End Sub

    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        ' Clears the previous PO's details first, so a failed or blank entry leaves no stale
        ' customer data behind.
        ClearCustPoNoDetail()

        ' Text that is only spaces is reduced to empty and nothing is loaded.
        If TbxCustPoNo.Text.Trim = "" Then
            TbxCustPoNo.Text = ""
            Return
        End If

        If Not LoadCustPoNoDetail(TbxCustPoNo.Text.Trim) Then
            TbxCustPoNo.Focus()
            Return
        End If

    End Sub

    ''' <summary>
    ''' The pallet number is the only field required before a row is added or updated.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() Then
            ' The limit is tested by equality, so adding stops once the count reaches MAX_ITEM.
            If DataTable1.Rows.Count = MAX_ITEM Then
                MsgBox("Maximum Item is " & MAX_ITEM)
                Return
            Else
                ' Rows.Find searches DataTable1's primary key, so this duplicate check depends on
                ' that key being the pallet number.
                If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
                    MsgBox("This Item was already Added.")
                    Return
                End If
                Try

                    Dim DRow As DataRow = DataTable1.NewRow
                    ' ITEM numbers continue from the value FindMaxItem returns for the ITEM
                    ' column, plus one. For example, items 1 to 3 lead to 4.
                    DRow.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                    DRow.Item("PALLETE_NO") = GTbxPalleteNo.Text.Trim
                    DRow.Item("MAT_SPEC") = GTbxSpec.Text.Trim
                    DRow.Item("SIZE") = GTbxSize.Text.Trim
                    ' Blank part code and IN_MC are stored as DBNull. The other fields go in as
                    ' trimmed text, and if the DataRow cannot convert that text to a column's
                    ' type, the Catch reports the error.
                    DRow.Item("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
                    DRow.Item("IN_MC") = IIf(GTbxInMC.Text.Trim = "", DBNull.Value, GTbxInMC.Text.Trim)

                    DRow.Item("QTY") = GTbxQty.Text.Trim
                    DRow.Item("WT") = GTbxWt.Text.Trim
                    DRow.Item("ST_AREA") = GtbxWHCode.Text.Trim
                    DRow.Item("CUST_DATA") = GTbxCustData.Text.Trim
                    DataTable1.Rows.Add(DRow)

                    GTbxPalleteNo.Focus()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' GetDataSourceRowIndex maps the grid's row handle, which can differ under sorting, to the
        ' matching DataTable1 row.
        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from Rows at once. Without it, the row would
            ' stay in Deleted state, and reading it while renumbering would throw.
            DataTable1.AcceptChanges()

            'Call Reorderitem
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Copies a row into the editor boxes only when the user is working in the grid. Focus
        ' changes that come from code, such as a row being added, do not overwrite the boxes.
        If Not GridControl1.IsFocused Then Return
        If DataTable1.Rows.Count > 0 Then
            ' DBNull cells become empty text through ToString.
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
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Copies the row that receives focus into the editor with the same field mapping as the
        ' Click handler, and shows BtnUpdateRow only when a real row is focused.
        If Not GridControl1.IsFocused Then Return
        If e.FocusedRowHandle <> GridControl.InvalidRowHandle Then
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
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click

        If ValidateRow() Then
            If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                Dim FoundRow As DataRow = DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim)
                ' The pallet number may match only the row being edited itself. If it matches
                ' another row, the edit is refused as a duplicate.
                If FoundRow IsNot Nothing AndAlso FoundRow IsNot DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)) Then
                    MsgBox("This Item was already Added.")
                    Return
                End If
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    ' Unlike adding, updating stores every blank field as DBNull.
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
                ' Hides the update button so the next edit has to reselect a row.
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave

        ' Clears the detail boxes but not GTbxCustData, so customer data typed in earlier survives
        ' a new pallet lookup.
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GtbxWHCode.Text = ""

        If GTbxPalleteNo.Text.Trim = "" Then
            GTbxPalleteNo.Text = ""
            Return
        End If

        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            ' A pallet qualifies only if it is in stock, has no OUT_MC, and was received before
            ' the day after the DO date. A pallet received at any time on the DO date itself
            ' therefore still qualifies. ORDER_NO is turned from NULL into empty text so the stock
            ' check below catches it.
            SqlComm.CommandText = " SELECT FG.PACK_NO, M.MAT_SPEC, FG.SIZE, FG.PART_CODE, FG.IN_MC, FG.REMAIN_QTY, FG.REMAIN_WT, FG.CONSIGN_FLAG, ISNULL(FG.ORDER_NO,'') ORDER_NO " &
                                    " , FG.IN_FLAG ,FG.OUT_FLAG ,FG.OUT_MC ,FG.CANCEL_FLAG ,FG.OUT_NO,FG.ST_AREA " &
                                    " FROM CS_FINISH_GOODS FG, CS_MATERIAL M " &
                                    " WHERE FG.MAT_CODE = M.MAT_CODE " &
                                    "   AND FG.IN_FLAG = '*' " &
                                    "   AND FG.OUT_MC IS NULL " &
                                    "   AND FG.IN_DATE < DATEADD(DAY,1,CONVERT(DATETIME,@DO_DATE,20)) " &
                                    "   AND FG.PACK_NO = @PACK_NO "
            SqlComm.Parameters.AddWithValue("@PACK_NO", GTbxPalleteNo.Text.Trim)
            ' The DO date text passes through ThDate2DBDate before SQL Server converts it with
            ' style 20.
            SqlComm.Parameters.AddWithValue("@DO_DATE", ThDate2DBDate(TbxDODate.Text.Trim))
            Dim ds As SqlDataReader = SqlComm.ExecuteReader
            If ds.Read Then
                ' The checks run in order and the first match rejects the pallet: consignment, no
                ' order (unless scrap mode is on), already out, in use by another process,
                ' cancelled. A Return inside the Try still closes the connection in Finally and
                ' skips the order-sheet check.
                If ds.Item("CONSIGN_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] is for SUBCON Only.")
                    GTbxPalleteNo.Focus()
                    Return

                ElseIf ds.Item("ORDER_NO").ToString = "" And Not ChkScrap.Checked = True Then
                    MsgBox("This [Pallete No.] is Keep To Stock")
                    GTbxPalleteNo.Focus()
                    Return
                ElseIf ds.Item("OUT_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] is Out of Stock")
                    GTbxPalleteNo.Focus()
                    Return
                ElseIf ds.Item("OUT_NO").ToString <> "" Then
                    MsgBox("This [Pallete No.] Use in Process ['" & ds.Item("OUT_NO").ToString & "']")
                    GTbxPalleteNo.Focus()
                    Return
                ElseIf ds.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Pallete No.] was Cancelled.")
                    GTbxPalleteNo.Focus()
                    Return
                Else
                    ' Only a pallet that passes every check fills the editor. The quantity and
                    ' weight shown are the remaining amounts, not the original ones.
                    GTbxPalleteNo.Text = ds.Item("PACK_NO").ToString
                    GTbxSpec.Text = ds.Item("MAT_SPEC").ToString
                    GTbxSize.Text = ds.Item("SIZE").ToString
                    GTbxPartCode.Text = ds.Item("PART_CODE").ToString
                    GTbxInMC.Text = ds.Item("IN_MC").ToString

                    GTbxQty.Text = ds.Item("REMAIN_QTY").ToString
                    GTbxWt.Text = ds.Item("REMAIN_WT").ToString
                    GtbxWHCode.Text = ds.Item("ST_AREA").ToString
                End If
            Else
                MsgBox("This [Pallete No.] not Found.")

                GTbxPalleteNo.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' This check runs after the stock lookup succeeds or throws. A pallet already on an
        ' uncancelled order sheet is only warned about and focused. Its details stay in the boxes.
        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            SqlComm.CommandText = " SELECT PALLETE_NO, ORDER_SHEET_NO, JOB_NO FROM CS_ORDER_SHEET WHERE CANCEL_FLAG IS NULL AND PALLETE_NO = @PALLETE_NO "
            SqlComm.Parameters.AddWithValue("@PALLETE_NO", GTbxPalleteNo.Text.Trim)
            Dim ds As SqlDataReader = SqlComm.ExecuteReader
            If ds.Read Then
                MsgBox("This [Pallete No.] Use in Order Sheet No ['" & ds.Item("ORDER_SHEET_NO").ToString & "']")
                GTbxPalleteNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


    End Sub

End Class
