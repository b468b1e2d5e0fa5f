' Lets the logged-in user review plating orders and approve them or cancel their approval. On load
' the form sets the shared connection string, sets up the report viewer and defaults the year and
' month to today, then LoadPOList fills DataTable1 with one row per order and its summed item
' cost. Selecting a grid row copies that row's approver fields into the text boxes, chooses
' whether Approve or Cancel is shown and passes the order number to the report viewer. Approve and
' Cancel run stored procedures, then reload the list and refocus the same order. Changing the
' year, the month or the not-approved filter reloads the list.
Imports FenvoRix.Configuration
Imports System.Data.SqlClient
Public Class CSP33
    ''' <summary>
    ''' Resets the form to its empty state: clears DataSet1, blanks the approver fields and hides
    ''' both action buttons until a row is selected.
    ''' </summary>
    Private Sub ClearControl()
        DataSet1.Clear()
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = False
        BtnCancel.Visible = False
    End Sub

    ''' <summary>
    ''' Searches from row 0 and focuses the first row whose ColumnName cell equals SearchText, then
    ''' returns that row's handle. When nothing matches, LocateByValue gives the grid's invalid row
    ''' handle. Any exception is shown in a message box and the result stays 0.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim GridHlp As DevExpress.XtraGrid.Views.Base.ColumnView
        GridHlp = CType(GridCtr.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        FindGridRow = 0
        Try
            Dim grdCol As DevExpress.XtraGrid.Columns.GridColumn = GridHlp.Columns(ColumnName)
            Dim srchRow As Integer = GridHlp.LocateByValue(0, grdCol, SearchText)
            FindGridRow = srchRow
            GridViewCtr.FocusedRowHandle = srchRow
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub LoadPOList()
        ' Stays empty when the user has no CS_USER row or the lookup fails. In that case the
        ' method clears the list and returns without querying orders, so this value only decides
        ' whether any orders are shown.
        Dim STR_APPROVE_ID = ""
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select APPROVE_ID from CS_USER where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", LoginUser)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If (dr.Read) Then
                STR_APPROVE_ID = dr.Item("APPROVE_ID").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The shared connection is closed on every path, because Approve, Cancel and the next
            ' lookup all call Open on the same object.
            sqlconn.Close()
        End Try
        If STR_APPROVE_ID = "" Then
            DataSet1.Clear()
            Return
        End If

        Try
            Dim oDaPurchasePO As SqlDataAdapter = New SqlDataAdapter()
            ' The adapter is given the closed shared connection. Fill opens it and closes it again
            ' by itself.
            oDaPurchasePO.SelectCommand = sqlconn.CreateCommand
            ' Items are joined by PPO_NO and summed per order. An order with items costing 100,
            ' 200 and 50 gives one row with PURCHASE_AMOUNT 350. The LEFT JOIN keeps orders whose
            ' approver has no CS_APPROVE_USER row, and their approver columns come back null. With
            ' @NOT_APPROVE = '1', every uncancelled, unapproved order is listed regardless of
            ' date. With '0', only orders dated in the chosen year and month are listed, whether
            ' approved or not.
            oDaPurchasePO.SelectCommand.CommandText = " SELECT P.PPO_NO PO_NO, P.APPROVE_FLAG, P.APPROVE_USER APPROVE_USER_ID, U.[USER_ID] [NAME], U.[NAME] APPROVE_NAME, P.APPROVE_TIME, SUM(I.COST_AMOUNT) PURCHASE_AMOUNT  " & _
                            vbTab & vbTab & ", 'Y' APPROVE_ABLE, 'BAHT' CURRENCY_TYPE  " & _
                            vbTab & vbTab & ", U.MAX_APPROVE_AMOUNT, U.MAX_APPROVE_AMOUNT_JPY, U.MAX_APPROVE_AMOUNT_USD " & _
                            " FROM CS_PLATING_ORDER P LEFT JOIN CS_APPROVE_USER U ON P.APPROVE_USER = U.[USER_ID] " & _
                            vbTab & ", CS_PLATING_ITEM I " & _
                            " WHERE P.CANCEL_FLAG IS NULL AND P.PPO_NO = I.PPO_NO " & _
                            " AND ((@NOT_APPROVE = '1' AND P.APPROVE_FLAG IS NULL) OR (@NOT_APPROVE = '0' AND YEAR(P.PPO_DATE) = @YEAR AND MONTH(P.PPO_DATE) = @MONTH)) " & _
                            " GROUP BY P.PPO_NO, P.APPROVE_FLAG, P.APPROVE_USER, U.[USER_ID], U.[NAME], P.APPROVE_TIME, U.MAX_APPROVE_AMOUNT, U.MAX_APPROVE_AMOUNT_JPY, U.MAX_APPROVE_AMOUNT_USD "

            oDaPurchasePO.SelectCommand.Parameters.AddWithValue("@NOT_APPROVE", IIf(CheckNotApprove.Checked, "1", "0"))
            ' Year and month are sent as trimmed text and compared with YEAR and MONTH of
            ' PPO_DATE. They only affect the result when the not-approved box is unchecked.
            oDaPurchasePO.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            oDaPurchasePO.SelectCommand.Parameters.AddWithValue("@MONTH", CbxMonth.Text.Trim)
            ' Clearing first makes Fill replace the rows rather than add to the previous ones.
            DataSet1.Clear()
            oDaPurchasePO.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CSP33_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the NavCSP33 entry on MainMenu1 when this form closes.
        MainMenu1.NavCSP33.Enabled = True
    End Sub

    Private Sub CSP33_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before LoadPOList, at the end of this handler, opens
        ' the connection.
        sqlconn.ConnectionString = GetSqlConnString()
        ReportViewerMini1.InitReport(New CSRM58_PO_Report)
        ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowGroupTreeButton = False
        ClearControl()
        TbxYear.Text = Date.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
        CbxMonth.Text = Date.Today.Month.ToString()
        LoadPOList()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        LoadPOList()
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Reacts only when the grid itself has focus and the list has rows.
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                Dim STR_PRCH_NO = GridView1.GetFocusedRowCellValue("PO_NO").ToString
                TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
                TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString
                ' An APPROVE_FLAG of '*' marks an approved order, so only Cancel is offered. Any
                ' other value, including a null flag that reads as an empty string, offers Approve
                ' instead.
                If GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*" Then
                    BtnApprove.Visible = False
                    BtnCancel.Visible = True
                Else
                    BtnApprove.Visible = True
                    BtnCancel.Visible = False
                End If
                ' An APPROVE_ABLE of 'N' hides both buttons whatever the flag says. The query in
                ' LoadPOList always returns 'Y' here.
                If GridView1.GetFocusedRowCellValue("APPROVE_ABLE").ToString = "N" Then
                    BtnApprove.Visible = False
                    BtnCancel.Visible = False
                End If
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ' The order number becomes the PPO_NO report parameter before ViewReport
                    ' renders the report.
                    ReportViewerMini1.AddParameterWithValue("PPO_NO", STR_PRCH_NO)
                    ReportViewerMini1.ViewReport()
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MsgBox(ex.Message)
                Finally
                    Me.Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            ' Makes the same field and button updates as the click handler when focus moves
            ' between rows. It sets the PPO_NO parameter but does not call ViewReport.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Dim STR_PRCH_NO = GridView1.GetFocusedRowCellValue("PO_NO").ToString
                TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
                TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString
                If GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*" Then
                    BtnApprove.Visible = False
                    BtnCancel.Visible = True
                Else
                    BtnApprove.Visible = True
                    BtnCancel.Visible = False
                End If
                If GridView1.GetFocusedRowCellValue("APPROVE_ABLE").ToString = "N" Then
                    BtnApprove.Visible = False
                    BtnCancel.Visible = False
                End If
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ReportViewerMini1.AddParameterWithValue("PPO_NO", STR_PRCH_NO)
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MsgBox(ex.Message)
                Finally
                    Me.Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    Private Sub BtnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApprove.Click
        Dim STR_PRCH_NO = GridView1.GetFocusedRowCellValue("PO_NO").ToString
        ' Does nothing when the focused order number is empty.
        If STR_PRCH_NO = "" Then Return
        If MsgBox("ARE YOU CONFIRM ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Try
                ' The procedure receives the order and the logged-in user. On failure the message
                ' is shown and the handler returns without reloading, after Finally has closed the
                ' connection.
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSP33_APPROVE]"
                cmd.Parameters.AddWithValue("@p_PPO_NO", STR_PRCH_NO)
                cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            Finally
                sqlconn.Close()
            End Try
            ' After reloading, the same order is searched for and refocused so the approver name
            ' and time saved by the procedure can be read back. If the order no longer matches the
            ' filter, no row is focused and Convert.ToString yields empty strings.
            LoadPOList()
            FindGridRow(GridControl1, GridView1, "PO_NO", STR_PRCH_NO)
            TbxApproveBy.Text = Convert.ToString(GridView1.GetFocusedRowCellValue("APPROVE_NAME"))
            TbxApproveTime.Text = Convert.ToString(GridView1.GetFocusedRowCellValue("APPROVE_TIME"))
            BtnApprove.Visible = False
            BtnCancel.Visible = True
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Unlike Approve, cancelling asks for no confirmation before calling the procedure.
        Dim STR_PRCH_NO = Convert.ToString(GridView1.GetFocusedRowCellValue("PO_NO"))
        Dim success As Boolean = False
        If STR_PRCH_NO = "" Then Return
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP33_CANCEL]"
            cmd.Parameters.AddWithValue("@p_PPO_NO", STR_PRCH_NO)
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        Finally
            sqlconn.Close()
        End Try
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", STR_PRCH_NO)
        ' Fields are blanked and Approve is offered directly, instead of being read back from the
        ' reloaded row.
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = True
        BtnCancel.Visible = False
    End Sub

    Private Sub TbxYear_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyDown
        ' Only Enter reloads, so typing a year does not query each partial value.
        If e.KeyCode = Keys.Enter Then
            LoadPOList()
        End If
    End Sub

    ''' <summary>
    ''' Selecting a different month reloads the list with the new filter.
    ''' </summary>
    Private Sub CbxMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxMonth.SelectedIndexChanged
        LoadPOList()
    End Sub

    ''' <summary>
    ''' Toggling the filter switches the query between every unapproved order and the chosen month's
    ''' orders.
    ''' </summary>
    Private Sub CheckNotApprove_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNotApprove.CheckedChanged
        LoadPOList()
    End Sub

End Class
