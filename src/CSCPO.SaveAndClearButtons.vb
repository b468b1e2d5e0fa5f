' Saves a customer purchase order from the form into SQL Server and resets the form. The save
' handler first checks ValidatedSave. It then opens the shared sqlconn and starts one transaction.
' Inside it, a header stored procedure runs and returns the order number, and a detail stored
' procedure runs once per row of DataTable1 using that number. Commit is reached only when every
' call returns without an exception. The clear handler empties the form through ClearControl and
' puts focus back on the order number box.
Imports System.Data.SqlClient

Partial Public Class CSCPO
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' When ValidatedSave returns False, nothing is opened or sent to the database.
        If ValidatedSave() = False Then Exit Sub
        Dim cmdDETAIL As System.Data.SqlClient.SqlCommand
        Dim cmdHEADER As System.Data.SqlClient.SqlCommand
        Dim i As Integer
        Dim DiSql As SqlClient.SqlTransaction

        Try
            sqlconn.Open()
            ' Both commands below set Transaction to this object, because SqlClient refuses to run
            ' a command on a connection with a pending local transaction unless the command
            ' carries it.
            DiSql = sqlconn.BeginTransaction


            '========================Save Header===============================================

            cmdHEADER = sqlconn.CreateCommand
            cmdHEADER.Connection = sqlconn
            cmdHEADER.Transaction = DiSql

            cmdHEADER.CommandType = CommandType.StoredProcedure
            cmdHEADER.CommandText = "[CS_CUST_PO_HEADER]"

            ' Blank trimmed text is sent as DBNull, so the procedure gets NULL rather than an
            ' empty string, and a blank order number goes in as NULL.
            cmdHEADER.Parameters.AddWithValue("@p_cust_po_no", _
                                              IIf(TbxCUST_PO_NO.Text.Trim = "", DBNull.Value, TbxCUST_PO_NO.Text.Trim))
            cmdHEADER.Parameters.AddWithValue("@p_cust_ref_no", _
                                              IIf(TbxCustPoRefNo.Text.Trim = "", DBNull.Value, TbxCustPoRefNo.Text.Trim))
            cmdHEADER.Parameters.AddWithValue("@p_quotation", _
                                              IIf(TbxQuotationNo.Text.Trim = "", DBNull.Value, TbxQuotationNo.Text.Trim))
            cmdHEADER.Parameters.AddWithValue("@p_cust_code", _
                                              IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))

            ' A non-blank order date is converted by ThDate2DBDate before it is sent, and a blank
            ' one is sent as NULL.
            cmdHEADER.Parameters.AddWithValue("@p_order_date", _
                                            IIf(TbxOrderDate.Text.Trim = "", _
                                            DBNull.Value, ThDate2DBDate(TbxOrderDate.Text.Trim)))
            cmdHEADER.Parameters.AddWithValue("@p_place_delivery", _
                                              IIf(TbxDeliveryPlace.Text.Trim = "", DBNull.Value, TbxDeliveryPlace.Text.Trim))
            ' A checked box sends "*" and an unchecked box sends NULL.
            cmdHEADER.Parameters.AddWithValue("@p_close_flag", IIf(ChkClose.Checked = True, "*", DBNull.Value))
            ' This output parameter holds up to 255 characters and is read back once the procedure
            ' has run.
            cmdHEADER.Parameters.Add("@p_OUT_cust_po_no", SqlDbType.VarChar, 255)
            cmdHEADER.Parameters("@p_OUT_cust_po_no").Direction = ParameterDirection.Output

            cmdHEADER.Parameters.AddWithValue("@p_user_id", LoginUser)

            cmdHEADER.ExecuteNonQuery()
            ' The number returned by the procedure overwrites the text box, so the detail rows
            ' below use it and the user sees it after saving.
            TbxCUST_PO_NO.Text = cmdHEADER.Parameters("@p_OUT_cust_po_no").Value

            '========================Save Detail===============================================

            cmdDETAIL = sqlconn.CreateCommand
            cmdDETAIL.Connection = sqlconn
            cmdDETAIL.Transaction = DiSql

            cmdDETAIL.CommandType = CommandType.StoredProcedure
            cmdDETAIL.CommandText = "[CS_CUST_PO_DETAIL]"

            ' This value is set once and shared by every detail row.
            cmdDETAIL.Parameters.AddWithValue("@p_cust_po_no", TbxCUST_PO_NO.Text.Trim)

            ' These parameters are created without values and refilled on each loop pass, so one
            ' command object serves all rows.
            cmdDETAIL.Parameters.Add("@p_item", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_mat_spec", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_thick", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_mat_code", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_size", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_part_code", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_part_no", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_qty", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_wt", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_unit_price", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_amount", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_delivery_date", SqlDbType.VarChar)
            cmdDETAIL.Parameters.Add("@p_unit_price_type", SqlDbType.VarChar)
            cmdDETAIL.Parameters.AddWithValue("@p_user_id", LoginUser)

            ' Item numbers are 1-based row positions, so the third row of DataTable1 is sent as
            ' "3". With an empty table no detail call is made.
            For i = 0 To DataTable1.Rows.Count - 1
                cmdDETAIL.Parameters("@p_item").Value = (i + 1).ToString
                cmdDETAIL.Parameters("@p_mat_spec").Value = DataTable1.Rows(i)("MAT_SPEC")
                cmdDETAIL.Parameters("@p_thick").Value = DataTable1.Rows(i)("THICK")
                cmdDETAIL.Parameters("@p_mat_code").Value = DataTable1.Rows(i)("MAT_CODE")
                cmdDETAIL.Parameters("@p_size").Value = DataTable1.Rows(i)("SIZE")
                cmdDETAIL.Parameters("@p_part_code").Value = DataTable1.Rows(i)("PART_CODE")
                cmdDETAIL.Parameters("@p_part_no").Value = DataTable1.Rows(i)("PART_NO")
                cmdDETAIL.Parameters("@p_qty").Value = DataTable1.Rows(i)("QTY")
                cmdDETAIL.Parameters("@p_wt").Value = DataTable1.Rows(i)("WT")
                cmdDETAIL.Parameters("@p_unit_price").Value = DataTable1.Rows(i)("UNIT_PRICE")
                cmdDETAIL.Parameters("@p_amount").Value = DataTable1.Rows(i)("AMOUNT")
                ' The delivery date goes through the same ThDate2DBDate conversion as the header
                ' order date.
                cmdDETAIL.Parameters("@p_delivery_date").Value = ThDate2DBDate(DataTable1.Rows(i)("DELIVERY_DATE"))
                cmdDETAIL.Parameters("@p_unit_price_type").Value = DataTable1.Rows(i)("UNIT_PRICE_TYPE")
                cmdDETAIL.ExecuteNonQuery()
            Next

            ' This line is reached only after the header call and every detail call have returned
            ' without an exception.
            DiSql.Commit()
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            ' On any exception its message is shown, and both the commit and the success message
            ' are skipped.
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on both success and failure, so the next save can open it
            ' again.
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' The order number box is cleared explicitly after ClearControl and then focused for new
        ' entry.
        TbxCUST_PO_NO.Text = ""
        TbxCUST_PO_NO.Focus()
    End Sub


End Class
