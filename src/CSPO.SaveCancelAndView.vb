' Handles the Save, Cancel and View buttons of a purchase order form, plus the fields that
' recompute booking amounts. Every database step opens the shared sqlconn field and closes it
' again in a Finally block, so the next step can open it. Save writes the header through one
' stored procedure and then calls a detail procedure once per grid row, all in one transaction.
' Cancel and View each run a check query first and act on its result. The two booking handlers
' share the same rule, so the booking amounts are recomputed whenever either the total or the book
' type changes.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim isPOReceivedMotherCoil As Boolean = False
        Try
            ' This check runs outside the save transaction. It only decides whether a warning is
            ' shown.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = " SELECT COUNT(*) MC_NO FROM CS_MOTHER_COIL WHERE IN_NO = @PO_NO "

            sqlcmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.ToString)

            Dim sqlreader As SqlDataReader
            sqlreader = sqlcmd.ExecuteReader

            sqlreader.Read()

            ' COUNT(*) always returns one row, so the single Read is enough. Any count above zero
            ' means mother coils already reference this P/O number through IN_NO.
            If Val(sqlreader.Item("MC_NO")) > 0 Then
                isPOReceivedMotherCoil = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The warning does not stop the save. It is shown before validation, so the user sees it
        ' even when ValidatedSave then blocks the save.
        If isPOReceivedMotherCoil = True Then MsgBox("This P/O No. is already received mother coil, Saving change may affect current data")

        If Not ValidatedSave() Then
            Exit Sub
        End If

        Try
            Dim sqltrn As SqlTransaction
            sqlconn.Open()
            ' The header call and every detail call share this transaction. If any call throws,
            ' Commit is skipped and the error is only shown in a message box.
            sqltrn = sqlconn.BeginTransaction

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqltrn

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSPO_HEADER]"

            ' Most text fields follow the same rule: trimmed blank text is sent as DBNull rather
            ' than as an empty string.
            sqlcmd.Parameters.AddWithValue("@p_po_no", IIf(TbxPONo.Text.Trim = "", DBNull.Value, TbxPONo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_BOOK_TYPE", LueBOOK_TYPE.EditValue)
            sqlcmd.Parameters.AddWithValue("@p_BOOK_PO", TbxBookPO_Sale.EditValue)
            sqlcmd.Parameters.AddWithValue("@p_BOOK_INV", TbxBookInv_Sale.EditValue)
            sqlcmd.Parameters.AddWithValue("@p_cust_po_no", IIf(TbxSupplierPO.Text.Trim = "", DBNull.Value, TbxSupplierPO.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_order_date", IIf(TbxOrderDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxOrderDate.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@p_deli_date", IIf(CboDeliveryDate.Text.Trim = "", DBNull.Value, CboDeliveryDate.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_po_ref_no", IIf(TbxPORefNo.Text.Trim = "", DBNull.Value, TbxPORefNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_deli_place", IIf(CbbDeliveryPlace.Text.Trim = "", DBNull.Value, CbbDeliveryPlace.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_sup_code", IIf(CboSupplierCode.Text.Trim = "", DBNull.Value, CboSupplierCode.Text.Trim))
            ' The radio index is shifted to a one-based code. Index 0 is sent as "1" and index 1
            ' as "2". RdoUnitPrice_SelectedIndexChanged treats index 1 as THB.
            sqlcmd.Parameters.AddWithValue("@p_currency_type", (RdoUnitPrice.SelectedIndex + 1).ToString) '(USD or THB)
            sqlcmd.Parameters.AddWithValue("@p_laminate", IIf(ChkLaminate.Checked = True, "YES", "NO"))
            sqlcmd.Parameters.AddWithValue("@p_max_coil_wt", IIf(TbxMaxCoilWt.Text.Trim = "", DBNull.Value, TbxMaxCoilWt.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_cust_code", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_consignee", IIf(TbxConsignee.Text.Trim = "", DBNull.Value, TbxConsignee.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_remarks", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_shipping_mark", IIf(TbxShippingmark.Text.Trim = "", DBNull.Value, TbxShippingmark.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_checked_by", CboCheckBy.SelectedValue)
            sqlcmd.Parameters.AddWithValue("@p_approve_by", CboApproveBy.SelectedValue)
            ' The subtotal is taken from the grid footer summary of AMOUNT, not from DataTable1.
            ' For example, "12,345.50" loses its commas, and Val turns it into 12345.5, which is
            ' sent as "12345.5".
            sqlcmd.Parameters.AddWithValue("@p_subtotal", Val(GridView1.Columns("AMOUNT").SummaryText.Replace(",", "")).ToString)
            ' Commas are stripped from the formatted display text. For example, "1,070.00" is sent
            ' as "1070.00".
            sqlcmd.Parameters.AddWithValue("@p_vat", IIf(TbxVAT.Text.Trim = "", DBNull.Value, TbxVAT.Text.Trim.Replace(",", "")))
            sqlcmd.Parameters.AddWithValue("@p_total", IIf(TbxTotalAmount.Text.Trim = "", DBNull.Value, TbxTotalAmount.Text.Trim.Replace(",", "")))
            sqlcmd.Parameters.AddWithValue("@p_paymonth", IIf(TbxPaymonth.Text.Trim = "", DBNull.Value, TbxPaymonth.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_payyear", IIf(TbxPayYear.Text.Trim = "", DBNull.Value, TbxPayYear.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_SHIPMONTH", IIf(TbxShipmonth.Text.Trim = "", DBNull.Value, TbxShipmonth.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_SHIPYEAR", IIf(TbxShipYear.Text.Trim = "", DBNull.Value, TbxShipYear.Text.Trim))

            sqlcmd.Parameters.AddWithValue("@p_T_TOLERANCE_PLUS", IIf(tbxTPlus.Text.Trim = "", DBNull.Value, tbxTPlus.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_T_TOLERANCE_MINUS", IIf(tbxTMinus.Text.Trim = "", DBNull.Value, tbxTMinus.Text.Trim))

            sqlcmd.Parameters.AddWithValue("@p_PO_ID", IIf(LueID.EditValue.ToString = "", DBNull.Value, LueID.EditValue))
            sqlcmd.Parameters.AddWithValue("@p_HV", IIf(tbxHV.Text.Trim = "", DBNull.Value, tbxHV.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_LME", IIf(tbxLME.Text.Trim = "", DBNull.Value, tbxLME.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_EX_RATE", IIf(tbxEXRate.Text.Trim = "", DBNull.Value, tbxEXRate.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_RM", IIf(tbxRM.Text.Trim = "", DBNull.Value, tbxRM.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_CER_OF_ORIGIN", LueOrigin.EditValue)

            ' The procedure fills these two outputs. They are read back after ExecuteNonQuery.
            sqlcmd.Parameters.Add("@p_OUT_PO_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_OUT_CUST_PO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters("@p_OUT_PO_NO").Direction = ParameterDirection.Output
            sqlcmd.Parameters("@p_OUT_CUST_PO").Direction = ParameterDirection.Output
            sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
            sqlcmd.Parameters.AddWithValue("@p_commodity_name", IIf(TbxCommodityCode.Text.Trim = "", DBNull.Value, TbxCommodityCode.Text.Trim))

            sqlcmd.ExecuteNonQuery()

            ' The form now shows whatever P/O number and supplier P/O the procedure returned. This
            ' can differ from what was sent, for example when a blank number went in as DBNull.
            TbxPONo.Text = CStr(sqlcmd.Parameters("@p_OUT_PO_NO").Value)
            TbxSupplierPO.Text = CStr(sqlcmd.Parameters("@p_OUT_CUST_PO").Value)

            Dim sqlcmd1 As SqlCommand
            sqlcmd1 = sqlconn.CreateCommand
            sqlcmd1.Connection = sqlconn
            sqlcmd1.Transaction = sqltrn
            sqlcmd1.CommandType = CommandType.StoredProcedure
            sqlcmd1.CommandText = "[CSPO_DETAIL]"
            ' This step must come after the output values are copied back. The detail rows are
            ' then keyed by the returned P/O number, not by the text the user typed.
            sqlcmd1.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)
            ' The parameters are declared once and only their values change per row, so one
            ' command object serves the whole loop.
            sqlcmd1.Parameters.Add("@p_item", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_mill_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_spec_no_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_mat_code_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_size_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_po_qty_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_po_wt_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_price_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_po_amt_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_amt_type_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_heat_no_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.Add("@p_jis_01", SqlDbType.VarChar)
            sqlcmd1.Parameters.AddWithValue("@p_user_id", LoginUser)

            Dim i As Integer
            ' An empty table makes no detail calls, but the header is still committed.
            For i = 0 To DataTable1.Rows.Count - 1
                ' Item numbers are one-based row positions. The first row is sent as "1", the
                ' third as "3".
                sqlcmd1.Parameters("@p_item").Value = (i + 1).ToString
                sqlcmd1.Parameters("@p_mill_01").Value = DataTable1.Rows(i).Item("MILL_NO")
                sqlcmd1.Parameters("@p_spec_no_01").Value = DataTable1.Rows(i).Item("SPEC")
                sqlcmd1.Parameters("@p_mat_code_01").Value = DataTable1.Rows(i).Item("MAT_CODE")
                sqlcmd1.Parameters("@p_size_01").Value = DataTable1.Rows(i).Item("SIZE")
                sqlcmd1.Parameters("@p_po_qty_01").Value = DataTable1.Rows(i).Item("QTY")
                sqlcmd1.Parameters("@p_po_wt_01").Value = DataTable1.Rows(i).Item("WT")
                sqlcmd1.Parameters("@p_price_01").Value = DataTable1.Rows(i).Item("UNIT_PRICE")
                sqlcmd1.Parameters("@p_po_amt_01").Value = DataTable1.Rows(i).Item("AMOUNT")
                sqlcmd1.Parameters("@p_amt_type_01").Value = DataTable1.Rows(i).Item("AMOUNT_TYPE")
                sqlcmd1.Parameters("@p_heat_no_01").Value = DataTable1.Rows(i).Item("MILL_NO")
                sqlcmd1.Parameters("@p_jis_01").Value = DataTable1.Rows(i).Item("JIS")
                sqlcmd1.ExecuteNonQuery()
            Next

            ' Commit happens only after every row succeeded. The success message is therefore
            ' shown only for a full save.
            sqltrn.Commit()
            MsgBox("Data Save Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim isAllowCancel As Boolean = True

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            ' Only mother coils whose CANCEL_FLAG is null count. Receipts that were already
            ' cancelled do not block cancelling the P/O.
            cmd.CommandText = " select count(MAT_NO) COUNT_MAT_NO from CS_MOTHER_COIL   where CANCEL_FLAG is null and IN_NO = @IN_NO "
            cmd.Parameters.AddWithValue("@IN_NO", TbxPONo.Text.Trim)

            Dim rdr As SqlDataReader

            rdr = cmd.ExecuteReader

            If rdr.Read Then
                If rdr.Item("COUNT_MAT_NO") > 0 Then
                    MsgBox("This P/O was already Received. Cannot Cancel.")
                    ' Leaving here still runs the Finally block, so the connection is closed.
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed check also ends the cancel. The procedure is never called when the receipt
            ' state is unknown.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' The user is asked to confirm only after the receipt check passes. A query error there is
        ' shown and stops the cancel.
        If (MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes) Then
        Else
            Exit Sub
        End If

        Try

            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSPO_02_CANCEL]"

            sqlcmd.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)

            sqlcmd.ExecuteNonQuery()

            ' The form is cleared only after the procedure succeeds. On failure, the entered data
            ' stays on screen.
            MsgBox("Data Cancelled.")

            ClearControl()
            TbxPONo.Text = ""
            TbxPONo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' This flag starts False. If the viewable check fails or returns anything but "Y", the
        ' report still opens, but without print or export buttons.
        Dim isAllowPrint As Boolean = False

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSPO_VIEWABLE]"

            cmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)

            cmd.Parameters.Add("@RESULT", SqlDbType.VarChar, 255)
            cmd.Parameters("@RESULT").Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()

            ' Only the exact string "Y" grants print and export.
            If cmd.Parameters("@RESULT").Value.ToString = "Y" Then
                isAllowPrint = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            Cursor = Cursors.WaitCursor
            ' The From and To values are the same P/O number, so the report covers this single
            ' order.
            ReportViewerMini1.AddParameterWithValue("PoNoFrom", TbxPONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("PoNoTo", TbxPONo.Text.Trim)
            ReportViewerMini1.ViewReport()

            ' The button visibility is set after ViewReport, using the result of the earlier
            ' check.
            ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = isAllowPrint
            ReportViewerMini1.CrystalReportViewer1.ShowExportButton = isAllowPrint
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' This is the same rule as LueBOOK_TYPE_EditValueChanged, so editing either field gives the
    ''' same booking amounts.
    ''' </summary>
    Private Sub TbxTotalAmount_EditValueChanged(sender As Object, e As EventArgs) Handles TbxTotalAmount.EditValueChanged

        ' A missing total, or an empty or null book type, resets both booking amounts to 0.
        If TbxTotalAmount.EditValue IsNot Nothing And LueBOOK_TYPE.EditValue IsNot DBNull.Value And LueBOOK_TYPE.EditValue IsNot Nothing Then
            ' Book type "0" books nothing. Any code other than "0", "1" or "2" leaves both amounts
            ' as they were.
            If LueBOOK_TYPE.EditValue = "0" Then
                TbxBookPO_Sale.EditValue = 0
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "1" Then
                ' Book type "1" books 90% of the total as P/O sale. For example, a total of 1000
                ' gives 900, and the invoice amount is 0.
                TbxBookPO_Sale.EditValue = TbxTotalAmount.EditValue * 90 / 100
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "2" Then
                TbxBookPO_Sale.EditValue = 0
                ' Book type "2" books the full total as invoice sale, and the P/O sale is 0.
                TbxBookInv_Sale.EditValue = TbxTotalAmount.EditValue
            End If
        Else
            TbxBookPO_Sale.EditValue = 0
            TbxBookInv_Sale.EditValue = 0
        End If
    End Sub

    ''' <summary>
    ''' The branches match TbxTotalAmount_EditValueChanged line for line. A change to the rule must
    ''' be made in both handlers.
    ''' </summary>
    Private Sub LueBOOK_TYPE_EditValueChanged(sender As Object, e As EventArgs) Handles LueBOOK_TYPE.EditValueChanged

        If TbxTotalAmount.EditValue IsNot Nothing And LueBOOK_TYPE.EditValue IsNot DBNull.Value And LueBOOK_TYPE.EditValue IsNot Nothing Then
            If LueBOOK_TYPE.EditValue = "0" Then
                TbxBookPO_Sale.EditValue = 0
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "1" Then
                TbxBookPO_Sale.EditValue = TbxTotalAmount.EditValue * 90 / 100
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "2" Then
                TbxBookPO_Sale.EditValue = 0
                TbxBookInv_Sale.EditValue = TbxTotalAmount.EditValue
            End If
        Else
            TbxBookPO_Sale.EditValue = 0
            TbxBookInv_Sale.EditValue = 0
        End If
    End Sub

    Private Sub RdoUnitPrice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RdoUnitPrice.SelectedIndexChanged
        ' When RdoDomestic is at index 1 and index 1 of the currency is chosen, the currency is
        ' forced back to index 0.
        If RdoDomestic.SelectedIndex = 1 And RdoUnitPrice.SelectedIndex = 1 Then
            MessageBox.Show("Can't choose THB for Internation Supplier")
            RdoUnitPrice.SelectedIndex = 0
        End If

        ' GenBookRateType runs after any forced reset, so it sees the final currency choice.
        GenBookRateType()
    End Sub

End Class
