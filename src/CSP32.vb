''' <summary>
''' Looks up a plating order by the number typed in TbxPPONO, shows its header and items, and lets
''' the user record received items, cancel selected items and print two reports. Load sets the
''' connection string and fills the lookup lists. Pressing Enter runs LoadData, which clears the
''' form, reads the header and then fills DataTable1 with the items. Save and Cancel each loop over
''' DataTable1 and call a stored procedure per qualifying row inside one transaction on the shared
''' sqlconn. Every method that opens sqlconn closes it in Finally, and the Save and Cancel buttons
''' are switched on and off by LoadData and Save.
''' </summary>
Public Class CSP32

    ''' <summary>
    ''' Resets the header fields and the Cancel and Result checkboxes. TbxPPONO is left alone so
    ''' LoadData can call this before reading the number; BtnClear clears that box separately.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxOrderDate.EditValue = ""
        Me.LueSupplier.EditValue = Nothing
        Me.lueCustomer.EditValue = Nothing

        Me.TbxSupplierName.Text = ""
        Me.TbxCustomerName.Text = ""
        Me.tbxDueDate.EditValue = ""
        Me.TbxCostPerKG.Text = ""

        ' Clear removes the rows from every table in the dataset but keeps their columns, so the
        ' grid stays bound and LoadData can refill it.
        Me.DataSet1.Clear()
        Me.ChkCancel.Checked = False
        Me.ChkResult.Checked = False
        Me.TbxRemark.Text = ""
    End Sub

    ''' <summary>
    ''' Returns the largest value in ItemColName among rows that are not deleted, or 0 when there
    ''' are none. Val reads the leading number, so values "3", "12" and "7" give 12.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each DRo As DataRow In DT.Rows
            If DRo.RowState <> DataRowState.Deleted Then
                If MaxItem < Val(DRo(ItemColName)) Then
                    MaxItem = CInt(Val(DRo(ItemColName)))
                End If
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Numbers rows by their position in Rows, starting at 1. A deleted row keeps its position but
    ''' gets no number, so with rows A, deleted B and C, A gets 1 and C gets 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds up a column over rows that are not deleted. ToString turns DBNull into "", and Val("")
    ''' is 0, so empty cells count as zero. For example, "1.5", "" and "2" total 3.5.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        Dim Total As Decimal = 0
        For Each DRo As DataRow In Dt.Rows
            If DRo.RowState <> DataRowState.Deleted Then
                Total = Total + Val(DRo(ColumnName).ToString)
            End If

        Next
        Return Total
    End Function

    ''' <summary>
    ''' Searches the grid's main view from row handle 0 for the first row whose column equals
    ''' SearchText and focuses it if found. It returns that handle or InvalidRowHandle, or 0 if an
    ''' exception is raised before the search returns.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim MyView As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        Dim RowToFocus As Integer = 0
        Try
            Dim MyColumn As DevExpress.XtraGrid.Columns.GridColumn = MyView.Columns(ColumnName)
            RowToFocus = MyView.LocateByValue(0, MyColumn, SearchText)
            ' Tag reads "FINDING" only while FocusedRowHandle is being changed, and is set back to
            ' Nothing afterwards.
            GridCtr.Tag = "FINDING"
            If RowToFocus <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GridViewCtr.FocusedRowHandle = RowToFocus
            End If
            GridCtr.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return RowToFocus
    End Function

    ''' <summary>
    ''' Loads the lists for the supplier and customer lookups and for the grid's maker, new material
    ''' code, stock area and warehouse editors. Each query has its own Try, so one failing query
    ''' leaves the other lists loaded. It must run after the connection string is set, as the Load
    ''' handler does.
    ''' </summary>
    Private Sub InitLookUpEditOneTime()
        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = "SELECT SUP_CODE, NAME_ENG, ADDRESS1, ADDRESS2 " & _
              "FROM CS_SUPPLY WHERE CANCEL_FLAG IS NULL ORDER BY SUP_CODE"
            Dim Dt As New DataTable
            ' Fill opens the closed connection itself and closes it again, so no Open or Close is
            ' needed here.
            SqlAdp.Fill(Dt)

            Me.LueSupplier.Properties.DataSource = Dt
            Me.LueSupplier.Properties.DisplayMember = "SUP_CODE"
            Me.LueSupplier.Properties.ValueMember = "SUP_CODE"

            ' The maker editor is bound to the same supplier table as LueSupplier, so both offer
            ' the same active supplier codes.
            Me.RepMaker2.DataSource = Dt
            Me.RepMaker2.DisplayMember = "SUP_CODE"
            Me.RepMaker2.ValueMember = "SUP_CODE"


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME " & _
                "FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE "
            Dim Dt As New DataTable
            SqlAdp.Fill(Dt)

            Me.lueCustomer.Properties.DataSource = Dt
            Me.lueCustomer.Properties.DisplayMember = "CUST_CODE"
            Me.lueCustomer.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = "SELECT MAT_CODE, MAT_SPEC, PLATING_SPEC " & _
              "FROM CS_MATERIAL WHERE CANCEL_FLAG IS NULL "
            Dim Dt As New DataTable
            SqlAdp.Fill(Dt)

            Me.RepNewMatCode.DataSource = Dt
            Me.RepNewMatCode.DisplayMember = "MAT_CODE"
            Me.RepNewMatCode.ValueMember = "MAT_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = "SELECT ST_AREA FROM CS_STOCK_AREA WHERE CANCEL_FLAG IS NULL "
            Dim Dt As New DataTable
            SqlAdp.Fill(Dt)

            Me.RepSTArea.DataSource = Dt
            Me.RepSTArea.DisplayMember = "ST_AREA"
            Me.RepSTArea.ValueMember = "ST_AREA"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = "SELECT WH_CODE FROM CS_WAREHOUSE_CODE WHERE CANCEL_FLAG IS NULL "
            Dim Dt As New DataTable
            SqlAdp.Fill(Dt)

            Me.RepWHCode.DataSource = Dt
            Me.RepWHCode.DisplayMember = "WH_CODE"
            Me.RepWHCode.ValueMember = "WH_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the form first, so old data disappears even when the number is blank or not found. It
    ''' then reads the order header and, only if that row exists, loads the items into DataTable1.
    ''' </summary>
    Private Sub LoadData()
        Call ClearControl()

        If Me.TbxPPONO.Text.Trim = "" Then Exit Sub
        Dim FoundFlag As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 formats the dates as dd/mm/yyyy text. The flags become the strings 'TRUE'
            ' or 'FALSE'. The inner joins mean an order whose customer or supplier code has no
            ' match is reported as not found.
            sqlcmd.CommandText = " SELECT P.PPO_NO, CONVERT(VARCHAR(10), P.PPO_DATE, 103) PPO_DATE, CONVERT(VARCHAR(10), P.DUE_DATE, 103) DUE_DATE, P.CUST_CODE, C.CUST_NAME " & _
"			, P.SUPPLIER_CODE, S.NAME_ENG, S.NAME_THA, S.ADDRESS1, S.ADDRESS2, S.CREDIT, P.REMARK " & _
"			, CASE WHEN P.CLOSE_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CLOSE_FLAG  " & _
"			, CASE WHEN P.CANCEL_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CANCEL_FLAG " & _
"	FROM CS_PLATING_ORDER P, CS_CUSTOMER C, CS_SUPPLY S " & _
"	WHERE P.CUST_CODE = C.CUST_CODE " & _
"	AND P.SUPPLIER_CODE = S.SUP_CODE " & _
"	AND P.PPO_NO = @PPO_NO "

            sqlcmd.Parameters.AddWithValue("@PPO_NO", Me.TbxPPONO.Text.Trim)
            Dim Dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            If Dr.Read = True Then
                Me.TbxOrderDate.EditValue = Dr("PPO_DATE")
                Me.tbxDueDate.EditValue = Dr("DUE_DATE")
                Me.lueCustomer.EditValue = Dr("CUST_CODE")
                Me.TbxCustomerName.EditValue = Dr("CUST_NAME")
                Me.LueSupplier.EditValue = Dr("SUPPLIER_CODE")
                Me.TbxSupplierName.EditValue = Dr("NAME_ENG")
                Me.TbxRemark.EditValue = Dr("REMARK")
                ' A cancelled order cannot be saved again, but cancelling stays enabled in both
                ' cases.
                If Dr("CANCEL_FLAG").ToString = "TRUE" Then
                    Me.ChkCancel.Checked = True
                    Me.BtnSave.Enabled = False
                    Me.BtnCancel.Enabled = True
                Else
                    Me.ChkCancel.Checked = False
                    Me.BtnSave.Enabled = True
                    Me.BtnCancel.Enabled = True
                End If
                FoundFlag = True
            Else
                MsgBox("This [PPO No.] is not Found.")
                Me.TbxPPONO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed before the items are read. The adapter below opens and
            ' closes it on its own.
            sqlconn.Close()
        End Try

        If FoundFlag = True Then
            Try
                Dim SqlAdp As New SqlClient.SqlDataAdapter
                SqlAdp.SelectCommand = sqlconn.CreateCommand
                ' ISNULL gives items without a warehouse the code '01GD'. The [SELECT] column
                ' starts as 'FALSE' and holds the checkbox state that BtnCancel reads.
                SqlAdp.SelectCommand.CommandText = "" & _
" SELECT P.PPO_NO, P.INVOICE_NO INV_NO, CONVERT(VARCHAR(10), P.INV_DATE, 103) INV_DATE, CONVERT(VARCHAR(10), P.ACTUAL_IN_DATE, 103) ACTUAL_IN_DATE, P.MAT_NO, P.MAT_CODE, P.MAT_SPEC, P.NEW_MAT_NO, P.NEW_MAT_CODE, P.NEW_MAT_SPEC " & _
"			, P.SIZE, P.QTY, P.WT, P.COST_PER_KGS COST_PER_KG, P.COST_AMOUNT COST, P.ST_AREA, P.MAKER_CODE2, P.MILL_NO2, P.T, P.W, P.L, P.ID, P.OD, ISNULL(P.WH_CODE, '01GD') WH_CODE , P.REMARK 		" & _
"            , P.SCRAP_NO, P.SCRAP_QTY, P.SCRAP_WT, 'FALSE' [SELECT]   FROM CS_PLATING_ITEM P " & _
"WHERE P.PPO_NO = @PPO_NO "

                SqlAdp.SelectCommand.Parameters.AddWithValue("@PPO_NO", Me.TbxPPONO.Text)
                SqlAdp.Fill(Me.DataTable1)
                ' ITEM is not read from the table. It is set here from row order, so the first row
                ' is 1, the second is 2 and so on, and these are the numbers Save and Cancel send.
                Call RearrangeItem(Me.DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Applies the same test as BtnSave to pick which rows will be saved: both invoice number and
    ''' invoice date are filled. Each such row must also have a new material code. It stops at the
    ''' first row that breaks this rule, after showing one message.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        For Each DRo As DataRow In Me.DataTable1.Rows
            If DRo("INV_NO").ToString <> "" And DRo("INV_DATE").ToString <> "" Then
                If DRo("NEW_MAT_CODE").ToString = "" Then
                    MsgBox("Must Input New Mat Code")
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    Private Sub TbxPPONO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPPONO.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call LoadData()
        End If
    End Sub

    Private Sub CSP32_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string has to be set before InitLookUpEditOneTime runs its queries.
        Me.sqlconn.ConnectionString = GetSqlConnString()
        Call InitLookUpEditOneTime()
    End Sub

    ''' <summary>
    ''' Saves every row that has both an invoice number and an invoice date, using one reused
    ''' command and one transaction. Only the parameter values change from row to row. Rows without
    ''' both fields are skipped and not sent.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqltrans As SqlClient.SqlTransaction

            sqltrans = sqlconn.BeginTransaction
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqltrans
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP32_SAVE_ITEM]"
            sqlcmd.Parameters.AddWithValue("@PPO_NO", Me.TbxPPONO.Text)
            ' These parameters are declared once with no value and are filled inside the loop for
            ' each row.
            sqlcmd.Parameters.Add("@ITEM", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@RCV_FLAG", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@INVOICE_NO", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@INVOICE_DATE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@ACTUAL_IN_DATE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@MAT_NO", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@NEW_MAT_NO", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@NEW_MAT_CODE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@NEW_MAT_SPEC", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@T", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@W", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@L", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@SIZE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@ID", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@OD", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@QTY", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@WT", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@COST_PER_KGS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@COST_AMOUNT", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@WH_CODE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@ST_AREA", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@MAKER_CODE2", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@MILL_NO2", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@REMARK", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@SCRAP_NO", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@SCRAP_QTY", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@SCRAP_WT", SqlDbType.VarChar)
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' Output parameters need a size. 50 is the longest text the procedure can hand back
            ' for either number.
            sqlcmd.Parameters.Add("@OUT_NEW_MAT_NO", SqlDbType.VarChar, 50)
            sqlcmd.Parameters("@OUT_NEW_MAT_NO").Direction = ParameterDirection.Output
            sqlcmd.Parameters.Add("@OUT_SCRAP_NO", SqlDbType.VarChar, 50)
            sqlcmd.Parameters("@OUT_SCRAP_NO").Direction = ParameterDirection.Output
            Dim OUT_NEW_MAT_NO As String
            Dim OUT_SCRAP_NO As String
            Dim SavedRows As New System.Collections.Generic.List(Of Object())

            For Each DRo As DataRow In Me.DataTable1.Rows
                If DRo("INV_NO").ToString <> "" And DRo("INV_DATE").ToString <> "" Then
                    sqlcmd.Parameters("@ITEM").Value = DRo("ITEM")
                    ' RCV_FLAG is always "*" for the rows sent here.
                    sqlcmd.Parameters("@RCV_FLAG").Value = "*"
                    sqlcmd.Parameters("@INVOICE_NO").Value = DRo("INV_NO")
                    ' The grid holds the dates as text in the dd/mm/yyyy form produced by
                    ' LoadData. They are converted before being passed on.
                    sqlcmd.Parameters("@INVOICE_DATE").Value = ThDate2DBDate(DRo("INV_DATE").ToString)
                    sqlcmd.Parameters("@ACTUAL_IN_DATE").Value = ThDate2DBDate(DRo("ACTUAL_IN_DATE").ToString)
                    sqlcmd.Parameters("@MAT_NO").Value = DRo("MAT_NO")
                    sqlcmd.Parameters("@NEW_MAT_NO").Value = DRo("NEW_MAT_NO")
                    sqlcmd.Parameters("@NEW_MAT_CODE").Value = DRo("NEW_MAT_CODE")
                    sqlcmd.Parameters("@NEW_MAT_SPEC").Value = DRo("NEW_MAT_SPEC")
                    sqlcmd.Parameters("@T").Value = DRo("T")
                    sqlcmd.Parameters("@W").Value = DRo("W")
                    sqlcmd.Parameters("@L").Value = DRo("L")
                    sqlcmd.Parameters("@SIZE").Value = DRo("SIZE")
                    sqlcmd.Parameters("@ID").Value = DRo("ID")
                    sqlcmd.Parameters("@OD").Value = DRo("OD")
                    sqlcmd.Parameters("@QTY").Value = DRo("QTY")
                    sqlcmd.Parameters("@WT").Value = DRo("WT")
                    sqlcmd.Parameters("@COST_PER_KGS").Value = DRo("COST_PER_KG")
                    sqlcmd.Parameters("@COST_AMOUNT").Value = DRo("COST")
                    sqlcmd.Parameters("@WH_CODE").Value = DRo("WH_CODE")
                    sqlcmd.Parameters("@ST_AREA").Value = DRo("ST_AREA")
                    sqlcmd.Parameters("@MAKER_CODE2").Value = DRo("MAKER_CODE2")
                    sqlcmd.Parameters("@MILL_NO2").Value = DRo("MILL_NO2")
                    sqlcmd.Parameters("@REMARK").Value = DRo("REMARK")
                    ' The scrap number is sent in upper case whatever the user typed.
                    sqlcmd.Parameters("@SCRAP_NO").Value = DRo("SCRAP_NO").ToString.ToUpper
                    sqlcmd.Parameters("@SCRAP_QTY").Value = DRo("SCRAP_QTY")
                    sqlcmd.Parameters("@SCRAP_WT").Value = DRo("SCRAP_WT")

                    sqlcmd.ExecuteNonQuery()
                    ' The procedure returns the material and scrap numbers it used. They are
                    ' kept and written back into the row after the commit so the grid shows
                    ' them without reloading.
                    OUT_NEW_MAT_NO = CStr(sqlcmd.Parameters("@OUT_NEW_MAT_NO").Value)
                    OUT_SCRAP_NO = CStr(sqlcmd.Parameters("@OUT_SCRAP_NO").Value)
                    SavedRows.Add(New Object() {DRo, OUT_NEW_MAT_NO, OUT_SCRAP_NO})
                End If
            Next

            ' Commit is reached only after every qualifying row has run without error. An
            ' exception skips both the commit and the write-back below.
            sqltrans.Commit()
            For Each Saved As Object() In SavedRows
                Dim SavedRow As DataRow = CType(Saved(0), DataRow)
                SavedRow("NEW_MAT_NO") = Saved(1)
                SavedRow("SCRAP_NO") = Saved(2)
            Next
            ' AcceptChanges runs only once the save is committed.
            Me.DataTable1.AcceptChanges()
            MsgBox("Data Save Completed.")
            ' Save is disabled after a successful save. LoadData turns it back on when the order
            ' is loaded again.
            Me.BtnCancel.Enabled = True
            Me.BtnSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSP32_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu entry for this form back on when the form closes.
        My.Forms.MainMenu1.NavCSP32.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds a new report each time, passes the trimmed order number and switches to the second
    ''' tab to show it. The cursor is reset in both Catch and Finally.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Me.ReportViewerMini1.InitReport(New CSRM59_Report)
        Try
            Cursor = Cursors.WaitCursor
            Me.ReportViewerMini1.AddParameterWithValue("PPO_NO", Me.TbxPPONO.Text.Trim)
            Me.ReportViewerMini1.ViewReport()
            XtraTabControl1.SelectedTabPage = XtraTabPage2
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' After the user confirms, calls the cancel procedure for every row whose SELECT cell is true,
    ''' inside one transaction.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sqltrans As SqlClient.SqlTransaction

                sqltrans = sqlconn.BeginTransaction
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = sqltrans
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CSP32_CANCEL_ITEM]"
                sqlcmd.Parameters.AddWithValue("@PPO_NO", Me.TbxPPONO.Text)
                sqlcmd.Parameters.Add("@ITEM", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@MAT_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)

                For Each DRo As DataRow In Me.DataTable1.Rows
                    ' SELECT holds text such as "FALSE" or "True", and CBool accepts either
                    ' spelling. A cell that is neither text makes CBool raise an error, which the
                    ' Catch shows.
                    If CBool(DRo("SELECT").ToString) = True Then
                        sqlcmd.Parameters("@ITEM").Value = DRo("ITEM")
                        sqlcmd.Parameters("@MAT_NO").Value = DRo("MAT_NO")

                        sqlcmd.ExecuteNonQuery()
                    End If
                Next

                sqltrans.Commit()
                MsgBox("Data Cancelled.")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try
            ' Reloads the order even when cancelling failed, so the grid and the buttons show what
            ' the database now holds.
            LoadData()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl does not touch the order number box, so it is cleared here.
        Me.TbxPPONO.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Prints scrap labels for finished goods with IN_TYPE '16' whose IN_NO equals the trimmed
    ''' order number. The pack number is also used as the order sheet number, and JOB_NO and
    ''' SC_ORDER are the constant '1'.
    ''' </summary>
    Private Sub BtnScrapLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnScrapLabel.Click
        Dim Rpt As New CSR030G_SCRAP_LABEL
        Try
            Dim SqlAdp As New SqlClient.SqlDataAdapter
            SqlAdp.SelectCommand = sqlconn.CreateCommand
            SqlAdp.SelectCommand.CommandText = " SELECT FG.PACK_NO ORDER_SHEET_NO, '1' JOB_NO,FG .CONSIGN_FLAG, M.MAT_SPEC, CAST(FG.IN_WT AS DECIMAL(18,3)) IN_WT, FG.PACK_NO, '1' SC_ORDER    " & vbNewLine & _
" FROM CS_FINISH_GOODS FG,CS_MATERIAL M    " & vbNewLine & _
" WHERE FG.MAT_CODE = M.MAT_CODE AND FG.IN_TYPE = '16' AND FG.IN_NO = @IN_NO "
            SqlAdp.SelectCommand.Parameters.AddWithValue("@IN_NO", Me.TbxPPONO.Text.Trim)
            ' Fill opens and closes the connection itself and writes into the report's own
            ' dataset, which the preview then shows.
            SqlAdp.Fill(Rpt.DataSet1)
            Rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
