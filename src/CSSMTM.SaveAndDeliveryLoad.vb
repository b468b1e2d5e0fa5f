' Saves a temporary delivery order, reloads one by its number, cancels it, fills in customer
' details and delivery places, and opens two reports, all through the form-level connection
' sqlconn, which each handler opens and closes itself. Saving runs in one transaction: the header
' procedure returns the order number in an output parameter, and that number then keys one detail
' call per row of DataTable1. Leaving the order-number box reloads the header and refills
' DataTable1 with the order's items, so a later save writes those same rows back. Leaving the
' customer-code box rebinds the delivery-place lookup, and saving reads its DELI_PLACE_CODE
' column.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Partial Public Class CSSMTM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When ValidatedSave returns False the handler exits before the connection is opened, so
    ''' nothing reaches the database.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim TempDONo As String
        If ValidatedSave() = False Then
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqltrans As SqlTransaction
            ' The header and detail commands are both bound to this transaction, so the items are
            ' committed only together with the header. If any call throws, Commit is skipped, the
            ' Catch shows the message and Finally closes the connection.
            sqltrans = sqlconn.BeginTransaction

            Dim cmd As SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = sqltrans
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_DO_TEMP_HEADER]"

            ' Each optional field sends NULL when its trimmed text is blank, rather than an empty
            ' string.
            cmd.Parameters.AddWithValue("@P_DO_NO", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text.Trim))
            ' IIf evaluates both of its arguments, so ThDate2DBDate runs even when the box is
            ' blank; only its result is thrown away in favour of DBNull.
            cmd.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDODate.Text.Trim)))
            cmd.Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDueDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@P_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@P_CUST_PO_NO", IIf(TbxCustPoNo.Text.Trim = "", DBNull.Value, TbxCustPoNo.Text.Trim))
            cmd.Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
            ' The value sent is the DELI_PLACE_CODE column of the lookup's selected row; the
            ' lookup's text is used only to test for blank.
            cmd.Parameters.AddWithValue("@P_DELI_CODE", IIf(LueDeliveryPlace.Text.Trim = "", DBNull.Value, LueDeliveryPlace.GetColumnValue("DELI_PLACE_CODE")))
            cmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            cmd.Parameters.AddWithValue("@P_DELIVERY", IIf(CboDelivery.Text.Trim = "", DBNull.Value, CboDelivery.Text.Trim))
            cmd.Parameters.AddWithValue("@P_SCRAP_WT", IIf(TbxScrapWt.Text.Trim = "", DBNull.Value, TbxScrapWt.Text.Trim))
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' The output parameter is read back after execution, and the number it returns is the
            ' one used for every detail row and shown in the box.
            cmd.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            cmd.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()
            TempDONo = cmd.Parameters("@P_OUT_DO_NO").Value

            Dim cmdItem As SqlClient.SqlCommand
            cmdItem = sqlconn.CreateCommand
            cmdItem.Connection = sqlconn
            cmdItem.Transaction = sqltrans
            cmdItem.CommandType = CommandType.StoredProcedure
            cmdItem.CommandText = "[CS_DO_TEMP_DETAIL]"
            cmdItem.Parameters.AddWithValue("@P_DO_NO", TempDONo)
            cmdItem.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDODate.Text.Trim)))
            ' These three parameters are declared once and reassigned for each row, so one command
            ' object serves the whole loop.
            cmdItem.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            cmdItem.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            cmdItem.Parameters.Add("@P_CUST_DATA", SqlDbType.VarChar)
            cmdItem.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            ' Makes one procedure call per row, in table order, and an empty table saves the
            ' header alone. The PALLETE_NO column is the alias that the reload query gives to
            ' PACK_NO.
            For Each DRow As DataRow In DataTable1.Rows
                cmdItem.Parameters("@P_ITEM").Value = DRow("ITEM")
                cmdItem.Parameters("@P_PACK_NO").Value = DRow("PALLETE_NO")
                cmdItem.Parameters("@P_CUST_DATA").Value = DRow("CUST_DATA")
                cmdItem.ExecuteNonQuery()
            Next

            sqltrans.Commit()

            ' The number is shown only after Commit, so a failed save leaves the box unchanged.
            TbxDONo.Text = TempDONo
            MsgBox("Data Save Completed.")
            BtnCancel.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CS_DO_TEMP_CANCEL]"
                ' Cancels whatever trimmed number the box holds at the moment of confirmation.
                cmd.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
                cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                cmd.ExecuteNonQuery()

                MsgBox("Data Cancelled.")
                ' Resetting the form after cancelling keeps the cancelled order from being saved
                ' again by mistake.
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
        Call ClearControl()

        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        Dim Found As Boolean = False

        ' Clears the form first in both branches, so a miss or a blank entry never leaves the
        ' previous order's data on screen.
        ClearControl()
        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""

        Else
            Try
                sqlconn.Open()

                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                ' Only orders of type '1' that have neither the consignment flag nor the cancel
                ' flag set are found. Style 103 formats each date as day/month/year text for the
                ' boxes.
                cmd.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                    "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                    "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG ,INV_FLAG, CUST_CODE " & _
                    "from CS_DO_TEMP where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "

                cmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                Dim dr As SqlDataReader = cmd.ExecuteReader

                ' Only the first matching row is read.
                If dr.Read Then
                    TbxDONo.Text = dr("DO_NO").ToString
                    TbxDODate.Text = dr("DO_DATE").ToString
                    TbxDueDate.Text = dr("DUE_DATE").ToString
                    TbxRemark.Text = dr("REMARKS").ToString
                    TbxCustPoNo.Text = dr("CUST_PO_NO").ToString
                    TbxScrapWt.EditValue = dr("SCRAP_WT").ToString
                    TbxDeliveryDate.Text = dr("OUT_DATE").ToString
                    CboDelivery.Text = dr("SEND_REM").ToString

                    ' This sets the lookup's value to the stored code. Its list of places is
                    ' filled only when the customer box is left, not by this load.
                    LueDeliveryPlace.EditValue = dr("DELI_PLACE_CODE").ToString
                    TbxCustCode.Text = dr("CUST_CODE").ToString

                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                    Found = True

                Else
                    MsgBox("This [Temp D/O No.] not Found.")
                    TbxDONo.Focus()
                    ' Exit Sub inside the Try still runs the Finally block, so the connection is
                    ' closed on a miss.
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Found stays False if the header query threw, so items are loaded only after a
            ' successful header read.
            If Found Then
                LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)

                Try
                    Dim da As New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, M.MAT_SPEC, DO.SIZE, FG.PART_CODE, FG.IN_MC, DO.DO_QTY QTY, DO.DO_WT WT, DO.CUST_DATA,FG.ST_AREA" & _
                         " from CS_DO_TEMP_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " & _
                        " WHERE M.MAT_CODE = DO.MAT_CODE " & _
                        "   AND FG.PACK_NO = DO.PACK_NO " & _
                        "   AND DO.DO_NO = @DO_NO " & _
                        " ORDER BY ITEM "
                    da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                    ' Fill opens and closes the closed connection by itself. The rows are added to
                    ' DataTable1, which the save loop later sends back as detail rows.
                    da.Fill(DataTable1)
                    RearrangeItem(DataTable1, "ITEM")

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes the same number as both the start and the end of the range, so the report covers
    ''' exactly this one order.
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

    ''' <summary>
    ''' When checked, the PO number is fixed to the literal "SALE-SCRAP" and the customer code
    ''' becomes editable and reachable by Tab. Unchecking clears the PO, clears its details and
    ''' locks the customer code again.
    ''' </summary>
    Private Sub ChkScrap_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkScrap.CheckedChanged
        If ChkScrap.Checked = True Then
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
        ' These fields are blanked first, so a failed or missing lookup leaves no stale customer
        ' shown.
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""

        Else
            Try
                sqlconn.Open()

                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                    " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
                cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim dr As SqlDataReader = cmd.ExecuteReader

                If dr.Read Then
                    TbxCustCode.Text = dr("CUST_CODE").ToString
                    TbxCustName.Text = dr("CUST_NAME").ToString
                    TbxPaymentTerm.Text = dr("CREDIT").ToString
                    TbxAddress1.Text = dr("ADDRESS1").ToString
                    TbxAddress2.Text = dr("ADDRESS2").ToString

                Else
                    MsgBox("This Customer not Found.")
                    ' The delivery-place query and LoadCredit below still run for the unknown
                    ' code.
                    TbxCustCode.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' for Delivery Place

            Try
                ' This runs after the connection is closed; the adapter opens and closes it
                ' itself. An unknown customer gives an empty place list.
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME " & _
                    "from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim dt As New DataTable
                da.Fill(dt)
                ' The display member and the value member are both the code, so what the user sees
                ' matches what the save sends.
                LueDeliveryPlace.Properties.DataSource = dt
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Reached only when the customer code is not blank, whatever the outcome of the
            ' lookups above.
            LoadCredit(TbxCustCode.Text.Trim)
        End If
    End Sub

    Private Sub BtnView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView2.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Both range ends are converted by ThDate2DBDate from the typed From and To boxes,
            ' with no check for blank text.
            ReportViewerMini2.AddParameterWithValue("BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
            ReportViewerMini2.AddParameterWithValue("EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
            ReportViewerMini2.ViewReport()

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)

        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


End Class
