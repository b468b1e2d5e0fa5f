' Loads, checks and cancels a claim record on this form. Leaving the process-number box reads the
' claim header, then its finished-goods items, and enables Cancel only after both reads succeed.
' The other code boxes are each checked against a master table when focus leaves them. The preview
' buttons pass the process number to a report viewer or fill a pack-label report. All handlers
' share the form's sqlconn connection, opening it and closing it in their own Finally blocks.
Imports System.Data.SqlClient
Partial Public Class CS_CLAIM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the form first, then does two separate reads. The item read runs only when bfound
    ''' shows the header exists and is not cancelled.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ClearControl()
        ' A blank entry is reset and skips both lookups, leaving the form cleared.
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            Exit Sub
        End If
        Dim bfound As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns the dates into dd/mm/yyyy text for the read-only boxes. Rows with a
            ' non-null CANCEL_FLAG are treated as not found.
            sqlcmd.CommandText = _
                " SELECT PROCESS_NO, convert(varchar(10),PROCESS_DATE,103) PROCESS_DATE " & _
                " 	, DO_NO, convert(varchar(10),DO_DATE,103) DO_DATE " & _
                " 	, CUST_CODE, REMARK, VAT_FLAG " & _
                " FROM CS_CLAIM  " & _
                " WHERE CANCEL_FLAG is null   " & _
                " and PROCESS_NO = @PROCESS_NO "
            sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            If rdr.Read Then
                TbxProcessNo.Text = rdr.Item("PROCESS_NO").ToString
                TbxProcessDate.Text = rdr.Item("PROCESS_DATE").ToString
                TbxDoNo.Text = rdr.Item("DO_NO").ToString
                TbxDoDate.Text = rdr.Item("DO_DATE").ToString
                TbxCustCode.Text = rdr.Item("CUST_CODE").ToString
                TbxRemark.Text = rdr.Item("REMARK").ToString
                ' Only the value "*" checks the box; any other value, including DBNull, unchecks
                ' it. Setting Checked can fire CbxVAT_CheckedChanged, which updates the percent
                ' label.
                CbxVAT.Checked = IIf(rdr.Item("VAT_FLAG").ToString = "*", True, False)
                bfound = True
            Else
                MsgBox("This [Process No.] not Found.")
                TbxProcessNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed before the item read. SqlDataAdapter.Fill opens a closed
            ' connection itself and closes it again afterwards.
            sqlconn.Close()
        End Try
        If bfound = True Then
            Try
                Dim da As SqlDataAdapter = New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' The items are finished-goods rows whose IN_NO is this process number and whose
                ' IN_TYPE is '5'. They are joined to CS_MATERIAL for the spec and sorted by pack
                ' number.
                da.SelectCommand.CommandText = _
                    " SELECT FG.PACK_NO NEW_PACK, FG.MAT_NO OLD_PACK, FG.MAT_CODE, M.MAT_SPEC, FG.T SIZE_T, FG.W SIZE_W, FG.L SIZE_L " & _
                    " 	, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, FG.COIL_NO OLD_COIL " & _
                    " 	, FG.UNIT_PRICE_TYPE, FG.UNIT_PRICE, FG.ST_AREA, FG.WH_CODE, FG.CONSIGN_FLAG " & _
                    " FROM CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                    " WHERE FG.MAT_CODE = M.MAT_CODE   " & _
                    " and FG.CANCEL_FLAG is null   " & _
                    " and FG.IN_NO = @PROCESS_NO   " & _
                    " and IN_TYPE = '5' " & _
                    " order by FG.PACK_NO "
                da.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
                ' Fill adds the rows to the existing DataTable1, which RearrangeItem then
                ' processes with "ITEM".
                da.Fill(DataTable1)
                Call RearrangeItem(DataTable1, "ITEM")
                If DataTable1.Rows.Count > 0 Then
                    ' The consignment flag is read from the first item row only, and only when
                    ' there is at least one row.
                    CbxConsignFlag.Checked = IIf(DataTable1.Rows(0)("CONSIGN_FLAG").ToString = "*", True, False)
                End If
                GenOldPackCbo()
                ' Reached only when the header was found and the item read raised no exception.
                BtnCancel.Enabled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is shown for the trimmed process number. The cursor is reset in Finally
            ' whether or not the call fails.
            ReportViewerMini1.AddParameterWithValue("ProcessNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnPreview1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        ' Fills the label report with every uncancelled finished-goods row for this process.
        ' Unlike the item read, this query has no IN_TYPE filter.
        Dim rpt As New CSR030B_PACK_LABEL
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The barcode is quantity padded to 4 digits, then weight × 1000 padded to 7 digits,
            ' then the pack number. For example, qty 12 and weight 1.5 give '0012' + '0001500' +
            ' PACK_NO. The *= joins are outer joins, so goods lacking a customer, PO, part or coil
            ' still print.
            da.SelectCommand.CommandText = _
                        " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE  " & _
                        "  	, FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                        "  	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                        "  	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB  " & _
                        "  	, case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2  " & _
                        "  	, convert(varchar(10), fg.in_date, 103) in_date " & _
                        " FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                        " WHERE FG.MAT_CODE = M.MAT_CODE  " & _
                        "   AND FG.CUST_CODE *= C.CUST_CODE  " & _
                        "   AND FG.ORDER_NO *= PO.CUST_PO_NO  " & _
                        "   AND FG.PART_CODE *= P.PART_CODE  " & _
                        "   AND FG.COIL_NO *= MC.MAT_NO  " & _
                        "   AND FG.CANCEL_FLAG IS NULL  " & _
                        "   AND FG.IN_NO = @PROCESS_NO ORDER BY FG.PACK_NO "
            da.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
            da.Fill(rpt.DataSet1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The code must belong to an active material with the spec currently in GTbxMatSpec, so the
    ''' spec box should be filled first.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_CODE from CS_MATERIAL where CANCEL_FLAG is null and MAT_SPEC = @MAT_SPEC and MAT_CODE = @MAT_CODE"
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", GTbxMatSpec.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", GTbxMatCode.Text.Trim)
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            If rdr.Read Then
                ' Rewrites the box with the stored value, so its text matches the database row.
                GTbxMatCode.Text = rdr.Item("MAT_CODE").ToString
            Else
                ' Focus goes back to the box so the user can correct the code.
                MsgBox("This MatCode not Found for this MatSpec.")
                GTbxMatCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The spec is checked only against active rows of CS_MATERIAL_SPEC.
    ''' </summary>
    Private Sub GTbxMatSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatSpec.Leave
        If GTbxMatSpec.Text.Trim = "" Then
            GTbxMatSpec.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_SPEC from CS_MATERIAL_SPEC where CANCEL_FLAG is null and MAT_SPEC = @MAT_SPEC"
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", GTbxMatSpec.Text.Trim)
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            If rdr.Read Then
                GTbxMatSpec.Text = rdr.Item("MAT_SPEC").ToString
            Else
                MsgBox("This MatSpec not Found.")
                GTbxMatSpec.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the other lookups: blank is allowed, and a mismatch returns focus
    ''' to the box.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select CUST_CODE from CS_CUSTOMER where CANCEL_FLAG is null and CUST_CODE = @CUST_CODE"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim rdr As SqlDataReader = sqlcmd.ExecuteReader()
            If rdr.Read Then
                TbxCustCode.Text = rdr.Item("CUST_CODE").ToString
            Else
                MsgBox("This CustCode not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CbxVAT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxVAT.CheckedChanged
        If CbxVAT.Checked = True Then
            ' Only the label changes here; this handler computes no amounts.
            lblVatPercent.Text = "= 7 %"
        Else
            lblVatPercent.Text = "= 0 %"
        End If
    End Sub

    ''' <summary>
    ''' After a Yes answer, the stored procedure runs inside a transaction and the form is cleared
    ''' afterwards.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Dim newTrans As SqlTransaction
            Dim sqlcmd As SqlCommand
            Try
                sqlconn.Open()
                newTrans = sqlconn.BeginTransaction
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                ' SqlClient rejects a command on a connection with an open transaction unless the
                ' command is given that transaction.
                sqlcmd.Transaction = newTrans

                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CLAIM_CANCEL_ALL]"
                ' The process number goes through ParamText, and LoginUser is recorded as the
                ' user.
                sqlcmd.Parameters.AddWithValue("@p_process_no", ParamText(TbxProcessNo.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                sqlcmd.ExecuteNonQuery()

                ' Commit is reached only if ExecuteNonQuery raised no exception. Otherwise the
                ' error message is shown and the connection is closed in Finally.
                newTrans.Commit()
                MsgBox("Data Cancel Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Runs after any confirmed cancel attempt, whether it succeeded or failed.
            Call ClearControl()
        End If
    End Sub

End Class
