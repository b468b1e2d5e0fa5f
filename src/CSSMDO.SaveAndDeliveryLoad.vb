' Delivery-order form logic: it loads an existing order or a temporary order into the header
' controls and DataTable1, saves the header and every item row through stored procedures in one
' transaction, cancels an order, and prints it through the report viewer. Every handler that
' touches the database uses the shared form-level sqlconn, opening it itself and closing it in
' Finally, so handlers expect it closed on entry. Loading reads the header with a reader, closes
' the connection, then calls LoadCustPoNoDetail and fills DataTable1, whose ITEM, PALLETE_NO and
' CUST_DATA columns the save loop later reads. The enabled state of BtnSave and BtnCancel records
' whether the loaded order may be changed.
Partial Public Class CSSMDO
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' ValidatedSave is checked before the connection is opened, so a rejected save touches
        ' nothing in the database.
        If Not ValidatedSave() Then Exit Sub

        Dim SQLComm As SqlClient.SqlCommand
        Dim SQLComm2 As SqlClient.SqlCommand
        Dim SQLTran As SqlClient.SqlTransaction
        Dim NewDONo As String
        Try
            sqlconn.Open()
            ' Header and detail commands share this transaction; if any call throws, Commit is
            ' skipped and closing the connection in Finally rolls back the uncommitted header and
            ' rows.
            SQLTran = sqlconn.BeginTransaction

            SQLComm = sqlconn.CreateCommand
            SQLComm.Connection = sqlconn
            SQLComm.Transaction = SQLTran

            SQLComm.CommandType = CommandType.StoredProcedure
            SQLComm.CommandText = "[CS_DO_HEADER]"

            ' Blank fields are sent as DBNull, so the procedure receives NULL rather than an empty
            ' string; a blank order number is how a new order is saved.
            SQLComm.Parameters.AddWithValue("@P_DO_NO", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text.Trim))
            ' IIf evaluates both branches, so ThDate2DBDate is called on the date text even when
            ' it is blank; that result is then discarded.
            SQLComm.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
            SQLComm.Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDueDate.Text.Trim)))
            SQLComm.Parameters.AddWithValue("@P_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            SQLComm.Parameters.AddWithValue("@P_CUST_PO_NO", IIf(TbxCustPoNo.Text.Trim = "", DBNull.Value, TbxCustPoNo.Text.Trim))
            SQLComm.Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))

            ' Text only tests whether a place is selected; the value sent is the DELI_PLACE_CODE
            ' column of the selected lookup row.
            SQLComm.Parameters.AddWithValue("@P_DELI_CODE", IIf(LueDeliveryPlace.Text.Trim = "", DBNull.Value, LueDeliveryPlace.GetColumnValue("DELI_PLACE_CODE")))
            SQLComm.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            ' Text is read here, and the load handlers set Text from SEND_REM.
            SQLComm.Parameters.AddWithValue("@P_DELIVERY", IIf(CboDelivery.Text.Trim = "", DBNull.Value, CboDelivery.Text.Trim))
            SQLComm.Parameters.AddWithValue("@P_SCRAP_WT", IIf(TbxScrapWt.Text.Trim = "", DBNull.Value, TbxScrapWt.Text.Trim))

            SQLComm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            SQLComm.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            SQLComm.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output
            SQLComm.ExecuteNonQuery()
            ' The procedure returns the order number through this output parameter; it keys every
            ' detail row and is shown in TbxDONo after commit.
            NewDONo = SQLComm.Parameters("@P_OUT_DO_NO").Value

            'END HEADER

            SQLComm2 = sqlconn.CreateCommand
            SQLComm2.Connection = sqlconn
            SQLComm2.Transaction = SQLTran

            SQLComm2.CommandType = CommandType.StoredProcedure
            SQLComm2.CommandText = "[CS_DO_DETAIL]"

            ' Parameters are created once and only their values change per row; with an empty
            ' DataTable1 only the header is saved and committed.
            SQLComm2.Parameters.AddWithValue("@P_DO_NO", NewDONo)
            SQLComm2.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
            SQLComm2.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            SQLComm2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            SQLComm2.Parameters.Add("@P_CUST_DATA", SqlDbType.VarChar)
            SQLComm2.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' PALLETE_NO exists because both load queries alias DO.PACK_NO under that name; a grid
            ' row lacking these columns makes the save throw and roll back.
            For Each dr As DataRow In DataTable1.Rows
                SQLComm2.Parameters("@P_ITEM").Value = dr("ITEM")
                SQLComm2.Parameters("@P_PACK_NO").Value = dr("PALLETE_NO")
                SQLComm2.Parameters("@P_CUST_DATA").Value = dr("CUST_DATA")

                SQLComm2.ExecuteNonQuery()
            Next

            SQLTran.Commit()

            ' The number is written back only after Commit, so a failed save leaves the field as
            ' it was.
            TbxDONo.Text = NewDONo

            MsgBox("Data Save Completed.")
            ' After a save the order can be cancelled but not saved again until it is reloaded.
            BtnCancel.Enabled = True
            BtnSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Exit Sub inside Catch still runs Finally, so the connection is closed.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then Exit Sub
        Try
            sqlconn.Open()
            Dim SQLComm As SqlClient.SqlCommand
            SQLComm = sqlconn.CreateCommand
            SQLComm.CommandType = CommandType.StoredProcedure
            SQLComm.CommandText = "[CS_DO_CANCEL]"
            ' Cancellation takes the number from TbxDONo as typed and runs without a transaction.
            SQLComm.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
            SQLComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            SQLComm.ExecuteNonQuery()
            MsgBox("Data Cancelled.")

            ClearControl()
            TbxDONo.Text = ""
            TbxDONo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearControl()

        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave

        ' ClearControl runs on every leave, even when the field is blank or the number is not
        ' found.
        ClearControl()

        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim IsFound As Boolean = False
        Try
            sqlconn.Open()

            Dim SQLComm As SqlClient.SqlCommand
            SQLComm = sqlconn.CreateCommand
            ' Only type '1' orders that are neither consignment nor cancelled are found; style 103
            ' returns the dates as dd/mm/yyyy text for the date boxes.
            SQLComm.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                                  "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                                  "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG ,INV_FLAG, CUST_CODE from CS_DO where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "
            SQLComm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

            Dim sdr As SqlClient.SqlDataReader = SQLComm.ExecuteReader()
            ' Only the first row is read.
            If sdr.Read = True Then
                TbxDONo.Text = sdr.Item("DO_NO").ToString
                TbxDODate.Text = sdr.Item("DO_DATE").ToString
                TbxDueDate.Text = sdr.Item("DUE_DATE").ToString
                TbxRemark.Text = sdr.Item("REMARKS").ToString
                TbxCustPoNo.Text = sdr.Item("CUST_PO_NO").ToString
                TbxScrapWt.EditValue = sdr.Item("SCRAP_WT").ToString
                TbxDeliveryDate.Text = sdr.Item("OUT_DATE").ToString
                CboDelivery.Text = sdr.Item("SEND_REM").ToString
                LueDeliveryPlace.EditValue = sdr.Item("DELI_PLACE_CODE").ToString
                TbxCustCode.Text = sdr.Item("CUST_CODE").ToString
                BtnSave.Enabled = True
                BtnCancel.Enabled = True
                IsFound = True

                ' An order already used in an invoice is shown, but both buttons enabled just
                ' above are turned off again.
                If sdr.Item("INV_FLAG").ToString = "*" Then
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = False
                    MsgBox("This [D/O No.] Used in Invoice. Unable to Edit.")
                End If

            Else
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                ' Exit Sub leaves through Finally, which closes the connection.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Detail loading waits until the reader's connection is closed; IsFound stays False when
        ' the header query threw.
        If IsFound Then
            LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)
            Try

                Dim sda As New SqlClient.SqlDataAdapter
                sda.SelectCommand = sqlconn.CreateCommand
                sda.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, M.MAT_SPEC, DO.SIZE, FG.PART_CODE," & _
                                                " FG.IN_MC, DO.DO_QTY QTY, DO.DO_WT WT, DO.CUST_DATA,FG.ST_AREA" & _
                                                " from CS_DO_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " & _
                                                " WHERE M.MAT_CODE = DO.MAT_CODE " & _
                                                "   AND FG.PACK_NO = DO.PACK_NO " & _
                                                "   AND DO.DO_NO = @DO_NO " & _
                                                " ORDER BY ITEM "
                sda.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

                ' The adapter opens and closes the closed sqlconn itself, and Fill appends to
                ' whatever rows DataTable1 already holds.
                sda.Fill(DataTable1)
                RearrangeItem(DataTable1, "ITEM")


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Cursor = Cursors.WaitCursor
            ' The same number is passed as both bounds, so the report covers exactly one order.
            ReportViewerMini1.AddParameterWithValue("doNoFrom", TbxDONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("doNoTo", TbxDONo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is also reset in Finally, so it is restored whether or not the report
            ' throws.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ChkScrap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkScrap.CheckedChanged
        ' Checked means a scrap sale: the PO number is fixed to SALE-SCRAP and the customer code
        ' becomes editable; unchecking restores PO entry and clears its details.
        If ChkScrap.Checked Then
            TbxCustPoNo.Enabled = False
            TbxCustPoNo.Text = "SALE-SCRAP"
            TbxCustCode.Properties.ReadOnly = False
            TbxCustCode.TabStop = True
        Else
            TbxCustPoNo.Enabled = True
            TbxCustPoNo.Text = ""
            ClearCustPoNoDetail()
            TbxCustCode.Properties.ReadOnly = True
            TbxCustCode.TabStop = False
        End If
    End Sub

    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        ' Customer display fields are cleared first so a failed or empty lookup leaves none from
        ' the previous customer.
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim SQLComm As SqlClient.SqlCommand
            SQLComm = sqlconn.CreateCommand
            SQLComm.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
            SQLComm.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Dim sdr As SqlClient.SqlDataReader = SQLComm.ExecuteReader()
            If sdr.Read = True Then
                ' The code is replaced with the stored value read from CS_CUSTOMER.
                TbxCustCode.Text = sdr.Item("CUST_CODE").ToString
                TbxCustName.Text = sdr.Item("CUST_NAME").ToString
                TbxPaymentTerm.Text = sdr.Item("CREDIT").ToString
                TbxAddress1.Text = sdr.Item("ADDRESS1").ToString
                TbxAddress2.Text = sdr.Item("ADDRESS2").ToString
            Else
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Delivery places load even when the customer was not found; an unknown code gives an
        ' empty list.
        Try
            Dim sda As New SqlClient.SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand
            sda.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
            sda.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim ldt As New DataTable()
            sda.Fill(ldt)

            LueDeliveryPlace.Properties.DataSource = ldt
            LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
            ' Display and value are both the code, which is what the save reads back through
            ' GetColumnValue.
            LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        LoadCredit(TbxCustCode.Text.Trim)

    End Sub

    Private Sub TbxTempDoNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxTempDoNo.KeyDown
        ' Only Enter with non-empty text triggers the lookup.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If TbxTempDoNo.Text = "" Then Exit Sub


        Dim IsFound As Boolean = False
        Try
            sqlconn.Open()

            Dim SQLComm As SqlClient.SqlCommand
            SQLComm = sqlconn.CreateCommand
            ' Same columns and filters as the order lookup, but read from the temporary tables.
            SQLComm.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                                  "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                                  "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG ,INV_FLAG, CUST_CODE" & _
                                  " from CS_DO_TEMP where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "
            SQLComm.Parameters.AddWithValue("@DO_NO", TbxTempDoNo.Text.Trim)

            Dim sdr As SqlClient.SqlDataReader = SQLComm.ExecuteReader()
            If sdr.Read = True Then
                ' The order number is blanked so the save sends DBNull and receives a new number
                ' from the procedure.
                TbxDONo.Text = ""
                TbxDODate.Text = sdr.Item("DO_DATE").ToString
                TbxDueDate.Text = sdr.Item("DUE_DATE").ToString
                TbxRemark.Text = sdr.Item("REMARKS").ToString
                TbxCustPoNo.Text = sdr.Item("CUST_PO_NO").ToString
                TbxScrapWt.EditValue = sdr.Item("SCRAP_WT").ToString
                TbxDeliveryDate.Text = sdr.Item("OUT_DATE").ToString
                CboDelivery.Text = sdr.Item("SEND_REM").ToString
                LueDeliveryPlace.EditValue = sdr.Item("DELI_PLACE_CODE").ToString
                TbxCustCode.Text = sdr.Item("CUST_CODE").ToString
                ' Only Save is enabled; a temporary order has nothing to cancel yet.
                BtnSave.Enabled = True
                IsFound = True
            Else
                MsgBox("This [Temp D/O No.] not Found.")
                TbxDONo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If IsFound Then
            LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)
            Try

                Dim sda As New SqlClient.SqlDataAdapter
                sda.SelectCommand = sqlconn.CreateCommand
                ' OUT_NO is added here so pallets already issued on another order can be detected
                ' below.
                sda.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, M.MAT_SPEC, DO.SIZE, FG.PART_CODE," & _
                                                " FG.IN_MC, DO.DO_QTY QTY, DO.DO_WT WT, DO.CUST_DATA,FG.ST_AREA, FG.OUT_NO " & _
                                                " from CS_DO_TEMP_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " & _
                                                " WHERE M.MAT_CODE = DO.MAT_CODE " & _
                                                "   AND FG.PACK_NO = DO.PACK_NO " & _
                                                "   AND DO.DO_NO = @DO_NO " & _
                                                " ORDER BY ITEM "
                sda.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxTempDoNo.Text.Trim)

                ' Unlike the order lookup, rows are cleared before the fill, so a second Enter
                ' does not duplicate items.
                DataTable1.Clear()
                sda.Fill(DataTable1)
                RearrangeItem(DataTable1, "ITEM")


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Any row with a non-empty OUT_NO blocks the whole temporary order: the form is
            ' cleared and focus is not moved to Save.
            For Each dr As DataRow In DataTable1.Rows
                If dr("OUT_NO").ToString <> "" Then
                    MsgBox("This [Temp D/O No.] already issued D/O " & dr("OUT_NO").ToString)
                    ClearControl()
                    Exit Sub
                End If
            Next

            BtnSave.Focus()

        End If
    End Sub

End Class
