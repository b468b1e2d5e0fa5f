' Handles the saving, cancelling and printing of a purchase order made of one header and many
' detail rows, plus the grid edits that feed those rows. Saving first sums COST over DataTable1 to
' get the VAT. It then runs the header procedure, which returns the order number, and the detail
' procedure once per row, all on the shared sqlconn inside one transaction. Grid edits keep each
' row's COST in step with COST_PER_KGS and WT and fill the new material code list. The view button
' builds the report from whatever number is in TbxPPONO.
Imports System.Data.SqlClient

Partial Public Class CSP31
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when ValidatedSave passes. The header must be written before any detail, because
    ''' the detail calls take the order number that the header procedure hands back.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim totalAmt As Decimal = 0
        Dim totalVat As Decimal = 0

        If ValidatedSave() Then
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws. COST
            ' here is the value the grid handler keeps as COST_PER_KGS times WT.
            For Each r As DataRow In DataTable1.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                If r.Item("COST").ToString <> "" Then
                    totalAmt += CDec(r.Item("COST").ToString)
                End If
            Next

            ' VAT is worked out once on the sum of every row's COST, and blank COST cells are
            ' skipped. Rows with RCV_FLAG set still count here, though they are not resent below.
            ' The CboVat rate is read with Val, so a decimal rate is kept and an empty one gives no VAT.
            ' Example: 35,632.13 at 7 gives 2,494.2491, stored as 2,494.25.
            totalVat = CDec(Math.Round(CDbl(totalAmt) / 100 * Val(CboVat.Text), 2, MidpointRounding.AwayFromZero))
            Try
                ' sqlconn is the form's shared connection, and the Finally block closes it again
                ' whether the save succeeds or not.
                sqlconn.Open()

                Dim trans As SqlTransaction
                ' The header command and the detail command share this one transaction, so nothing
                ' is committed until every non-received row has been sent.
                trans = sqlconn.BeginTransaction
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = trans
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSP31_HEADER]"

                ' The typed number is trimmed and upper-cased before it is sent. It is replaced by
                ' the procedure's returned number straight after the call.
                cmd.Parameters.AddWithValue("@PPO_NO", GlobalFunction.ParamText(TbxPPONO.Text.Trim.ToUpper))
                ' Both dates are taken from text boxes in the form's display format and converted
                ' by ThDate2DBDate before being passed.
                cmd.Parameters.AddWithValue("@PPO_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxOrderDate.Text)))
                cmd.Parameters.AddWithValue("@SUPPLIER_CODE", LueSupplier.EditValue)
                cmd.Parameters.AddWithValue("@CUST_CODE", lueCustomer.EditValue)
                cmd.Parameters.AddWithValue("@DELIVERY_PLACE", GlobalFunction.ParamText(tbxDeliveryPlace.Text.Trim))
                cmd.Parameters.AddWithValue("@DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(tbxDueDate.Text.Trim)))
                cmd.Parameters.AddWithValue("@COST_PER_KGS", GlobalFunction.ParamText(TbxCostPerKG.Text.Trim))
                cmd.Parameters.AddWithValue("@REMARK", GlobalFunction.ParamText(TbxRemark.Text.Trim))
                cmd.Parameters.AddWithValue("@TOTAL_AMT", 0)
                cmd.Parameters.AddWithValue("@VAT_PERCENT", GlobalFunction.ParamText(CboVat.Text.Trim))
                cmd.Parameters.AddWithValue("@VAT_AMT", totalVat)
                ' Closing is stored as "*" when the box is ticked and as a database null
                ' otherwise.
                cmd.Parameters.AddWithValue("@CLOSE_FLAG", IIf(chkCloseFlag.Checked = True, "*", System.DBNull.Value))
                cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

                ' The output parameter is sized to 255 characters so the procedure can return the
                ' order number it used or created.
                cmd.Parameters.Add("@P_OUT_PP_NO", SqlDbType.VarChar, 255)
                cmd.Parameters("@P_OUT_PP_NO").Direction = ParameterDirection.Output
                cmd.ExecuteNonQuery()
                ' Writing the returned number back into TbxPPONO matters, because the detail
                ' command below and the later Cancel and View actions all read this box.
                TbxPPONO.Text = cmd.Parameters("@P_OUT_PP_NO").Value.ToString.ToUpper


                Dim cmdDetail As SqlCommand = sqlconn.CreateCommand
                cmdDetail.Connection = sqlconn
                cmdDetail.Transaction = trans
                cmdDetail.CommandType = CommandType.StoredProcedure
                cmdDetail.CommandText = "[CSP31_DETAIL]"

                ' The order number is bound once for every detail row, using the value just
                ' returned by the header call.
                cmdDetail.Parameters.AddWithValue("@PPO_NO", GlobalFunction.ParamText(TbxPPONO.Text))

                ' The parameters are declared once without values, and each loop pass only
                ' overwrites their values before running the procedure again.
                cmdDetail.Parameters.Add("@ITEM", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@MAT_NO", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@MAT_CODE", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@MAT_SPEC", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@NEW_MAT_CODE", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@NEW_MAT_SPEC", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@T", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@W", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@L", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@SIZE", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@QTY", SqlDbType.Int)
                cmdDetail.Parameters.Add("@WT", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@UNDER", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@UNDER_MIN", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@UNDER_MAX", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP1", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP1_MIN", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP1_MAX", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP2", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP2_MIN", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@TOP2_MAX", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@FINISH", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@SIDE", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@COST_AMOUNT", SqlDbType.VarChar)
                cmdDetail.Parameters.Add("@COST_PER_KGS", SqlDbType.VarChar)
                cmdDetail.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)


                For Each r As DataRow In DataTable1.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    ' Rows whose RCV_FLAG text is exactly "TRUE" are not sent again, so their
                    ' stored detail stays as it was.
                    If r.Item("RCV_FLAG").ToString = "TRUE" Then Continue For
                    cmdDetail.Parameters("@ITEM").Value = r.Item("ITEM")
                    cmdDetail.Parameters("@MAT_NO").Value = r.Item("MAT_NO")
                    cmdDetail.Parameters("@MAT_CODE").Value = r.Item("MAT_CODE")
                    cmdDetail.Parameters("@MAT_SPEC").Value = r.Item("MAT_SPEC")
                    cmdDetail.Parameters("@NEW_MAT_CODE").Value = r.Item("NEW_MAT_CODE")
                    cmdDetail.Parameters("@NEW_MAT_SPEC").Value = r.Item("NEW_MAT_SPEC")
                    cmdDetail.Parameters("@T").Value = r.Item("T")
                    cmdDetail.Parameters("@W").Value = r.Item("W")
                    cmdDetail.Parameters("@L").Value = r.Item("L")
                    cmdDetail.Parameters("@SIZE").Value = r.Item("SIZE")
                    cmdDetail.Parameters("@QTY").Value = r.Item("QTY")
                    cmdDetail.Parameters("@WT").Value = r.Item("WT")
                    cmdDetail.Parameters("@UNDER").Value = r.Item("S_UNDER")
                    cmdDetail.Parameters("@UNDER_MIN").Value = r.Item("S_UNDER_MIN")
                    cmdDetail.Parameters("@UNDER_MAX").Value = r.Item("S_UNDER_MAX")
                    cmdDetail.Parameters("@TOP1").Value = r.Item("S_TOP1")
                    cmdDetail.Parameters("@TOP1_MIN").Value = r.Item("S_TOP1_MIN")
                    cmdDetail.Parameters("@TOP1_MAX").Value = r.Item("S_TOP1_MAX")
                    cmdDetail.Parameters("@TOP2").Value = r.Item("S_TOP2")
                    cmdDetail.Parameters("@TOP2_MIN").Value = r.Item("S_TOP2_MIN")
                    cmdDetail.Parameters("@TOP2_MAX").Value = r.Item("S_TOP2_MAX")
                    cmdDetail.Parameters("@FINISH").Value = r.Item("S_FINISH")
                    cmdDetail.Parameters("@SIDE").Value = r.Item("S_SIDE")
                    ' Uses the same rule as the grid's COST column: Val of each text, multiplied,
                    ' then rounded to 2 places away from zero. Example: 25.5 per kg times a WT of
                    ' 3.333 gives 84.9915, which is sent as the text "84.99". A blank or
                    ' non-numeric start gives 0.
                    cmdDetail.Parameters("@COST_AMOUNT").Value = (Decimal.Round((Val(r.Item("COST_PER_KGS").ToString) * Val(r.Item("WT").ToString)), 2, _
                                                                 MidpointRounding.AwayFromZero)).ToString
                    cmdDetail.Parameters("@COST_PER_KGS").Value = r.Item("COST_PER_KGS")
                    cmdDetail.ExecuteNonQuery()
                Next
                ' Commit comes only after the header call and every detail call have completed. An
                ' exception anywhere above jumps to the message box without reaching this line.
                trans.Commit()
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
                ' Save is disabled after a successful commit, so the same edit cannot be sent
                ' twice from this screen.
                BtnSave.Enabled = False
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
    ''' Asks for confirmation first, and any answer other than Yes leaves without touching the
    ''' database.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP31_CANCEL]"
            ' Sends the current TbxPPONO text, trimmed, to the cancel procedure as a single call
            ' with no transaction. The form is cleared only when the call succeeds.
            cmd.Parameters.AddWithValue("@PPO_NO", TbxPPONO.Text.Trim)
            cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()

            MsgBox("Data Cancelled.")
            ClearControl()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to three kinds of cell edit, each checked on its own: a new material spec, a chosen
    ''' new material code, and a change to cost per kg or weight.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        If e.Column Is GridView2.Columns("NEW_MAT_SPEC") Then
            Dim row As DataRow = Nothing
            ' Every handle is read from the view itself, because deleted rows make handles differ
            ' from DataTable1 row indexes.
            If e.RowHandle = -999998 Then
                row = GridView2.GetDataRow(e.RowHandle)
            Else
                row = GridView2.GetDataRow(e.RowHandle)
            End If

            Try
                Dim ds As New SqlDataAdapter
                ds.SelectCommand = sqlconn.CreateCommand
                ' Finds the materials that are not cancelled and whose MAT_SPEC equals the spec
                ' just typed. The result becomes the choice list for the new material code editor.
                ds.SelectCommand.CommandText = "SELECT MAT_CODE, MAT_SPEC, PLATING_SPEC FROM CS_MATERIAL " & _
                     "WHERE CANCEL_FLAG IS NULL AND MAT_SPEC = @MAT_SPEC "
                ds.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", row.Item("NEW_MAT_SPEC"))

                Dim tb As New DataTable
                ' Fill opens and closes sqlconn by itself when the connection is closed, so no
                ' explicit Open is needed here.
                ds.Fill(tb)
                ' The list shows MAT_CODE and stores MAT_CODE, so the picked value is the code
                ' itself. The same editor, and so this list, serves every row until the next spec
                ' edit.
                RepNewMatCode.DataSource = tb
                RepNewMatCode.DisplayMember = "MAT_CODE"
                RepNewMatCode.ValueMember = "MAT_CODE"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        If e.Column Is GridView2.Columns("NEW_MAT_CODE_SELECT") Then
            Dim row As DataRow = Nothing
            If e.RowHandle = -999998 Then
                row = GridView2.GetDataRow(e.RowHandle)
            Else
                row = GridView2.GetDataRow(e.RowHandle)
            End If
            ' A database null is not Nothing, so an empty cell passes this check, and its ToString
            ' writes an empty string into NEW_MAT_CODE.
            If Not row.Item("NEW_MAT_CODE_SELECT") Is Nothing Then
                row.Item("NEW_MAT_CODE") = row.Item("NEW_MAT_CODE_SELECT").ToString
            End If
        End If

        If e.Column Is GridView2.Columns("COST_PER_KGS") Or e.Column Is GridView2.Columns("WT") Then

            Dim row As DataRow = Nothing
            If e.RowHandle = -999998 Then
                row = GridView2.GetDataRow(e.RowHandle)
            Else
                row = GridView2.GetDataRow(e.RowHandle)
            End If

            ' Recomputed whenever either input changes. Example: COST_PER_KGS 12.5 and WT 8.04
            ' give 100.5. Blank inputs turn into 0 through Val, so COST becomes 0, and save then
            ' sends that row with a zero amount.
            row.Item("COST") = Math.Round((CDec(Val(row.Item("COST_PER_KGS").ToString)) * CDec(Val(row.Item("WT").ToString))), 2, _
                      MidpointRounding.AwayFromZero)

        End If
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' A fresh report object is loaded each time, and its only parameter is the trimmed order
        ' number now in TbxPPONO.
        ReportViewerMini1.InitReport(New CSRM58_PO_Report)
        Try
            Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("PPO_NO", TbxPPONO.Text.Trim)
            ReportViewerMini1.ViewReport()
            ' Print and export are offered only while ChkApprove is ticked. Otherwise the report
            ' can be viewed but not printed or exported from the viewer.
            If ChkApprove.Checked Then
                ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = True
                ReportViewerMini1.CrystalReportViewer1.ShowExportButton = True
            Else
                ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
                ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' The cursor is reset in Finally as well, so it returns to normal after both success
            ' and failure.
            Cursor = Cursors.Default
        End Try
        ' The tab switch to the report page happens even when building the report failed.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    Private Sub TbxPPONO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPPONO.KeyDown
        ' Pressing Enter in the order number box reloads the order through LoadData, which is the
        ' way an existing order is brought back into the form.
        If e.KeyCode = Keys.Enter Then
            LoadData()
        End If
    End Sub
    Private Sub CSP31_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form re-enables NavCSP31 on MainMenu1 so the menu entry can open it again.
        My.Forms.MainMenu1.NavCSP31.Enabled = True
    End Sub

End Class
