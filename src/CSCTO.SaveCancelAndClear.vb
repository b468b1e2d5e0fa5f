' Saves, cancels, clears, prints and edits a cutting order on the form, using the shared
' connection sqlconn, which each handler opens and closes in a Finally. Save writes the header,
' the slit detail rows (Slit jobs only) and the packing rows inside one SqlTransaction, then
' reloads the screen from the database. Cancel first refuses if an NCP row exists for the order,
' then asks for confirmation and calls the cancel procedure. The grid handlers let the user retag
' the focused packing row with a customer PO and part code in DataTable_Packing. That change
' reaches the database only on the next Save.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' ValidatedSave acts as a gate: when it returns False nothing is opened or written.
        If ValidatedSave() = False Then
            Exit Sub
        End If

        ' Becomes True only after Commit succeeds, so the reload at the end runs only for a fully
        ' committed save.
        Dim saveFlag As Boolean = False
        Try
            sqlconn.Open()

            Dim SqlTRAN As SqlTransaction
            Dim SqlCmdHeader As SqlCommand
            Dim SqlCmdSlit As SqlCommand
            Dim SqlCmdPacking As SqlCommand
            Dim Sqlrowslit As DataRow, sqlrowpack As DataRow
            Dim SetSize() As String

            ' Every command below is bound to this one transaction, so the header, slit and
            ' packing writes are committed together by the single Commit near the end.
            SqlTRAN = sqlconn.BeginTransaction
            SqlCmdHeader = sqlconn.CreateCommand
            SqlCmdHeader.Connection = sqlconn
            SqlCmdHeader.Transaction = SqlTRAN
            SqlCmdHeader.CommandType = CommandType.StoredProcedure
            SqlCmdHeader.CommandText = "[CS_CUTTING_ORDER_HEADER]"
            SqlCmdHeader.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            SqlCmdHeader.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            ' Optional header fields send DBNull when their box is blank after Trim; otherwise the
            ' trimmed text goes through as a string and the procedure must accept it.
            SqlCmdHeader.Parameters.AddWithValue("@p_DATE", IIf(TbxIssuedDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxIssuedDate.Text.Trim)))
            SqlCmdHeader.Parameters.AddWithValue("@p_PALLETE_NO", IIf(TbxPalleteNo.Text.Trim = "", DBNull.Value, TbxPalleteNo.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_CUT_MACHINE", CboCutMachine.Text.Trim)
            ' The spool lookup sends its EditValue, not its display text, and sends DBNull when
            ' nothing is selected.
            SqlCmdHeader.Parameters.AddWithValue("@p_SPOOL", IIf(LueSpool.EditValue Is Nothing, DBNull.Value, LueSpool.EditValue))
            SqlCmdHeader.Parameters.AddWithValue("@p_LIMIT_W", IIf(TbxLimitW.Text.Trim = "", DBNull.Value, TbxLimitW.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_LIMIT_T", IIf(TbxLimitT.Text.Trim = "", DBNull.Value, TbxLimitT.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_LIMIT_L", IIf(TbxLimitL.Text.Trim = "", DBNull.Value, TbxLimitL.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_CAMBER", IIf(TbxCamber.Text.Trim = "", DBNull.Value, TbxCamber.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_BURR", IIf(tbxBurr.Text.Trim = "", DBNull.Value, tbxBurr.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_UNCOILER", IIf(CboUncoiler.Text.Trim = "", DBNull.Value, CboUncoiler.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_ID", IIf(TbxID.Text.Trim = "", DBNull.Value, TbxID.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_OD", IIf(TbxOD.Text.Trim = "", DBNull.Value, TbxOD.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            SqlCmdHeader.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            SqlCmdHeader.ExecuteNonQuery()
            ' Slit detail rows are written only when the job type text is exactly "Slit"; any
            ' other type, Reroll included, skips straight to the packing rows.
            If TbxJobType.Text = "Slit" Then
                SqlCmdSlit = sqlconn.CreateCommand
                SqlCmdSlit.Connection = sqlconn
                SqlCmdSlit.Transaction = SqlTRAN
                SqlCmdSlit.CommandType = CommandType.StoredProcedure
                SqlCmdSlit.CommandText = "[CS_CUTTING_ORDER_SLIT_DETAIL]"
                SqlCmdSlit.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                SqlCmdSlit.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                ' These per-row parameters are created once without values and refilled on each
                ' pass of the loop. The same command is then executed once per row of
                ' DataTable_SlitItem, and an empty table writes no slit rows.
                SqlCmdSlit.Parameters.Add("@p_ITEM", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.Add("@p_LIMIT_W", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.Add("@p_LIMIT_T", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.Add("@p_CAMBER", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.Add("@p_BURR", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.Add("@p_CUT_REMARK", SqlDbType.VarChar)
                SqlCmdSlit.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                For Each Sqlrowslit In DataTable_SlitItem.Rows
                    SqlCmdSlit.Parameters("@p_ITEM").Value = Sqlrowslit("ITEM")
                    SqlCmdSlit.Parameters("@p_LIMIT_W").Value = Sqlrowslit("LIMIT_W")
                    SqlCmdSlit.Parameters("@p_LIMIT_T").Value = Sqlrowslit("LIMIT_T")
                    SqlCmdSlit.Parameters("@p_CAMBER").Value = Sqlrowslit("CAMBER")
                    SqlCmdSlit.Parameters("@p_BURR").Value = Sqlrowslit("BURR")
                    SqlCmdSlit.Parameters("@p_CUT_REMARK").Value = Sqlrowslit("CUT_REMARK")
                    SqlCmdSlit.ExecuteNonQuery()
                Next
            End If
            SqlCmdPacking = sqlconn.CreateCommand
            SqlCmdPacking.Connection = sqlconn
            SqlCmdPacking.Transaction = SqlTRAN
            SqlCmdPacking.CommandType = CommandType.StoredProcedure
            SqlCmdPacking.CommandText = "[CS_CUTTING_ORDER_DETAIL]"
            SqlCmdPacking.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            SqlCmdPacking.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            ' Unlike the header, the packing command passes the issued date and pallet number
            ' without the blank-to-DBNull conversion.
            SqlCmdPacking.Parameters.AddWithValue("@p_DATE", DateFunction.ThDate2DBDate(TbxIssuedDate.Text.Trim))
            SqlCmdPacking.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
            SqlCmdPacking.Parameters.Add("@p_ITEM", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_RESULT_TYPE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_ID", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_OD", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_QTY", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_PC_WT", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_WT", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_EYE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_DELIVERY_DATE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.Add("@p_PACK_TYPE", SqlDbType.VarChar)
            SqlCmdPacking.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            SqlCmdPacking.Parameters.AddWithValue("@p_CUT_MACHINE", CboCutMachine.Text.Trim)
            ' Each row of DataTable_Packing is one call to the detail procedure, including rows
            ' retagged by BtnUpdateRow, so those edits are saved here.
            For Each sqlrowpack In DataTable_Packing.Rows
                ' SIZE is split on an uppercase "X" into thickness, width and length. For example
                ' "1.2X100X2000" gives T = "1.2", W = "100", L = "2000". A lowercase "x" is not a
                ' separator. A value with fewer than three parts makes SetSize(1) or SetSize(2)
                ' throw, which jumps to the Catch before Commit.
                SetSize = sqlrowpack("SIZE").ToString.Split("X"c)
                SqlCmdPacking.Parameters("@p_ITEM").Value = sqlrowpack("ITEM")
                SqlCmdPacking.Parameters("@p_PACK_NO").Value = sqlrowpack("PACK_NO")
                SqlCmdPacking.Parameters("@p_RESULT_TYPE").Value = sqlrowpack("RESULT_TYPE")
                SqlCmdPacking.Parameters("@p_CUST_PO_NO").Value = sqlrowpack("CUST_PO_NO")
                SqlCmdPacking.Parameters("@p_PART_CODE").Value = sqlrowpack("PART_CODE")
                SqlCmdPacking.Parameters("@p_SIZE").Value = sqlrowpack("SIZE")
                SqlCmdPacking.Parameters("@p_SIZE_T").Value = SetSize(0)
                SqlCmdPacking.Parameters("@p_SIZE_W").Value = SetSize(1)
                SqlCmdPacking.Parameters("@p_SIZE_L").Value = SetSize(2)
                SqlCmdPacking.Parameters("@p_ID").Value = sqlrowpack("ID")
                SqlCmdPacking.Parameters("@p_OD").Value = sqlrowpack("OD")
                SqlCmdPacking.Parameters("@p_QTY").Value = sqlrowpack("QTY")
                SqlCmdPacking.Parameters("@p_PC_WT").Value = sqlrowpack("PC_WT")
                SqlCmdPacking.Parameters("@p_WT").Value = sqlrowpack("WT")
                SqlCmdPacking.Parameters("@p_EYE").Value = sqlrowpack("EYE")
                ' A blank delivery date is sent as DBNull; otherwise the cell text is converted
                ' with DateFunction.ThDate2DBDate.
                SqlCmdPacking.Parameters("@p_DELIVERY_DATE").Value = IIf(sqlrowpack("DELIVERY_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(sqlrowpack("DELIVERY_DATE").ToString))
                SqlCmdPacking.Parameters("@p_REMARK").Value = sqlrowpack("REMARK")
                SqlCmdPacking.Parameters("@p_PACK_TYPE").Value = sqlrowpack("PACK_TYPE")
                SqlCmdPacking.ExecuteNonQuery()
            Next
            ' Reached only when every command above ran without an exception. Any failure goes to
            ' the Catch with the transaction uncommitted, and the error text is shown.
            SqlTRAN.Commit()

            saveFlag = True
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the connection is always closed before the
            ' reload below.
            sqlconn.Close()
        End Try
        If saveFlag = True Then
            ' The header and pack detail are reloaded from the database only after a successful
            ' save, so the screen shows what was stored.
            LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            LoadCuttingPackDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Try
            sqlconn.Open()

            Dim sqlCmd As SqlCommand
            Dim Sqlrd As SqlDataReader
            sqlCmd = sqlconn.CreateCommand
            ' Blocks cancellation when the order sheet and job already have any NCP item. Only the
            ' first NCP_NO read is named in the message.
            sqlCmd.CommandText = "SELECT NCP_NO FROM CS_NCP_ITEM WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO"
            sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            Sqlrd = sqlCmd.ExecuteReader
            If Sqlrd.Read Then
                MsgBox("Cannot Cancel. [Order Sheet No.] is already issued NCP no." & Sqlrd("NCP_NO").ToString)
                ' Exit Sub inside the Try still runs the Finally, so the connection is closed
                ' before leaving.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Any error during the NCP check also stops the cancel, so the procedure is never
            ' called without a completed check.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' The check connection is closed before this prompt, and a second open follows only if the
        ' user answers Yes.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand
                sqlCmd.CommandType = CommandType.StoredProcedure
                sqlCmd.CommandText = "[CS_CUTTING_ORDER_CANCEL]"
                sqlCmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlCmd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                ' Runs without an explicit transaction; whatever the cancel procedure does is
                ' committed by the procedure itself.
                sqlCmd.ExecuteNonQuery()
                MsgBox("Data Cancelled.")

                ' After a successful cancel the form is reset the same way BtnClear does it, so
                ' the cancelled order is no longer on screen.
                ClearControl()
                TbxOrderSheetNo.Text = ""
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()
                TbxOrderSheetNo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets only the form. Nothing is written to the database, and the job list is emptied so it
    ''' must be loaded again for the next order sheet.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxOrderSheetNo.Focus()
    End Sub

    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Slit and Reroll jobs share the slit report and Cut jobs use the cut report. Any other
        ' job type, blank included, shows no report and gives no message.
        If TbxJobType.Text = "Slit" Or TbxJobType.Text = "Reroll" Then
            ReportViewerMini1.InitReport(New CSCTO_SLIT_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini1.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini1.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                ' The cursor is restored here and again in the Finally, so it is back to default
                ' before the error box appears.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        ElseIf TbxJobType.Text = "Cut" Then
            ReportViewerMini1.InitReport(New CSCTO_CUT_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini1.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini1.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub GridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView2.Click
        ' Reacts only while GridControl2 has focus, so focus changes that happen while the grid is
        ' unfocused do not show or refill the PO and part editors.
        If GridControl2.IsFocused Then
            If DataTable_Packing.Rows.Count > 0 Then
                ' Copies the focused row's PO into the combo, then calls GenPartCodeLue for that
                ' PO before setting the part code text, so the part value is set after the lookup
                ' is prepared for the row's PO.
                CboCustPoNo.Text = GridView2.GetFocusedRowCellValue("CUST_PO_NO").ToString
                GenPartCodeLue(CboCustPoNo.Text.Trim, LuePartCode)
                LuePartCode.Text = GridView2.GetFocusedRowCellValue("PART_CODE").ToString
                LblCustPoNo.Visible = True
                LblPartCode.Visible = True
                CboCustPoNo.Visible = True
                LuePartCode.Visible = True
                BtnUpdateRow.Visible = True
            Else
                ' With no packing rows there is nothing to retag, so the editors and the update
                ' button are hidden.
                LblCustPoNo.Visible = False
                LblPartCode.Visible = False
                CboCustPoNo.Visible = False
                LuePartCode.Visible = False
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Click handler's logic so that moving with the keyboard refreshes the editors the
    ''' same way a mouse click does.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        If GridControl2.IsFocused Then
            If DataTable_Packing.Rows.Count > 0 Then
                CboCustPoNo.Text = GridView2.GetFocusedRowCellValue("CUST_PO_NO").ToString
                GenPartCodeLue(CboCustPoNo.Text.Trim, LuePartCode)
                LuePartCode.Text = GridView2.GetFocusedRowCellValue("PART_CODE").ToString
                LblCustPoNo.Visible = True
                LblPartCode.Visible = True
                CboCustPoNo.Visible = True
                LuePartCode.Visible = True
                BtnUpdateRow.Visible = True
            Else
                LblCustPoNo.Visible = False
                LblPartCode.Visible = False
                CboCustPoNo.Visible = False
                LuePartCode.Visible = False
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' Does nothing when no row is focused, for example when the grid is empty.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' The focused row handle is mapped to its data-source index, so the right DataTable
            ' row is changed even when the grid is sorted or filtered. For example, a focused
            ' handle of 0 on a sorted grid can point at Rows(3).
            Dim row As Object = Me.DataTable_Packing.Rows(Me.GridView2.GetDataSourceRowIndex(Me.GridView2.FocusedRowHandle))
            ' Marks the row as customer finished goods. A blank PO or part code is stored as
            ' DBNull, and Save later sends these values through its packing loop.
            row("RESULT_TYPE") = "Customer Finish Goods"
            row("CUST_PO_NO") = IIf(CboCustPoNo.Text.Trim = "", DBNull.Value, CboCustPoNo.Text.Trim)
            row("PART_CODE") = IIf(LuePartCode.Text.Trim = "", DBNull.Value, LuePartCode.Text.Trim)
        End If
    End Sub

    Private Sub CboCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustPoNo.Leave
        ' The part code and its lookup source are cleared first, so a part code from the previous
        ' PO cannot remain once the PO changes.
        LuePartCode.Text = ""
        LuePartCode.Properties.DataSource = Nothing
        If CboCustPoNo.Text.Trim = "" Then
            ' A blank PO leaves the part code lookup empty.
            Exit Sub
        End If
        GenPartCodeLue(CboCustPoNo.Text.Trim, LuePartCode)
    End Sub

    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim cutrep As New CSR030C_TEMP_LABEL

        Try
            ' The adapter is given the closed sqlconn; SqlDataAdapter.Fill opens and closes a
            ' closed connection itself, so no Open or Close appears here.
            Dim sdap As New SqlDataAdapter
            sdap.SelectCommand = sqlconn.CreateCommand
            sdap.SelectCommand.CommandType = CommandType.StoredProcedure
            sdap.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            sdap.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sdap.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Rows returned by the label procedure for this order sheet and job fill the label
            ' report's DataSet1 before its preview dialog is shown.
            sdap.Fill(cutrep.DataSet1)
            cutrep.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
