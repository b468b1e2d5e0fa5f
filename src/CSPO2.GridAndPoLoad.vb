' Handles the purchase-order form's item grid and the loading of an existing PO into the form.
' When a grid cell changes, the change handler finds the edited DataRow, then does one of three
' things: it rebuilds the material-code and size pick lists from SPEC and the chosen code, it
' copies selections into MAT_CODE and SIZE, or it recomputes the line AMOUNT. It then commits
' DataTable1 and calls CalTotalAmount. Leaving the PO box clears the form and reads the PO header
' joined with supplier and customer. Only when the header is found does it fill DataTable1 with
' the PO items and read the booked PO and invoice amounts. Every query block opens and closes the
' shared sqlconn itself.
Imports System.Data.SqlClient

Partial Public Class CSPO2
    Inherits System.Windows.Forms.Form

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("SPEC") Then
            Dim ROW As DataRow = Nothing
            ' Each column block finds the row the same way. Handle -999998 is read straight from
            ' the view. Any other handle goes through GetDataSourceRowIndex, because a row's
            ' position in the view can differ from its index in DataTable1 once the grid is sorted
            ' or grouped.
            If e.RowHandle = -999998 Then
                ROW = GridView1.GetDataRow(e.RowHandle)
            Else
                ROW = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' A blank SPEC leaves the current material-code list as it is.
            If ROW("SPEC").ToString <> "" Then
                GenMatCodeCbo(ROW("SPEC").ToString)
            End If

        End If
        If e.Column Is GridView1.Columns("MAT_CODE_SELECT") Then
            Dim ROW As DataRow = Nothing
            If e.RowHandle = -999998 Then
                ROW = GridView1.GetDataRow(e.RowHandle)
            Else
                ROW = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            If ROW("MAT_CODE_SELECT").ToString <> "" Then
                ' The chosen code is stored as the row's MAT_CODE before the size list is rebuilt
                ' for that code.
                ROW("MAT_CODE") = ROW("MAT_CODE_SELECT").ToString
                GenSizeCbo(ROW("MAT_CODE_SELECT").ToString)
            End If
        End If
        If e.Column Is GridView1.Columns("MAT_SIZE_SELECT") Then
            Dim ROW As DataRow = Nothing
            If e.RowHandle = -999998 Then
                ROW = GridView1.GetDataRow(e.RowHandle)
            Else
                ROW = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            If ROW("MAT_SIZE_SELECT").ToString <> "" Then
                ROW("MAT_SIZE_SELECT") = ROW("MAT_SIZE_SELECT").ToString
            End If
        End If
        If e.Column Is GridView1.Columns("MAT_SIZE_SELECT") Then
            Dim ROW As DataRow = Nothing
            If e.RowHandle = -999998 Then
                ROW = GridView1.GetDataRow(e.RowHandle)
            Else
                ROW = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Copies the chosen size into SIZE; a blank selection leaves SIZE unchanged.
            If ROW("MAT_SIZE_SELECT").ToString <> "" Then
                ROW("SIZE") = ROW("MAT_SIZE_SELECT").ToString
            End If
        End If
        ' AMOUNT is recomputed whenever quantity, weight, price or the amount basis changes.
        If e.Column Is GridView1.Columns("QTY") Or
           e.Column Is GridView1.Columns("WT") Or
           e.Column Is GridView1.Columns("UNIT_PRICE") Or
           e.Column Is GridView1.Columns("AMOUNT_TYPE") Then

            Dim ROW As DataRow = Nothing
            If e.RowHandle = -999998 Then
                ROW = GridView1.GetDataRow(e.RowHandle)
            Else
                ROW = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            Dim AMOUNT As Decimal = 0
            Dim QTY As Decimal = 0
            Dim WT As Decimal = 0
            Dim UNIT_PRICE As Decimal = 0


            ' A blank or DBNull cell (DBNull.ToString gives an empty string) counts as zero. Any
            ' other value is converted implicitly to Decimal.
            If ROW("QTY").ToString = "" Then
                QTY = 0
            Else
                QTY = ROW("QTY")
            End If
            If ROW("WT").ToString = "" Then
                WT = 0
            Else
                WT = ROW("WT")
            End If
            If ROW("UNIT_PRICE").ToString = "" Then
                UNIT_PRICE = 0
            Else
                UNIT_PRICE = ROW("UNIT_PRICE")
            End If

            ' KGS multiplies by weight, PCS by quantity, and LOT takes the unit price as the whole
            ' amount. Any other AMOUNT_TYPE leaves AMOUNT at 0. For example, KGS with WT 12.5 and
            ' UNIT_PRICE 3.333 gives 41.6625.
            If ROW("AMOUNT_TYPE").ToString = "KGS" Then
                'Cal amount
                AMOUNT = WT * UNIT_PRICE
            ElseIf ROW("AMOUNT_TYPE").ToString = "PCS" Then
                AMOUNT = QTY * UNIT_PRICE
            ElseIf ROW("AMOUNT_TYPE").ToString = "LOT" Then
                AMOUNT = UNIT_PRICE
            End If
            ' Decimal.Round rounds a midpoint to even, so 41.6625 becomes 41.66 and 41.665 also
            ' becomes 41.66.
            ROW("AMOUNT") = Decimal.Round(AMOUNT, 2)
        End If
        ' Runs after an edit to any column and marks every row Unchanged, so row states no longer
        ' show which rows were edited.
        DataTable1.AcceptChanges()

        CalTotalAmount()
    End Sub

    ''' <summary>
    ''' Moving between rows also refreshes the total.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        CalTotalAmount()
    End Sub

    ''' <summary>
    ''' Leaving the PO box clears the form first, so a blank, missing or cancelled PO leaves an
    ''' empty screen.
    ''' </summary>
    Private Sub TbxPONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
        ClearControl()
        ' A blank PO number leaves the cleared form as it is.
        If TbxPONo.Text.Trim = "" Then Exit Sub

        ' Set only once the header has loaded. It decides whether the item and booking queries
        ' run.
        Dim found As Boolean = False
        Try
            ' The Finally block closes sqlconn even when the cancelled or not-found branches leave
            ' through Exit Sub.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' Style 103 formats ORDER_DATE as dd/mm/yyyy. The LEFT JOINs still return the PO when
            ' its supplier or customer code has no match; those columns then come back empty.
            cmd.CommandText = " select P.PO_NO, convert(varchar(30),P.ORDER_DATE,103) ORDER_DATE " & _
                            "   , P.DELI_DATE DELI_DATE, P.PO_REF_NO, P.DELI_PLACE  " & _
                            vbTab & ", P.SUP_CODE, S.NAME_ENG, S.ADDRESS1, S.ADDRESS2, S.DOMESTIC, S.CREDIT, S.VAT VAT_PERCENT  " & _
                            vbTab & ", P.CURRENCY_TYPE, P.MAX_COIL_WT, P.CUST_CODE, C.CUST_NAME  " & _
                            vbTab & ", P.CONSIGNEE, P.CHECKED_BY, P.APPROVE_BY, P.SUBTOTAL, P.VAT, P.TOTAL  " & _
                            vbTab & ", P.REMARKS, P.USER_ID, P.CANCEL_FLAG, P.LAMINATE, P.CUST_PO_NO, P.COMMODITY_NAME, P.SHIPPING_MARK, P.APPROVE_FLAG, P.BOOK_TYPE, P.PAYMONTH, P.PAYYEAR, P.SHIPMONTH, P.SHIPYEAR   " & _
                            ", P.T_TOLERANCE_PLUS, P.T_TOLERANCE_MINUS, P.PO_ID, P.HV, P.LME, P.EX_RATE, P.RM, P.CER_OF_ORIGIN  " & _
                            "from CS_PO P LEFT JOIN CS_SUPPLY S ON P.SUP_CODE = S.SUP_CODE " & _
                            "LEFT JOIN CS_CUSTOMER C ON P.CUST_CODE = C.CUST_CODE  " & _
                            "where P.PO_NO = @PO_NO "


            cmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' Only the first matching header row is used.
            If dr.Read Then
                ' For a cancelled PO, found stays False, so no items or booking amounts are
                ' loaded.
                If dr("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [PO No.] was Cancelled.")
                    TbxPONo.Focus()
                    Exit Sub
                End If

                TbxPONo.Text = dr("PO_NO").ToString
                TbxSupplierPO.Text = dr("CUST_PO_NO").ToString

                LueBOOK_TYPE.EditValue = dr("BOOK_TYPE").ToString
                CboDeliveryDate.Text = dr("DELI_DATE").ToString
                TbxOrderDate.Text = dr("ORDER_DATE").ToString
                CboSupplierCode.Text = dr("SUP_CODE").ToString
                TbxSupplierName.Text = dr("NAME_ENG").ToString

                TbxAddress1.Text = dr("ADDRESS1").ToString
                TbxAddress2.Text = dr("ADDRESS2").ToString
                TbxPayment.Text = dr("CREDIT").ToString

                CbbDeliveryPlace.Text = dr("DELI_PLACE").ToString

                TbxPaymonth.Text = dr("PAYMONTH").ToString
                TbxPayYear.Text = dr("PAYYEAR").ToString
                TbxShipmonth.Text = dr("SHIPMONTH").ToString
                TbxShipYear.Text = dr("SHIPYEAR").ToString

                ' Val turns non-numeric text into 0.
                TbxVATpercent.EditValue = Val(dr("VAT_PERCENT").ToString)
                TbxVAT.EditValue = Val(dr("VAT"))
                TbxTotalAmount.EditValue = Val(dr("TOTAL"))

                TbxPurchasingBy.Text = dr("USER_ID").ToString
                CboCheckBy.SelectedValue = dr("CHECKED_BY").ToString
                CboApproveBy.SelectedValue = dr("APPROVE_BY").ToString

                BtnCancel.Enabled = True

                ' An approved PO still loads in full, but saving and cancelling are switched off.
                If dr("APPROVE_FLAG").ToString = "*" Then
                    MsgBox("This [PO No.] was already Approved. Unable to Edit.")
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = False
                End If

                ' CURRENCY_TYPE "1" or "3" selects index 1 of RdoDomestic; any other value selects
                ' index 0.
                If dr("CURRENCY_TYPE").ToString = "1" Or dr("CURRENCY_TYPE").ToString = "3" Then
                    RdoDomestic.SelectedIndex = 1
                Else
                    RdoDomestic.SelectedIndex = 0
                End If
                ' The unit-price option index is CURRENCY_TYPE minus one, so "3" selects index 2.
                RdoUnitPrice.SelectedIndex = CInt(Val(dr("CURRENCY_TYPE")) - 1)

                found = True

            Else
                MsgBox("This [PO No.] not Found.")
                TbxPONo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If found Then
            Try
                ' The connection is closed here, and SqlDataAdapter.Fill opens and closes it
                ' itself. Each item is left-joined to the distinct mother-coil rows that share its
                ' PO number, item/lot, code and size, which brings in LOT_NO.
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand

                da.SelectCommand.CommandText = " select MILL MILL_NO, SPEC, P.MAT_CODE, P.SIZE, PO_QTY QTY, PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE, MC.LOT_NO, COMMODITY_NAME, SUP_PO_NO, CUST_CODE, PO_ID, LME, EX_RATE, REMARK, T_TOLERANCE_PLUS, T_TOLERANCE_MINUS " & _
                " from CS_PO_ITEM P LEFT JOIN (SELECT DISTINCT MAT_CODE, SIZE, LOT_NO, IN_NO FROM CS_MOTHER_COIL) MC ON P.PO_NO = MC.IN_NO AND P.ITEM = MC.LOT_NO AND P.MAT_CODE = MC.MAT_CODE AND P.SIZE = MC.SIZE where PO_NO = @PO_NO "
                da.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONo.Text)

                ' Fill adds the item rows to DataTable1, and RearrangeItem is then called on the
                ' table with "ITEM".
                da.Fill(DataTable1)
                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' Reads the booked amount for this PO from CS_BOOK_PO and then from CS_BOOK_INV.
                ' If either table has no row, its box is not assigned here.
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand

                cmd.CommandText = "SELECT ISNULL(BOOK_AMOUNT,0) BOOK_AMT FROM CS_BOOK_PO WHERE BOOK_PO = @PO_NO "
                cmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    TbxBookPO.EditValue = dr("BOOK_AMT")
                End If

                ' The first reader has to be closed before the second command runs, because a
                ' single connection carries only one open reader unless multiple active result
                ' sets are enabled.
                dr.Close()

                Dim cmd2 As SqlCommand = sqlconn.CreateCommand

                cmd2.CommandText = "SELECT ISNULL(BOOK_AMOUNT,0) BOOK_AMT FROM CS_BOOK_INV WHERE BOOK_PO = @PO_NO "
                cmd2.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
                Dim dr2 As SqlDataReader = cmd2.ExecuteReader
                If dr2.Read Then
                    TbxBookInv.EditValue = dr2("BOOK_AMT")
                End If

                dr2.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Unlike leaving the PO box, Clear also empties the PO number and puts the focus back on it.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPONo.Text = ""
        TbxPONo.Focus()
    End Sub
End Class
