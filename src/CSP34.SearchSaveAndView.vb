' Drives an order-entry screen: a popup search fills DataTable2 from order sheet and job numbers,
' and the chosen rows are copied into DataTable1, which holds the editable detail lines. Editing
' price fields in GridView2 recomputes each line's AMOUNT and refreshes the grid summary. Saving
' reads that summary as the header total and sends the header and then every detail line through
' stored procedures on the shared sqlconn, inside one transaction. Other handlers cancel the order
' on the server, load it by number, or show a report for the number in TbxPPONO.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting

Partial Public Class CSP34
    Inherits System.Windows.Forms.Form

#Region "Search PO"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Both keys are required, and the method returns before DataTable2 is cleared, so a blank
        ' field leaves the previous results in place.
        If tbxOrderSheetNo.Text.Trim = "" Or tbxJobNo.Text.Trim = "" Then
            Exit Sub
        End If
        ' SqlDataAdapter.Fill appends to a table that already has rows, so the old results are
        ' cleared first to keep searches from piling up.
        DataTable2.Clear()
        Try
            Using da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "[CSP34_SEARCH]"
                da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", IIf(tbxOrderSheetNo.Text.Trim = "", "", tbxOrderSheetNo.Text.Trim))
                da.SelectCommand.Parameters.AddWithValue("@JOB_NO", IIf(tbxJobNo.Text.Trim = "", "1", tbxJobNo.Text.Trim))
                ' Any failure in the procedure or the connection is shown to the user, and
                ' DataTable2 stays empty.
                da.Fill(DataTable2)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LueMatSpec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not PopupSearch.IsPopupOpen Then
            PopupSearch.ShowPopup()
        End If
    End Sub
    ''' <summary>
    ''' ImportRow copies each search row into DataTable1 with its values and row state, so the ITEM
    ''' values it brings may clash with existing lines until RearrangeItem runs on the ITEM column
    ''' afterwards.
    ''' </summary>
    Private Sub BtnAddPackSMTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddPackSMTL.Click
        Dim MaxRow As Integer = 0
        For Each r As DataRow In DataTable2.Rows
            DataTable1.ImportRow(r)
        Next
        RearrangeItem(DataTable1, "ITEM")
        PopupSearch.ClosePopup()
    End Sub

#End Region

#Region "Grid View Event"
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim sqlCmdSub As SqlCommand
        Dim sqlcmdMain As SqlCommand
        Dim Tran As SqlTransaction
        Dim VATAmt As Decimal = 0
        ' Fields of a deleted row can't be read, and blank AMOUNT values can't go through CDec, so
        ' both kinds of row are skipped.
        For Each Dr As DataRow In DataTable1.Rows
            If Dr.RowState <> DataRowState.Deleted Then
                If Dr("AMOUNT").ToString <> "" Then
                    ' VAT is rounded per line and then summed, so it can differ by cents from VAT
                    ' taken on the total. For example, AMOUNT 1234.55 at 7 gives 86.4185, which
                    ' rounds to 86.42. The CboVat rate is applied as a decimal for every line, and an
                    ' empty rate adds no VAT.
                    If CboVat.Text.Trim <> "" Then
                        VATAmt += Math.Round(((CDec(Dr("AMOUNT").ToString) / 100D) * CDec(CboVat.Text.Trim)), 2, MidpointRounding.AwayFromZero)
                    End If
                End If
            End If
        Next
        ' The VAT sum is computed before ValidatedSave runs, so it is thrown away if validation
        ' fails.
        If ValidatedSave() = True Then
            Try
                ' sqlconn is opened here and closed in the Finally block, whether the save
                ' succeeds or fails.
                sqlconn.Open()
                Tran = sqlconn.BeginTransaction
                sqlcmdMain = sqlconn.CreateCommand
                sqlcmdMain.Connection = sqlconn
                sqlcmdMain.Transaction = Tran
                sqlcmdMain.CommandType = CommandType.StoredProcedure
                sqlcmdMain.CommandText = "[CSP34_HEADER]"
                ' PO_NO and SUP_PO_NO are sent in upper case, and the procedure's output values
                ' replace them below.
                sqlcmdMain.Parameters.AddWithValue("@PO_NO", ParamText(TbxPPONO.Text.Trim.ToUpper))
                sqlcmdMain.Parameters.AddWithValue("@SUP_PO_NO", ParamText(tbxSupPONo.Text.Trim.ToUpper))
                sqlcmdMain.Parameters.AddWithValue("@PO_DATE", ParamText(ThDate2DBDate(TbxOrderDate.Text)))
                sqlcmdMain.Parameters.AddWithValue("@SUPPLIER_CODE", LueSupplier.EditValue)
                sqlcmdMain.Parameters.AddWithValue("@CUST_CODE", lueCustomer.EditValue)
                sqlcmdMain.Parameters.AddWithValue("@DELIVERY_PLACE", ParamText(CboDeliveryPlace.Text.Trim))
                sqlcmdMain.Parameters.AddWithValue("@DUE_DATE", ParamText(ThDate2DBDate((tbxDueDate.Text.Trim))))
                sqlcmdMain.Parameters.AddWithValue("@TERM_OF_PAYMENT", ParamText(TbxCredit.Text.Trim))
                sqlcmdMain.Parameters.AddWithValue("@COST_PER_KGS", ParamText(TbxCostPerKG.Text.Trim))
                sqlcmdMain.Parameters.AddWithValue("@REMARK", ParamText(TbxRemark.Text.Trim))
                ' The total comes from the AMOUNT summary in GridView2, not from DataTable1, so it
                ' depends on GridView2_CellValueChanged having called UpdateSummary after the last
                ' edit.
                sqlcmdMain.Parameters.AddWithValue("@TOTAL_AMT", GridView2.Columns("AMOUNT").SummaryItem.SummaryValue.ToString)
                sqlcmdMain.Parameters.AddWithValue("@VAT_PERCENT", ParamText(CboVat.Text.Trim))
                sqlcmdMain.Parameters.AddWithValue("@VAT_AMT", VATAmt)
                ' A ticked close box is stored as "*", and an unticked box as a database null.
                sqlcmdMain.Parameters.AddWithValue("@CLOSE_FLAG", IIf(chkCloseFlag.Checked = True, "*", DBNull.Value))
                sqlcmdMain.Parameters.AddWithValue("@USER_ID", LoginUser)
                sqlcmdMain.Parameters.Add("@P_OUT_PP_NO", SqlDbType.VarChar, 255)
                sqlcmdMain.Parameters.Add("@p_OUT_CUST_PO", SqlDbType.VarChar, 255)
                sqlcmdMain.Parameters("@P_OUT_PP_NO").Direction = ParameterDirection.Output
                sqlcmdMain.Parameters("@p_OUT_CUST_PO").Direction = ParameterDirection.Output
                ' The header must run first. The detail rows below use the number it returns in
                ' @P_OUT_PP_NO, which is written back into TbxPPONO.
                sqlcmdMain.ExecuteNonQuery()
                TbxPPONO.Text = sqlcmdMain.Parameters("@P_OUT_PP_NO").Value.ToString.ToUpper
                tbxSupPONo.Text = sqlcmdMain.Parameters("@p_OUT_CUST_PO").Value.ToString.ToUpper

                'detail
                sqlCmdSub = sqlconn.CreateCommand
                sqlCmdSub.Connection = sqlconn
                sqlCmdSub.Transaction = Tran
                sqlCmdSub.CommandType = CommandType.StoredProcedure
                sqlCmdSub.CommandText = "[CSP34_DETAIL]"
                ' TbxPPONO.Text now holds the number the header procedure returned, so every
                ' detail row is tied to that order.
                sqlCmdSub.Parameters.AddWithValue("@PO_NO", ParamText(TbxPPONO.Text))
                ' The parameters are created once and only their values change for each row. The
                ' VarChar types mean every column value is passed to CSP34_DETAIL as text.
                sqlCmdSub.Parameters.Add("@ITEM", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@ORDER_SHEET_NO", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@JOB_NO", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@MAT_SPEC", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@CUT_SIZE", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@T", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@W", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@L", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_THICK", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_WIDTH", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_LENGTH", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@PO_QTY", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@PO_WT", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@UNIT_PRICE_TYPE", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@UNIT_PRICE", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@AMOUNT", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@MAT_NO", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@MAT_SIZE", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@MAT_WT", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@PART_NO", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@SPOOL", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@ID", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_BURR", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_CAMBER", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@LIMIT_FLATNESS", SqlDbType.VarChar)
                sqlCmdSub.Parameters.Add("@OTHER", SqlDbType.VarChar)
                sqlCmdSub.Parameters.AddWithValue("@USER_ID", LoginUser)
                ' Each line that isn't deleted is sent in the same transaction, and the commit
                ' happens only after every line has executed. An exception in any line skips the
                ' commit and goes straight to the message box.
                For Each dRow As DataRow In DataTable1.Rows
                    If dRow.RowState <> DataRowState.Deleted Then
                        sqlCmdSub.Parameters("@ITEM").Value = dRow("ITEM")
                        sqlCmdSub.Parameters("@ORDER_SHEET_NO").Value = dRow("ORDER_SHEET_NO")
                        sqlCmdSub.Parameters("@JOB_NO").Value = dRow("JOB_NO")
                        sqlCmdSub.Parameters("@MAT_SPEC").Value = dRow("MAT_SPEC")
                        sqlCmdSub.Parameters("@CUT_SIZE").Value = dRow("CUT_SIZE")
                        sqlCmdSub.Parameters("@T").Value = dRow("T")
                        sqlCmdSub.Parameters("@W").Value = dRow("W")
                        sqlCmdSub.Parameters("@L").Value = dRow("L")
                        sqlCmdSub.Parameters("@LIMIT_THICK").Value = dRow("LIMIT_THICK")
                        sqlCmdSub.Parameters("@LIMIT_WIDTH").Value = dRow("LIMIT_WIDTH")
                        sqlCmdSub.Parameters("@LIMIT_LENGTH").Value = dRow("LIMIT_LENGTH")
                        sqlCmdSub.Parameters("@PO_QTY").Value = dRow("PO_QTY")
                        sqlCmdSub.Parameters("@PO_WT").Value = dRow("PO_WT")
                        sqlCmdSub.Parameters("@UNIT_PRICE_TYPE").Value = dRow("UNIT_PRICE_TYPE")
                        sqlCmdSub.Parameters("@UNIT_PRICE").Value = dRow("UNIT_PRICE")
                        sqlCmdSub.Parameters("@AMOUNT").Value = dRow("AMOUNT")
                        sqlCmdSub.Parameters("@MAT_NO").Value = dRow("MAT_NO")
                        sqlCmdSub.Parameters("@MAT_SIZE").Value = dRow("MAT_SIZE")
                        ' The detail parameter @MAT_WT takes its value from the MC_WT column,
                        ' which is also the weight used for KGS pricing.
                        sqlCmdSub.Parameters("@MAT_WT").Value = dRow("MC_WT")
                        sqlCmdSub.Parameters("@PART_NO").Value = dRow("PART_NO")
                        sqlCmdSub.Parameters("@SPOOL").Value = dRow("SPOOL")
                        sqlCmdSub.Parameters("@ID").Value = dRow("ID")
                        sqlCmdSub.Parameters("@LIMIT_BURR").Value = dRow("LIMIT_BURR")
                        sqlCmdSub.Parameters("@LIMIT_CAMBER").Value = dRow("LIMIT_CAMBER")
                        sqlCmdSub.Parameters("@LIMIT_FLATNESS").Value = dRow("LIMIT_FLATNESS")
                        sqlCmdSub.Parameters("@OTHER").Value = dRow("OTHER")
                        sqlCmdSub.ExecuteNonQuery()
                    End If
                Next
                Tran.Commit()
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub
    ''' <summary>
    ''' The server is called only after the user confirms. On success the form is cleared through
    ''' ClearControl, and on failure the entered data stays on screen.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand
                sqlCmd.CommandType = CommandType.StoredProcedure
                sqlCmd.CommandText = "[CSP34_CANCEL]"
                ' The cancel procedure takes the number as @PPO_NO, trimmed but not upper-cased,
                ' unlike the save path.
                sqlCmd.Parameters.AddWithValue("@PPO_NO", TbxPPONO.Text.Trim)
                sqlCmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                sqlCmd.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ClearControl()
            Catch Exp As Exception
                MsgBox(Exp.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Only edits to price type, quantity, weight or unit price trigger a recalculation, so editing
    ''' MC_WT directly does not update AMOUNT.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        If e.Column Is GridView2.Columns("UNIT_PRICE_TYPE") Or e.Column Is GridView2.Columns("PO_QTY") _
           Or e.Column Is GridView2.Columns("PO_WT") Or e.Column Is GridView2.Columns("UNIT_PRICE") Then
            Dim drTemp As DataRow = Nothing
            ' The new-item row is not yet in DataTable1, so it is read from the view. Other
            ' handles are also read from the view because sorting, filtering or deleted rows make
            ' handles differ from table row indexes.
            If e.RowHandle = GridControl.NewItemRowHandle Then
                drTemp = GridView2.GetDataRow(e.RowHandle)
            Else
                drTemp = GridView2.GetDataRow(e.RowHandle)
            End If
            ' These guards return before CDec can be given an empty string. A line with no type or
            ' price, a KGS line without MC_WT, or a PCS line without PO_QTY keeps its old AMOUNT.
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "" Or drTemp.Item("UNIT_PRICE").ToString = "" Then
                Exit Sub
            End If
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "KGS" And drTemp.Item("MC_WT").ToString = "" Then
                Exit Sub
            End If
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "PCS" And drTemp.Item("PO_QTY").ToString = "" Then
                Exit Sub
            End If
            ' For KGS lines, AMOUNT is MC_WT times UNIT_PRICE, not PO_WT, rounded to 2 places. For
            ' example, 12.5 × 40.3 gives 503.75.
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "KGS" Then
                drTemp("AMOUNT") = Math.Round(CDec(drTemp("MC_WT").ToString) * CDec(drTemp("UNIT_PRICE").ToString), 2, MidpointRounding.AwayFromZero)
            End If
            ' For PCS lines, AMOUNT is PO_QTY times UNIT_PRICE, with halves rounded away from
            ' zero. For example, 3 × 19.995 = 59.985 becomes 59.99.
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "PCS" Then
                drTemp.Item("AMOUNT") = Math.Round(CDec(drTemp("PO_QTY").ToString) * CDec(drTemp("UNIT_PRICE").ToString), 2, MidpointRounding.AwayFromZero)
            End If
            ' For LOT lines, AMOUNT is the unit price itself, rounded. For example, 1500.005
            ' becomes 1500.01. Any other type leaves AMOUNT unchanged.
            If drTemp.Item("UNIT_PRICE_TYPE").ToString = "LOT" Then
                drTemp.Item("AMOUNT") = Math.Round(CDec(drTemp("UNIT_PRICE").ToString), 2, MidpointRounding.AwayFromZero)
            End If
            ' This keeps the AMOUNT summary current, because BtnSave_Click reads it as @TOTAL_AMT.
            GridView2.UpdateSummary()
        End If
    End Sub

#End Region

#Region "Member Function"
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' InitReport runs outside the Try, so a failure there is not caught by this handler.
        ReportViewerMini1.InitReport(New CSRM62_Report)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is filtered by the number currently in TbxPPONO, so an unsaved or blank
            ' number gives a report for that value.
            ReportViewerMini1.AddParameterWithValue("PO_NO", TbxPPONO.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' The tab switch comes after the Try block, so XtraTabPage2 is shown even when ViewReport
        ' fails.
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
    End Sub

#End Region

#Region "Event"
    Private Sub TbxPPONO_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPPONO.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the number box loads that order through LoadData.
            LoadData()
        End If
    End Sub

    Private Sub CSP34_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form enables NavCSP34 on MainMenu1 again.
        My.Forms.MainMenu1.NavCSP34.Enabled = True
    End Sub
    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' Each new row gets the value FindMaxItem returns for ITEM, plus one. For example, if it
        ' returns 3, the new row starts as item 4, and RearrangeItem is then run over DataTable1's
        ' ITEM column.
        e.Row("ITEM") = FindMaxItem(Me.DataTable1, "ITEM") + 1
        Me.RearrangeItem(Me.DataTable1, "ITEM")
    End Sub

#End Region


End Class
