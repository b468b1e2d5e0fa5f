' Handlers of a form that edits the detail rows of one lot under a purchase order and saves them.
' Focusing a grid row copies its cells into the edit boxes, and BtnUpdateRow writes the boxes back
' into DataTable1. BtnSave runs one stored procedure per DataTable1 row, then passes each
' DataTable2 row's MAT_NO to a delete procedure, all in one transaction, and then reloads the
' grid. Leaving the sub-lot box reloads the header and the grid, and BtnNewLot adds the next
' sub-lot number. Each handler that queries opens and closes the shared sqlconn itself.
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class CSP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only while the grid control has focus, so focus changes raised while it is not focused
    ''' leave the edit boxes as they are.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                ' Each column value is copied as text, and a DBNull cell becomes an empty string
                ' through ToString.
                Me.GTbxMillNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString
                Me.GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                Me.GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString
                Me.GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
                Me.GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
                Me.GTbxHRB.Text = GridView1.GetFocusedRowCellValue("HRB").ToString
                Me.GTbxCustomer.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
                Me.GTbxIndirect.EditValue = GridView1.GetFocusedRowCellValue("INDIRECT_CUST_CODE").ToString
                Me.GTbxSheet.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
                Me.GTbxNetWT.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
                Me.GTbxGrade.Text = GridView1.GetFocusedRowCellValue("GRADE").ToString
                Me.GTbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
                ' A CONSIGN_FLAG of "*" ticks the box, and any other value, DBNull included,
                ' clears it. This matches the "*" or DBNull that BtnUpdateRow writes back.
                Me.GChkConsignment.Checked = IIf(GridView1.GetFocusedRowCellValue("CONSIGN_FLAG").ToString = "*", True, False)
                ' The view's row handle is mapped to a DataTable1 index because sorting or
                ' filtering the view makes handles differ from table positions. Rows with IN_FLAG
                ' "*" hide both the update and delete buttons, so they cannot be changed from
                ' here.
                If DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("IN_FLAG").ToString = "*" Then
                    Me.BtnUpdateRow.Visible = False
                    Me.BtnDel.Visible = False
                Else
                    Me.BtnUpdateRow.Visible = True
                    Me.BtnDel.Visible = True
                End If
            Else
                ' With an empty table only the update button is hidden, and BtnDel keeps its
                ' current visibility.
                Me.BtnUpdateRow.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the edit boxes into the focused DataTable1 row, but only after RowValidated passes
    ''' and only when a row is actually focused.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() Then
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    .Item("HEAT_NO") = ParamText(Me.GTbxMillNo.Text.Trim)
                    .Item("MAT_NO") = ParamText(Me.GTbxMatNo.Text.Trim)
                    .Item("COIL_NO") = ParamText(Me.GTbxCoilNo.Text.Trim)
                    .Item("OD") = ParamText(Me.GTbxOD.Text.Trim)
                    .Item("ID") = ParamText(Me.GTbxID.Text.Trim)
                    .Item("HRB") = ParamText(Me.GTbxHRB.Text.Trim)
                    .Item("CUST_CODE") = ParamText(Me.GTbxCustomer.Text.Trim)
                    ' EditValue is passed as it is, without Trim, unlike the text boxes.
                    .Item("INDIRECT_CUST_CODE") = ParamText(Me.GTbxIndirect.EditValue)
                    .Item("IN_QTY") = ParamText(Me.GTbxSheet.Text.Trim)
                    .Item("IN_WT") = ParamText(Me.GTbxNetWT.Text.Trim)
                    .Item("GRADE") = ParamText(Me.GTbxGrade.Text.Trim)
                    .Item("REMARK") = ParamText(Me.GTbxRemark.Text.Trim)
                    .Item("CONSIGN_FLAG") = IIf(Me.GChkConsignment.Checked = True, "*", DBNull.Value)
                End With
                ' AcceptChanges marks the row unchanged. BtnSave still sends it, because the save
                ' loop reads every row regardless of row state.
                DataTable1.AcceptChanges()
                ' The button stays hidden until the next focus change in the grid shows it again.
                Me.BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Dim saved As Boolean = False
            Try
                Dim sqlcmd As System.Data.SqlClient.SqlCommand
                Dim dtlSqlcmd As System.Data.SqlClient.SqlCommand
                Dim poInfo() As String
                Dim sqltx As System.Data.SqlClient.SqlTransaction
                Dim row, RowG As DataRow

                ' The size is expected as three parts separated by X, and ToUpper lets a lowercase
                ' x split too. For example, "1.2x1000x2000" gives "1.2", "1000" and "2000". Fewer
                ' than three parts makes the later index read throw, and the Catch shows that as a
                ' message.
                poInfo = TbxSize.Text.ToUpper.Split("X"c)
                sqlconn.Open()
                ' The detail calls and the delete calls share this transaction. Commit is reached
                ' only if every call succeeds, and any exception skips it.
                sqltx = sqlconn.BeginTransaction
                dtlSqlcmd = sqlconn.CreateCommand
                dtlSqlcmd.Connection = sqlconn
                dtlSqlcmd.Transaction = sqltx
                dtlSqlcmd.CommandType = CommandType.StoredProcedure
                dtlSqlcmd.CommandText = "[CSP01_DETAIL]"
                dtlSqlcmd.Parameters.AddWithValue("@p_inputdate", ThDate2DBDate(TbxInputDate.Text.Trim))
                dtlSqlcmd.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)
                dtlSqlcmd.Parameters.AddWithValue("@p_lot_no", LueLotNo.Text.Trim)
                dtlSqlcmd.Parameters.AddWithValue("@p_SUB_LOT_NO", CboSubLotNo.Text.Trim)
                ' Optional text fields that are blank after trimming go as DBNull. Otherwise the
                ' untrimmed text is sent.
                dtlSqlcmd.Parameters.AddWithValue("@p_order_no", IIf(TbxOrderNo.Text.Trim = "", DBNull.Value, TbxOrderNo.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_contract_no", IIf(TbxContractNo.Text.Trim = "", DBNull.Value, TbxContractNo.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_lc_no", IIf(TbxLCNo.Text.Trim = "", DBNull.Value, TbxLCNo.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_maker_code", IIf(TbxMakerCode.Text.Trim = "", DBNull.Value, TbxMakerCode.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_wl_date", IIf(TbxWLDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxWLDate.Text)))
                dtlSqlcmd.Parameters.AddWithValue("@p_mat_code", IIf(TbxMatCode.Text.Trim = "", DBNull.Value, TbxMatCode.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_size_T", poInfo(0))
                dtlSqlcmd.Parameters.AddWithValue("@p_size_W", poInfo(1))
                dtlSqlcmd.Parameters.AddWithValue("@p_size_L", poInfo(2))
                dtlSqlcmd.Parameters.AddWithValue("@p_vssl_name", IIf(TbxVSSL.Text.Trim = "", DBNull.Value, TbxVSSL.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_cert_no", IIf(TbxCerti.Text.Trim = "", DBNull.Value, TbxCerti.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_cert_date", IIf(TbxCertiDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxCertiDate.Text)))
                dtlSqlcmd.Parameters.AddWithValue("@p_unit_price_thb", IIf(TbxPriceBath.Text.Trim = "", DBNull.Value, TbxPriceBath.Text))
                ' One price box feeds either the USD or the JPY parameter, depending on
                ' CboUnitPrice. For example, "JPY" sends the box to @p_unit_price_jpy and DBNull
                ' to @p_unit_price_usd, and any other choice makes both DBNull.
                dtlSqlcmd.Parameters.AddWithValue("@p_unit_price_usd", IIf(CboUnitPrice.SelectedItem = "USD", TbxPriceUSD.Text, DBNull.Value))
                dtlSqlcmd.Parameters.AddWithValue("@p_unit_price_jpy", IIf(CboUnitPrice.SelectedItem = "JPY", TbxPriceUSD.Text, DBNull.Value))
                dtlSqlcmd.Parameters.AddWithValue("@p_jis_no", IIf(TbxJISNo.Text.Trim = "", DBNull.Value, TbxJISNo.Text))
                dtlSqlcmd.Parameters.AddWithValue("@p_import_type", IIf(LueImportType.EditValue Is Nothing, DBNull.Value, LueImportType.EditValue))
                dtlSqlcmd.Parameters.Add("@p_OUT_MAT_NO", SqlDbType.VarChar, 255)
                dtlSqlcmd.Parameters("@p_OUT_MAT_NO").Direction = ParameterDirection.Output
                dtlSqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                ' The per-row parameters are created without values and filled inside the loop
                ' below, so one command object is reused for every row.
                dtlSqlcmd.Parameters.Add("@p_coil_no01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_heat_no01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_od01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_id01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_hrb01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_cust_code", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_indirect", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_in_qty01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_in_wt01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_grade01", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.Add("@p_consign_flag", SqlDbType.VarChar)
                dtlSqlcmd.Parameters.AddWithValue("@p_commodity", IIf(TbxCommodityCode.Text.Trim = "", DBNull.Value, TbxCommodityCode.Text.Trim))
                dtlSqlcmd.Parameters.Add("@p_remark01", SqlDbType.VarChar)
                ' Runs one CSP01_DETAIL call per DataTable1 row, with the header parameters fixed
                ' and the row parameters replaced each time. An empty table makes no detail calls,
                ' but the delete step still runs.
                For Each row In DataTable1.Rows
                    dtlSqlcmd.Parameters("@p_coil_no01").Value = row.Item("COIL_NO")
                    dtlSqlcmd.Parameters("@p_mat_no01").Value = row.Item("MAT_NO")
                    dtlSqlcmd.Parameters("@p_heat_no01").Value = row.Item("HEAT_NO")
                    dtlSqlcmd.Parameters("@p_od01").Value = row.Item("OD")
                    dtlSqlcmd.Parameters("@p_id01").Value = row.Item("ID")
                    dtlSqlcmd.Parameters("@p_hrb01").Value = row.Item("HRB")
                    dtlSqlcmd.Parameters("@p_cust_code").Value = row.Item("CUST_CODE")
                    dtlSqlcmd.Parameters("@p_indirect").Value = row.Item("INDIRECT_CUST_CODE")
                    dtlSqlcmd.Parameters("@p_in_qty01").Value = row.Item("IN_QTY")
                    dtlSqlcmd.Parameters("@p_in_wt01").Value = row.Item("IN_WT")
                    dtlSqlcmd.Parameters("@p_grade01").Value = row.Item("GRADE")
                    dtlSqlcmd.Parameters("@p_consign_flag").Value = row.Item("CONSIGN_FLAG")
                    dtlSqlcmd.Parameters("@p_remark01").Value = row.Item("REMARK")
                    dtlSqlcmd.ExecuteNonQuery()
                Next

                ' The second command uses the same connection and transaction, so the deletes
                ' commit or fail together with the detail calls.
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = sqltx
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CSP01_DELETE]"
                sqlcmd.Parameters.AddWithValue("@p_po_no", TbxPONo.Text.Trim)
                sqlcmd.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
                sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                ' Each DataTable2 row supplies only its MAT_NO, together with the PO number and
                ' the user.
                For Each RowG In DataTable2.Rows
                    sqlcmd.Parameters("@p_mat_no01").Value = RowG.Item("MAT_NO")
                    sqlcmd.ExecuteNonQuery()
                Next
                sqltx.Commit()
                ' saved becomes True only after Commit returns, and that is the only case in which
                ' the grid is reloaded.
                saved = True
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The connection is closed on both paths because the other handlers open the same
                ' sqlconn themselves.
                sqlconn.Close()
            End Try
            ' Reloads the grid from the database only after a successful save, so unsaved
            ' edits are kept when the save fails.
            If saved Then
                LoadTable(TbxPONo.Text.Trim, LueLotNo.Text.Trim, CboSubLotNo.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resetting the lot lookup to an empty DataTable stops it from offering the previous PO's
    ''' lots.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPONo.Text = ""
        LueLotNo.Text = ""
        LueLotNo.Properties.DataSource = New DataTable
        TbxPONo.Focus()
    End Sub

    ''' <summary>
    ''' The report receives only the contract number and the PO number.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("contractNo", TbxContractNo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("PoNo", TbxPONo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            ' The cursor is reset here and again in Finally, so it is restored before the message
            ' box shows.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' ClearControl also empties the material code, spec and size boxes, so they are saved first
    ''' and restored after it, carrying them over to the next sub-lot.
    ''' </summary>
    Private Sub CboSubLotNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSubLotNo.Leave
        Dim matCode, matSpec, size As String
        matCode = TbxMatCode.Text.Trim
        matSpec = TbxMatSpec.Text.Trim
        size = TbxSize.Text.Trim

        ClearControl()
        TbxMatCode.Text = matCode
        TbxMatSpec.Text = matSpec
        TbxSize.Text = size
        ' Loads the header and grid only for a non-empty sub-lot. With a blank entry the form
        ' stays cleared.
        If CboSubLotNo.Text <> "" Then
            LoadHeader(TbxPONo.Text.Trim, LueLotNo.Text.Trim, CboSubLotNo.Text)
            LoadTable(TbxPONo.Text.Trim, LueLotNo.Text.Trim, CboSubLotNo.Text)
        End If
    End Sub

    Private Sub BtnNewLot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewLot.Click
        Dim lastNo As Integer
        ' ClearTable runs first, so the new sub-lot starts with no rows.
        ClearTable()
        If CboSubLotNo.Properties.Items.Count > 0 Then
            ' The next number is one more than the Val of the last list item, not of the largest
            ' one. For example, items "1", "2", "3" add "4", and a non-numeric last item gives Val
            ' 0, so "1" is added.
            lastNo = CInt(Val(CboSubLotNo.Properties.Items(CboSubLotNo.Properties.Items.Count - 1)))
            CboSubLotNo.Properties.Items.Add((lastNo + 1).ToString)
            CboSubLotNo.Text = (lastNo + 1).ToString
        Else
            CboSubLotNo.Properties.Items.Add("1")
            CboSubLotNo.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Looks up the PO number for a supplier P/O number on leaving the box, and returns without a
    ''' query when the box is blank.
    ''' </summary>
    Private Sub TbxCustPONO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustPONO.Leave
        Dim reader As System.Data.SqlClient.SqlDataReader
        Dim sqlcmd As System.Data.SqlClient.SqlCommand

        If TbxCustPONO.Text.Trim = "" Then Return
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT PO_NO FROM CS_PO WHERE CUST_PO_NO = @CUSTPONO "
            sqlcmd.Parameters.AddWithValue("@CUSTPONO", TbxCustPONO.Text.Trim)
            reader = sqlcmd.ExecuteReader
            ' Only the first matching row is used if several share the same supplier P/O number.
            If reader.Read Then
                TbxPONo.Text = reader.Item("PO_NO").ToString
            Else
                ' On a miss TbxPONo is left unchanged and focus returns to the supplier P/O box.
                MsgBox("This [Supplier P/O No.] not Found.")
                TbxCustPONO.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
