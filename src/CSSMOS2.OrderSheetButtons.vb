' Handles the order sheet form's customer and sheet lookups, adding and removing jobs, the job
' grid, the report preview and the tab layout. Every database step shares the form connection
' sqlconn: it opens sqlconn, runs its commands, and closes it in a Finally block, so sqlconn is
' closed between steps. Adding a job picks the next job number from DataTable_OrderJob and sends
' it to a per-type add routine. After a successful add or remove, the handler reloads the sheet
' through LoadOrderJob and points the pallet search boxes at the sheet again. The grid handlers
' then fill the detail controls from the selected row.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves a job of type "9" through a stored procedure and returns True only after the commit
    ''' succeeds. Any exception shows a message and returns False, and the connection is closed in
    ''' every case. A caller that passes sqlTx must already have sqlconn open. This routine then
    ''' commits that caller's transaction and closes the shared connection itself.
    ''' </summary>
    Private Function AddDeliDateJob(ByVal JobNo As Integer, Optional ByVal sqlTx As SqlTransaction = Nothing) As Boolean
        AddDeliDateJob = False
        Try
            ' Update Row passes the open transaction of its remove.
            If sqlTx Is Nothing Then
                sqlconn.Open()
                sqlTx = sqlconn.BeginTransaction
            End If
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.Connection = sqlconn
            sqlCmd.Transaction = sqlTx
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[CS_ORDER_SHEET_DELIDATE_JOB]"

            ' Each optional text box is sent as DBNull when it is blank or only spaces; otherwise
            ' its trimmed text is sent.
            sqlCmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_JOB_NO", JobNo)
            sqlCmd.Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)

            sqlCmd.Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
            sqlCmd.Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
            sqlCmd.Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)
            sqlCmd.Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))

            sqlCmd.Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))

            sqlCmd.Parameters.AddWithValue("@p_FROM_JOB_NO", IIf(DeliDate_JobNo.Text.Trim = "", DBNull.Value, DeliDate_JobNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_FROM_ITEM_NO", IIf(DeliDate_ItemNo.Text.Trim = "", DBNull.Value, DeliDate_ItemNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_SIZE", IIf(DeliDate_Size.Text.Trim = "", DBNull.Value, DeliDate_Size.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_GAIN_QTY", IIf(DeliDate_GainQty.Text.Trim = "", DBNull.Value, DeliDate_GainQty.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_DELI_QTY", IIf(DeliDate_DeliQty.Text.Trim = "", DBNull.Value, DeliDate_DeliQty.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_DELI_DATE", IIf(DeliDate_DeliDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(DeliDate_DeliDate.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@p_CUST_PO_NO", IIf(DeliDate_CboCustPoNo.Text.Trim = "", DBNull.Value, DeliDate_CboCustPoNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@p_PART_CODE", IIf(DeliDate_LuePartCode.Text.Trim = "", DBNull.Value, DeliDate_LuePartCode.Text.Trim))

            sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' The procedure returns the sheet number through this output parameter, so its size
            ' must be set before execution.
            sqlCmd.Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            sqlCmd.Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output

            sqlCmd.ExecuteNonQuery()

            ' Writing the returned sheet number back into the box means BtnAdd_Click's reload, and
            ' any later add, use the sheet this call saved to.
            TbxORDER_SHEET_NO.Text = sqlCmd.Parameters("@p_OUT_ORDER_SHEET_NO").Value
            TbxJobNo.Text = JobNo

            ' The commit comes only after the form fields are updated, and the result is set to
            ' True only after the commit. A failed commit therefore still returns False.
            sqlTx.Commit()
            MsgBox("Data Save Completed.")
            AddDeliDateJob = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs when focus leaves the customer code box. It clears the customer fields, loads the
    ''' customer, reloads its delivery places, then checks credit use against the credit line. An
    ''' unknown code or a failed check returns early, so the later steps do not run.
    ''' </summary>
    Private Sub TbxOrderCustCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxOrderCustCode.Leave
        TbxOrderCustName.Text = ""
        TbxDebitTo.Text = ""
        TbxHandTo.Text = ""
        TbxCredit.Text = ""
        LueDeliveryPlace.EditValue = Nothing
        ' A blank code leaves the customer fields cleared and stops before any query.
        If TbxOrderCustCode.Text.Trim = "" Then
            TbxOrderCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand

            sqlCmd = sqlconn.CreateCommand

            sqlCmd.CommandText = "select CUST_CODE, CUST_NAME, CREDIT, CREDIT_LINE, convert(varchar(10), CREDIT_EXPIRE_DATE, 103) CREDIT_EXPIRE_DATE from CS_CUSTOMER where CANCEL_FLAG is NULL and CUST_CODE = @CUST_CODE"
            sqlCmd.Parameters.AddWithValue("@CUST_CODE", TbxOrderCustCode.Text.Trim)

            Dim DtReader As SqlDataReader

            DtReader = sqlCmd.ExecuteReader
            ' Only customers without a cancel flag match. The code box is rewritten with the
            ' stored code, and the same code fills the debit-to and hand-to boxes.
            If DtReader.Read Then
                TbxOrderCustCode.Text = DtReader("CUST_CODE").ToString
                TbxOrderCustName.Text = DtReader("CUST_NAME").ToString
                TbxDebitTo.Text = DtReader("CUST_CODE").ToString
                TbxHandTo.Text = DtReader("CUST_CODE").ToString
                TbxCredit.Text = DtReader("CREDIT").ToString

                TbxCreditExpireDate.Text = DtReader("CREDIT_EXPIRE_DATE").ToString
                LueDeliveryPlace.EditValue = Nothing
                TbxCRCreditLine.Text = DtReader("CREDIT_LINE").ToString

                ' Limits each pallet search box to this customer.
                Slit_TbxPalleteNoSearch.SetCustCriteria(TbxOrderCustCode.Text.Trim)
                Cut_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
                Pack_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
                Reroll_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
            Else
                MsgBox("This [Customer] not Found.")
                TbxOrderCustCode.Focus()
                ' This Exit Sub is inside the Try, so the Finally block still closes the
                ' connection before the routine returns.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            ' The connection is closed at this point. Fill opens it for this query and closes it
            ' again, so there is no Open call here.
            Dim sqlDA As New SqlDataAdapter
            sqlDA.SelectCommand = sqlconn.CreateCommand
            sqlDA.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by " & _
                "DELI_PLACE_CODE"
            sqlDA.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxOrderCustCode.Text.Trim)

            Dim sqlDt As New DataTable
            sqlDA.Fill(sqlDt)

            LueDeliveryPlace.Properties.DataSource = sqlDt
            LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
            LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand

            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = "select DBO.GET_AR_AMT_BY_CUST(@CUST_CODE,@ORDER_DATE) CREDIT"
            sqlCmd.Parameters.AddWithValue("@CUST_CODE", TbxOrderCustCode.Text.Trim)
            ' Today's date is formatted as day/month/year and passed through ThDate2DBDate, so the
            ' receivable amount is worked out as of today.
            sqlCmd.Parameters.AddWithValue("@ORDER_DATE", DateFunction.ThDate2DBDate(Date.Now.ToString("dd/MM/yyyy")))
            Dim DtReader As SqlDataReader

            DtReader = sqlCmd.ExecuteReader
            If DtReader.Read Then
                TbxCRCreditUsed.Text = DtReader("CREDIT").ToString

                ' When the amount used exceeds the credit line, a warning is shown and the routine
                ' returns before the panel style step below.
                If Val(TbxCRCreditUsed.Text.Trim) > Val(TbxCRCreditLine.Text.Trim) Then
                    MsgBox("Customer's credit is over maximum credit line.")

                    Exit Sub
                End If
            Else
                MsgBox("This [Customer] not Found.")
                TbxOrderCustCode.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The panel is highlighted once usage reaches 85% of the credit line. For example, a line
        ' of 100000 gives a limit of 85000, so a usage of 85000 turns the panel LemonChiffon and
        ' 84999 does not. Val reads a blank box as 0.
        If Val(TbxCRCreditLine.Text) * 0.85 <= Val(TbxCRCreditUsed.Text) Then
            GroupControl1.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Style3D, False, False)
            GroupControl1.BackColor = Color.LemonChiffon
        Else
            GroupControl1.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Office2003, False, True)
            GroupControl1.BackColor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' Adds a job after validation. The new job number is one above the highest JOB_NO already
    ''' loaded; for example, jobs 1, 2 and 3 give 4. CboJobType chooses the add routine. A type
    ''' value not listed here leaves AddSuccess False, so nothing is reloaded.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidatedAddJob() Then

            Dim LatestJobNo As Integer
            Dim AddSuccess As Boolean = False
            LatestJobNo = FindMaxItem(DataTable_OrderJob, "JOB_NO") + 1

            If CboJobType.SelectedValue.ToString = "1" Then
                AddSuccess = AddSlitJob(LatestJobNo)
            ElseIf CboJobType.SelectedValue.ToString = "2" Then
                AddSuccess = AddCutJob(LatestJobNo)
            ElseIf CboJobType.SelectedValue.ToString = "3" Then
                AddSuccess = AddPackJob(LatestJobNo)
            ElseIf CboJobType.SelectedValue.ToString = "4" Then     'Delivery Only ไม่ขึ้น Order Sheet
                AddSuccess = AddDeliOnlyJob(LatestJobNo)
            ElseIf CboJobType.SelectedValue.ToString = "6" Then
                AddSuccess = AddRerollJob(LatestJobNo)
            ElseIf CboJobType.SelectedValue.ToString = "9" Then
                AddSuccess = AddDeliDateJob(LatestJobNo)
            End If

            If AddSuccess Then
                ' Reloads the sheet that the add routine may have just written into
                ' TbxORDER_SHEET_NO. It then focuses the last grid row and fills the detail
                ' controls from it.
                LoadOrderJob(TbxORDER_SHEET_NO.Text.Trim)
                GridView1.FocusedRowHandle = GridView1.RowCount - 1
                LoadDetailFromGrid()

                Slit_TbxPalleteNoSearch.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                Cut_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                Pack_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                If IsTempMatRamain() Then
                    MsgBox("There's Temp Mat remain. มีเบอร์ Temp Mat ค้างยังไม่ออกออเดอร์ ")
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the sheet number box. The old grid and detail data are cleared first,
    ''' so an unknown or blank number leaves the form empty rather than showing the previous sheet.
    ''' </summary>
    Private Sub TbxORDER_SHEET_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxORDER_SHEET_NO.Leave

        ClearControl()
        DataSet1.Clear()

        If TbxORDER_SHEET_NO.Text.Trim = "" Then
            TbxORDER_SHEET_NO.Text = ""
            Exit Sub
        End If

        Slit_TbxPalleteNoSearch.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
        Cut_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
        Pack_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
        Reroll_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)

        ' LoadOrderJob returns False when the sheet is not found. In that case focus goes back to
        ' the box so the user can correct the number.
        If Not LoadOrderJob(TbxORDER_SHEET_NO.Text.Trim) Then
            MsgBox("This [Order Sheet No.] not Found.")
            TbxORDER_SHEET_NO.Focus()
            Exit Sub
        End If

        ' The customer shown is taken from the first job row. The rows of one sheet are expected
        ' to share a single customer.
        TbxOrderCustCode.Text = DataTable_OrderJob.Rows(0)("CUST_CODE").ToString
        TbxOrderCustName.Text = DataTable_OrderJob.Rows(0)("CUST_NAME").ToString

        Slit_TbxPalleteNoSearch.SetCustCriteria(TbxOrderCustCode.Text.Trim)
        Cut_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
        Pack_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)
        Reroll_TbxPalleteNo.SetCustCriteria(TbxOrderCustCode.Text.Trim)

        If IsTempMatRamain() Then
            MsgBox("There's Temp Mat remain. มีเบอร์ Temp Mat ค้างยังไม่ออกออเดอร์ ")
        End If


    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click


        If GridControl1.IsFocused Then
            ' InvalidRowHandle is the grid's invalid row handle. The IsFocused check ignores row changes
            ' made from code.
            If (DataTable_OrderJob.Rows.Count > 0 And GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
                LoadDetailFromGrid()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reloads the detail controls when the user moves the grid selection. It does nothing while
    ''' the shared connection is open, which keeps it out of the way of a database step already
    ''' running in this form.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused AndAlso sqlconn.State = ConnectionState.Closed Then
            If (e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
                LoadDetailFromGrid()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected job. The job is refused if it was already issued to cutting or packing.
    ''' A job other than the highest-numbered one must also pass IsJobRemovable. The user then
    ''' confirms, and the stored procedure runs in a transaction.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If ValidatedRemoveJob() Then
            Dim palleteno As String = ""
            Dim QTY As Integer = 0
            Dim WT As Decimal = 0
            Dim LatestJobNo As Integer = 0
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' The focused row handle is mapped through GetDataSourceRowIndex because sorting
                ' or filtering the grid makes the handle differ from the DataTable row index. The
                ' pallet, quantity and weight read here are sent to the remove procedure.
                palleteno = DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("PALLETE_NO").ToString
                QTY = Val(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("USE_PC").ToString)
                WT = Val(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("USE_WT").ToString)
                LatestJobNo = Val(DataTable_OrderJob.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("JOB_NO").ToString)

                Try
                    sqlconn.Open()

                    Dim sqlCmd As SqlCommand

                    sqlCmd = sqlconn.CreateCommand

                    ' Looks for an uncancelled cutting or packing order for this sheet and job.
                    ' The job number is taken from TbxJobNo, not from the grid row.
                    sqlCmd.CommandText = " select 'CUTTING' FOUND from CS_CUTTING_ORDER where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO " & _
                                         " union " & _
                                         " select 'PACKING' FOUND from CS_PACKING_ORDER where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO "
                    sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
                    sqlCmd.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
                    Dim DtReader As SqlDataReader
                    DtReader = sqlCmd.ExecuteReader

                    If DtReader.Read Then
                        MsgBox("This Job was already Issued " & DtReader("FOUND").ToString & ". Cannot EDIT or REMOVE.")
                        ' Exit Sub here is inside the Try, so Finally still closes the connection.
                        Exit Sub
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                ' Only the highest-numbered job skips the extra check. For example, with jobs 1 to
                ' 5, removing 5 goes straight to confirmation, while removing 3 must pass
                ' IsJobRemovable.
                If LatestJobNo <> FindMaxItem(DataTable_OrderJob, "JOB_NO") Then
                    Dim errmsg As String = ""
                    If Not IsJobRemovable(errmsg) Then
                        MsgBox("This Job Cannot Remove. (" & errmsg & ")")
                        Exit Sub
                    End If
                End If

                If MessageBox.Show("Do You Want to Remove this Job ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    Dim CommitOK As Boolean = False
                    Try
                        sqlconn.Open()
                        Dim sqlTx As SqlTransaction = sqlconn.BeginTransaction
                        Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
                        sqlCmd.Connection = sqlconn
                        sqlCmd.Transaction = sqlTx
                        sqlCmd.CommandType = CommandType.StoredProcedure
                        sqlCmd.CommandText = "[CS_ORDER_SHEET_REMOVE]"

                        sqlCmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
                        sqlCmd.Parameters.AddWithValue("@p_JOB_NO", TbxJobNo.Text.Trim)
                        sqlCmd.Parameters.AddWithValue("@p_PALLETE_NO", palleteno)
                        sqlCmd.Parameters.AddWithValue("@p_USE_QTY", QTY)
                        sqlCmd.Parameters.AddWithValue("@p_USE_WT", WT)
                        sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                        ' If the procedure throws, Commit is never reached. The transaction stays
                        ' uncommitted, the connection is closed, and CommitOK stays False, so the
                        ' form is not reloaded.
                        sqlCmd.ExecuteNonQuery()

                        sqlTx.Commit()
                        MsgBox("Data Save Completed.")
                        CommitOK = True

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Finally
                        sqlconn.Close()
                    End Try
                    If CommitOK Then
                        ClearControl()
                        LoadOrderJob(TbxORDER_SHEET_NO.Text.Trim)
                        Slit_TbxPalleteNoSearch.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                        Cut_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                        Pack_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                        Reroll_TbxPalleteNo.SetOrderSheetCriteria(TbxORDER_SHEET_NO.Text.Trim)
                        ' When the last job of the sheet has been removed, the sheet number is
                        ' cleared so the user starts a new lookup.
                        If DataTable_OrderJob.Rows.Count = 0 Then
                            TbxORDER_SHEET_NO.Text = ""
                            TbxORDER_SHEET_NO.Focus()
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        DataSet1.Clear()
        TbxORDER_SHEET_NO.Text = ""
        TbxORDER_SHEET_NO.Focus()
    End Sub

    ''' <summary>
    ''' Shows the report for jobs 1 up to the JOB_NO of the last loaded row. It does nothing when no
    ''' rows are loaded or that job number is 0.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        If DataTable_OrderJob.Rows.Count = 0 Then Exit Sub
        Dim JobNo As Integer = DataTable_OrderJob.Rows(DataTable_OrderJob.Rows.Count - 1)("JOB_NO")
        If JobNo = 0 Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("JobNoFrom", "1")
            ReportViewerMini1.AddParameterWithValue("JobNoTo", JobNo.ToString)
            ReportViewerMini1.AddParameterWithValue("OdertSheetNo", TbxORDER_SHEET_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            ReportViewerMini1.CrystalReportViewer1.Zoom(75)
        Catch ex As Exception
            ' The cursor is reset here before the message box, so the wait cursor is not shown
            ' while the error is on screen. Finally resets it again on every path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' On the report tab, the tab control takes the form height minus fixed offsets and is anchored
    ''' on all four sides, so it grows with the form. Other tabs go back to a fixed height and stay
    ''' anchored only to the top, left and right.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        If XtraTabControl1.SelectedTabPage Is TabReport Then
            XtraTabControl1.Height = Me.Height - 37 - 188
            XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or _
                                                          System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)

        Else
            XtraTabControl1.Height = 358
            XtraTabControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)

        End If
    End Sub

End Class
