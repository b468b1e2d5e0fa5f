' Handles saving, cancelling and viewing reports for one purchase order on the form, using the
' shared sqlconn. Each database step opens that connection and closes it in Finally, so every step
' expects to find it closed. Saving first warns if mother coils already reference the PO and then
' asks ValidatedSave. It then runs the header procedure and one detail call per DataTable1 row
' inside a single transaction, and the detail calls reuse the PO number the header returns.
' Cancelling is refused while uncancelled coils exist. The book-type and total handlers derive the
' book PO and invoice amounts.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms.Form

Partial Public Class CSPO2
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click


        ' Set only by the coil count below; it triggers a warning but never stops the save.
        Dim Modify_Flag As Boolean = False


        ' Check for Modified Mat no with existing stock or not.
        Try

            sqlconn.Open()

            Dim Cmd As SqlCommand
            Dim dr As SqlDataReader
            Cmd = sqlconn.CreateCommand
            ' Counts every mother coil row whose IN_NO equals the PO number, cancelled ones
            ' included, unlike the check in BtnCancel_Click.
            Cmd.CommandText = " SELECT COUNT(*) MC_NO FROM CS_MOTHER_COIL WHERE IN_NO = @PO_NO "
            Cmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.ToString)
            dr = Cmd.ExecuteReader
            dr.Read()
            ' COUNT(*) always returns one row, so Read succeeds, and a count of 0 leaves the flag
            ' False.
            If Val(dr("MC_NO")) > 0 Then
                Modify_Flag = True
            End If

        Catch ex As Exception
            ' A failed check is only reported, and the save still goes on with the flag False.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If Modify_Flag Then
            MsgBox("This P/O No. is already received mother coil, Saving change may affect current data")
        End If


        ' Runs after the warning, so the warning can appear even when validation then rejects. A
        ' False result ends the handler before anything is written.
        If ValidatedSave() = False Then
            Exit Sub
        End If


        'Save Process
        Try
            Dim cmd As SqlCommand
            Dim Transaction As System.Data.SqlClient.SqlTransaction

            sqlconn.Open()
            ' Both stored procedures run in this one transaction. If anything throws before
            ' Commit, closing the connection in Finally rolls back the uncommitted work, so no
            ' header is kept without its details.
            Transaction = sqlconn.BeginTransaction

            cmd = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = Transaction

            ' As a stored procedure call, parameters are matched by name and the order in
            ' which they are added does not matter.
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSPO2_HEADER]"
            ' Empty trimmed text becomes DBNull rather than an empty string; the other IIf-wrapped
            ' fields follow the same rule.
            cmd.Parameters.AddWithValue("@p_po_no", IIf(TbxPONo.Text.Trim = "", DBNull.Value, TbxPONo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_BOOK_TYPE", LueBOOK_TYPE.EditValue)
            cmd.Parameters.AddWithValue("@p_BOOK_PO", TbxBookPO_Sale.EditValue)
            cmd.Parameters.AddWithValue("@p_BOOK_INV", TbxBookInv_Sale.EditValue)
            cmd.Parameters.AddWithValue("@p_cust_po_no", IIf(TbxSupplierPO.Text.Trim = "", DBNull.Value, TbxSupplierPO.Text.Trim))
            ' IIf is an ordinary function, so ThDate2DBDate is evaluated even when the text is
            ' empty; only its result is then discarded in favour of DBNull.
            cmd.Parameters.AddWithValue("@p_order_date", IIf(TbxOrderDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxOrderDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_deli_date", IIf(CboDeliveryDate.Text.Trim = "", DBNull.Value, CboDeliveryDate.Text.Trim))
            cmd.Parameters.AddWithValue("@p_deli_place", IIf(CbbDeliveryPlace.Text.Trim = "", DBNull.Value, CbbDeliveryPlace.Text.Trim))
            cmd.Parameters.AddWithValue("@p_sup_code", IIf(CboSupplierCode.Text.Trim = "", DBNull.Value, CboSupplierCode.Text.Trim))
            ' Converts the zero-based radio index to a one-based code: index 0 sends "1" and index
            ' 1 sends "2".
            cmd.Parameters.AddWithValue("@p_currency_type", (RdoUnitPrice.SelectedIndex + 1).ToString)
            cmd.Parameters.AddWithValue("@p_checked_by", CboCheckBy.SelectedValue)
            cmd.Parameters.AddWithValue("@p_approve_by", CboApproveBy.SelectedValue)
            ' Reads the subtotal from the AMOUNT column footer text. For example, "12,345.50"
            ' becomes "12345.50", Val gives 12345.5, and "12345.5" is sent. Text that Val cannot
            ' read as a number gives 0.
            cmd.Parameters.AddWithValue("@p_subtotal", Val(Me.GridView1.Columns("AMOUNT").SummaryText.Replace(",", "")).ToString)
            ' Commas are stripped so the value parses on the server, e.g. "1,070.00" is sent as
            ' "1070.00"; the total gets the same treatment.
            cmd.Parameters.AddWithValue("@p_vat", IIf(TbxVAT.Text.Trim = "", DBNull.Value, TbxVAT.Text.Trim.Replace(",", "")))
            cmd.Parameters.AddWithValue("@p_total", IIf(TbxTotalAmount.Text.Trim = "", DBNull.Value, TbxTotalAmount.Text.Trim.Replace(",", "")))
            cmd.Parameters.AddWithValue("@p_paymonth", IIf(TbxPaymonth.Text.Trim = "", DBNull.Value, TbxPaymonth.Text.Trim))
            cmd.Parameters.AddWithValue("@p_payyear", IIf(TbxPayYear.Text.Trim = "", DBNull.Value, TbxPayYear.Text.Trim))
            cmd.Parameters.AddWithValue("@p_SHIPMONTH", IIf(TbxShipmonth.Text.Trim = "", DBNull.Value, TbxShipmonth.Text.Trim))
            cmd.Parameters.AddWithValue("@p_SHIPYEAR", IIf(TbxShipYear.Text.Trim = "", DBNull.Value, TbxShipYear.Text.Trim))



            ' Output parameters need an explicit size; 255 characters is the most either returned
            ' value can hold.
            cmd.Parameters.Add("@p_OUT_PO_NO", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_OUT_CUST_PO", SqlDbType.VarChar, 255)
            cmd.Parameters("@p_OUT_PO_NO").Direction = ParameterDirection.Output
            cmd.Parameters("@p_OUT_CUST_PO").Direction = ParameterDirection.Output

            cmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)


            cmd.ExecuteNonQuery()

            ' Written back before the details run, because the detail call reads TbxPONo. The
            ' boxes keep these values even if a later step fails and nothing is committed.
            TbxPONo.Text = cmd.Parameters("@p_OUT_PO_NO").Value
            TbxSupplierPO.Text = cmd.Parameters("@p_OUT_CUST_PO").Value


            Dim cmd1 As SqlCommand

            cmd1 = sqlconn.CreateCommand
            cmd1.Connection = sqlconn
            cmd1.Transaction = Transaction

            cmd1.CommandType = CommandType.StoredProcedure
            cmd1.CommandText = "[CSPO2_DETAIL]"
            cmd1.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)

            ' Declared once and reused. Each loop pass only replaces the values, so every row
            ' sends the same set of parameters.
            cmd1.Parameters.Add("@p_item", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_mill", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_spec_no", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_mat_code", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_size", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_po_qty", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_po_wt", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_price", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_po_amt", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_amt_type", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_heat_no", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_jis", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_commodity_name", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_sup_po_no", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_cust_code", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_po_id", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_lme", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_ex_rate", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_remark", SqlDbType.VarChar)
            cmd1.Parameters.Add("@p_t_tolerance_plus", SqlDbType.Decimal)
            cmd1.Parameters.Add("@p_t_tolerance_minus", SqlDbType.Decimal)
            cmd1.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

            For I As Integer = 0 To DataTable1.Rows.Count - 1
                ' Item numbers follow row order and start at 1, so the third row sends "3".
                cmd1.Parameters("@p_item").Value = (I + 1).ToString
                cmd1.Parameters("@p_mill").Value = DataTable1.Rows(I)("MILL_NO")
                cmd1.Parameters("@p_spec_no").Value = DataTable1.Rows(I)("SPEC")
                cmd1.Parameters("@p_mat_code").Value = DataTable1.Rows(I)("MAT_CODE")
                cmd1.Parameters("@p_size").Value = DataTable1.Rows(I)("SIZE")
                cmd1.Parameters("@p_po_qty").Value = DataTable1.Rows(I)("QTY")
                cmd1.Parameters("@p_po_wt").Value = DataTable1.Rows(I)("WT")
                cmd1.Parameters("@p_price").Value = DataTable1.Rows(I)("UNIT_PRICE")
                cmd1.Parameters("@p_po_amt").Value = DataTable1.Rows(I)("AMOUNT")
                cmd1.Parameters("@p_amt_type").Value = DataTable1.Rows(I)("AMOUNT_TYPE")
                cmd1.Parameters("@p_heat_no").Value = DataTable1.Rows(I)("MILL_NO")
                cmd1.Parameters("@p_jis").Value = DataTable1.Rows(I)("JIS")
                cmd1.Parameters("@p_commodity_name").Value = DataTable1.Rows(I)("COMMODITY_NAME")
                cmd1.Parameters("@p_sup_po_no").Value = DataTable1.Rows(I)("SUP_PO_NO")
                cmd1.Parameters("@p_cust_code").Value = DataTable1.Rows(I)("CUST_CODE")
                cmd1.Parameters("@p_po_id").Value = DataTable1.Rows(I)("PO_ID")
                cmd1.Parameters("@p_lme").Value = DataTable1.Rows(I)("LME")
                cmd1.Parameters("@p_ex_rate").Value = DataTable1.Rows(I)("EX_RATE")
                cmd1.Parameters("@p_remark").Value = DataTable1.Rows(I)("REMARK")
                cmd1.Parameters("@p_t_tolerance_plus").Value = DataTable1.Rows(I)("T_TOLERANCE_PLUS")
                cmd1.Parameters("@p_t_tolerance_minus").Value = DataTable1.Rows(I)("T_TOLERANCE_MINUS")
                cmd1.ExecuteNonQuery()
            Next 'I


            ' Reached only after every detail row succeeds.
            Transaction.Commit()

            MsgBox("Data Save Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try


    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim IsOK As Boolean = True


        Try


            sqlconn.Open()

            Dim Cmd As SqlCommand
            Dim dr As SqlDataReader
            Cmd = sqlconn.CreateCommand
            ' Counts only coils whose CANCEL_FLAG is null, so a PO whose received coils were all
            ' cancelled can still be cancelled.
            Cmd.CommandText = " select count(MAT_NO) COUNT_MAT_NO from CS_MOTHER_COIL   where CANCEL_FLAG is null and IN_NO = @IN_NO "
            Cmd.Parameters.AddWithValue("@IN_NO", TbxPONo.Text.Trim)
            dr = Cmd.ExecuteReader
            If dr.Read Then
                ' Exit Sub inside Try still runs Finally, so the connection is closed before
                ' returning.
                If dr("COUNT_MAT_NO") > 0 Then
                    MsgBox("This P/O was already Received. Cannot Cancel.")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed check aborts the cancel instead of treating the PO as unreceived.
            Exit Sub
        Finally
            sqlconn.Close()

        End Try


        ' If the check above throws, the error is shown and the cancel stops before the confirmation.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

            Try

                sqlconn.Open()

                Dim cmd As SqlCommand

                cmd = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                ' Runs outside a transaction, as a single procedure call.
                cmd.CommandText = "[CSPO2_02_CANCEL]"
                cmd.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)
                cmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

                cmd.ExecuteNonQuery()

                MsgBox("Data Cancelled.")
                ' The form is reset only after the procedure succeeds. On failure the PO number
                ' stays so the user can retry.
                ClearControl()
                TbxPONo.Text = ""
                TbxPONo.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click

        'check permission
        Dim blnPermiss As Boolean = False
        Try
            sqlconn.Open()
            Dim IsEnquiryFromCS As String
            Dim cmd_pmss As SqlCommand
            cmd_pmss = sqlconn.CreateCommand
            cmd_pmss.CommandType = CommandType.StoredProcedure
            cmd_pmss.CommandText = "[CSPO_VIEWABLE]"

            cmd_pmss.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            cmd_pmss.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            ' Output parameter through which CSPO_VIEWABLE returns its permission answer.
            cmd_pmss.Parameters.Add("@RESULT", SqlDbType.VarChar, 255)
            cmd_pmss.Parameters("@RESULT").Direction = ParameterDirection.Output

            cmd_pmss.ExecuteNonQuery()
            ' Only an exact "Y" grants permission. Any other text, or a null that ToString turns
            ' into "", leaves it False.
            IsEnquiryFromCS = cmd_pmss.Parameters("@RESULT").Value.ToString
            If IsEnquiryFromCS = "Y" Then
                blnPermiss = True
            Else
                blnPermiss = False
            End If

        Catch ex As Exception
            ' If the permission call fails, blnPermiss stays False, yet the report below is still
            ' shown with printing and export hidden.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()


        End Try

        'Show report
        Try
            ' The report is shown whatever the permission result; the permission only controls the
            ' two buttons.
            Me.Cursor = Cursors.WaitCursor

            ' From and To carry the same PO number, so the report covers exactly one order.
            ReportViewerMini1.AddParameterWithValue("PoNoFrom", TbxPONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("PoNoTo", TbxPONo.Text.Trim)
            ReportViewerMini1.ViewReport()


            'hide/show button save-print based on permission
            ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = blnPermiss
            ReportViewerMini1.CrystalReportViewer1.ShowExportButton = blnPermiss

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default

        End Try


    End Sub

    Private Sub TbxTotalAmount_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTotalAmount.EditValueChanged


        ' And does not short-circuit, so all three tests are evaluated. A missing total or book
        ' type zeroes both amounts.
        If TbxTotalAmount.EditValue IsNot Nothing And LueBOOK_TYPE.EditValue IsNot DBNull.Value And LueBOOK_TYPE.EditValue IsNot Nothing Then
            ' Book type "0" books nothing, "1" books 90% of the total as PO sale (total 10000
            ' gives 9000), and "2" books the full total as invoice sale. Any other code leaves
            ' both amounts unchanged.
            If LueBOOK_TYPE.EditValue = "0" Then
                TbxBookPO_Sale.EditValue = 0
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "1" Then
                TbxBookPO_Sale.EditValue = (TbxTotalAmount.EditValue * 90) / 100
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

    Private Sub LueBOOK_TYPE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueBOOK_TYPE.EditValueChanged

        ' Same rules as TbxTotalAmount_EditValueChanged, so changing either the total or the book
        ' type recomputes both amounts.
        If TbxTotalAmount.EditValue IsNot Nothing And LueBOOK_TYPE.EditValue IsNot DBNull.Value And LueBOOK_TYPE.EditValue IsNot Nothing Then
            If LueBOOK_TYPE.EditValue = "0" Then
                TbxBookPO_Sale.EditValue = 0
                TbxBookInv_Sale.EditValue = 0
            ElseIf LueBOOK_TYPE.EditValue = "1" Then
                TbxBookPO_Sale.EditValue = (TbxTotalAmount.EditValue * 90) / 100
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

    Private Sub RdoUnitPrice_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoUnitPrice.SelectedIndexChanged

        ' When RdoDomestic is at index 1 and THB (unit price index 1) is chosen, the choice is
        ' forced back to index 0.
        If RdoDomestic.SelectedIndex = 1 And RdoUnitPrice.SelectedIndex = 1 Then
            MessageBox.Show("Can't choose THB for Internation Supplier")
            RdoUnitPrice.SelectedIndex = 0

        End If

        ' Runs on every selection change, including after the forced reset above.
        GenBookRateType()

    End Sub

    ''' <summary>
    ''' Leaving either the ship month or the ship year box rebuilds the delivery date options first
    ''' and then the payment month and year.
    ''' </summary>
    Private Sub TbxShipmonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxShipYear.Leave, TbxShipmonth.Leave
        GenDeliveryDateCbo()
        GenPaymentMonthYear()
    End Sub


    Private Sub BtnViewBookReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewBookReport.Click
        Try
            Me.Cursor = Cursors.WaitCursor


            ' Unlike BtnView_Click, there is no permission check, and the report takes the PO
            ' number as a single PO_NO parameter.
            ReportViewerMini2.AddParameterWithValue("PO_NO", TbxPONo.Text.Trim)
            ReportViewerMini2.ViewReport()
        Catch ex As Exception
            ' The cursor is restored here as well as in Finally, so the wait cursor never stays
            ' after an error.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default

        End Try
    End Sub

End Class
