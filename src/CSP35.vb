''' <summary>
''' A form that lists outsourced purchase orders, lets the user approve a picked order or cancel its
''' approval through stored procedures, and shows a report for that order. LoadPOList first checks
''' that the login user has an approve id in CS_USER, then fills DataTable1 either with every
''' unapproved order or with the orders of the typed year and month. Changing the month, pressing
''' Enter in the year box, toggling the check box or clicking Clear reloads the list. Picking a row
''' fills the approver fields, shows Approve or Cancel by the row's flag, and passes its PO_NO to
''' the embedded report viewer. After approve or cancel the list is reloaded and FindGridRow
''' refocuses the same order, with the shared sqlconn opened and closed around each database call.
''' </summary>
Public Class CSP35

#Region "Private Subroutine"
    ' ----------------------------------------------
    ' 
    '               *** PRIVATE ROUTIN ***
    '   
    ' ----------------------------------------------
    Private Sub ClearControl()
        ' Clearing DataSet1 empties DataTable1 and so the grid; both buttons stay hidden until a
        ' row is picked again.
        DataSet1.Clear()
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = False
        BtnCancel.Visible = False

    End Sub

    '-------------------------------------------------
    '   Find Row in Grid
    '-------------------------------------------------
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, _
                            ByVal ColumnName As String, ByVal SearchText As String) As Integer
        ' LocateByValue searches from row 0 for the first row whose column equals SearchText and
        ' returns its handle, or an invalid handle when no row matches; if anything throws, the
        ' message is shown and 0 is returned.
        Dim BaseView As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridCtr.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim ColumnI As Integer = 0
        Try
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = BaseView.Columns(ColumnName)
            ColumnI = BaseView.LocateByValue(0, Column, SearchText)
            GridViewCtr.FocusedRowHandle = ColumnI
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return ColumnI
    End Function


    Private Sub LoadPOList()

        ' A reload drops the picked order, so its approver and buttons are cleared until a row of
        ' the new list is picked.
        ClearControl()
        Dim ApproveID As String = ""
        Try
            ' If the user has no CS_USER row or the lookup fails, ApproveID stays empty; its value
            ' only decides whether the list is loaded.
            sqlconn.Open()
            Dim cmd3 As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd3.CommandText = "select APPROVE_ID from CS_USER where ID = @ID"
            cmd3.Parameters.AddWithValue("@ID", LoginUser)
            Dim U_reader As SqlClient.SqlDataReader = cmd3.ExecuteReader
            If U_reader.Read Then
                ApproveID = U_reader.Item("APPROVE_ID").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' A user without an approve id gets an empty list.
        If ApproveID = "" Then
            DataSet1.Clear()
            Exit Sub
        End If

        Try
            Dim sqlhead As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter
            sqlhead.SelectCommand = sqlconn.CreateCommand
            ' With @NOT_APPROVE '1' every uncancelled order whose APPROVE_FLAG is null is listed
            ' whatever its date; with '0' every uncancelled order of that year and month is
            ' listed, approved or not, e.g. month text "3" matches MONTH(PO_DATE) = 3.
            ' APPROVE_ABLE and CURRENCY_TYPE are constants, and the left join leaves the name
            ' columns null for an approver missing from CS_APPROVE_USER.
            sqlhead.SelectCommand.CommandText = " SELECT P.PO_NO, P.APPROVE_FLAG, P.APPROVE_USER APPROVE_USER_ID, U.[USER_ID] [NAME], U.[NAME] APPROVE_NAME, P.APPROVE_TIME, P.TOTAL_AMT PURCHASE_AMOUNT    " & _
                                                vbTab & vbTab & ", 'Y' APPROVE_ABLE, 'BAHT' CURRENCY_TYPE    " & _
                                                vbTab & vbTab & ", U.MAX_APPROVE_AMOUNT, U.MAX_APPROVE_AMOUNT_JPY, U.MAX_APPROVE_AMOUNT_USD    " & _
                                                "FROM CS_PO_OUTSOURCE P LEFT JOIN CS_APPROVE_USER U ON P.APPROVE_USER = U.[USER_ID]     " & _
                                                "WHERE P.CANCEL_FLAG IS NULL    " & _
                                                "AND ((@NOT_APPROVE = '1' AND P.APPROVE_FLAG IS NULL) OR (@NOT_APPROVE = '0' AND YEAR(P.PO_DATE) = @YEAR AND MONTH(P.PO_DATE) = @MONTH)) "


            ' Year and month go in as text and SQL Server converts them for the comparison, so
            ' non-numeric text can make the fill fail with its message shown.
            sqlhead.SelectCommand.Parameters.AddWithValue("@NOT_APPROVE", IIf(CheckNotApprove.Checked, "1", "0"))
            sqlhead.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            sqlhead.SelectCommand.Parameters.AddWithValue("@MONTH", CbxMonth.Text.Trim)
            ' Clearing first makes Fill replace the old rows instead of adding to them.
            DataSet1.Clear()
            sqlhead.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    Private Sub CSP35_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        MainMenu1.NavCSP35.Enabled = True
    End Sub

    Private Sub CSP35_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string has to be set here, before LoadPOList first opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ReportViewerMini1.InitReport(New CSRM62_Report())
        ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowGroupTreeButton = False
        ClearControl()

        ' The form opens on the current year and month, so the first load lists this month's
        ' orders unless the check box is set.
        TbxYear.Text = Date.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
        CbxMonth.Text = Date.Today.Month.ToString
        LoadPOList()

    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        LoadPOList()
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' ---------------------------------
        ' PO_NO 
        ' ---------------------------------
        If Not GridControl1.IsFocused Then
            Exit Sub
        End If
        If DataTable1.Rows.Count <= 0 Then
            Exit Sub
        End If

        Dim poNo As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString()

        TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
        TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString

        ' "*" marks an approved order, which can only be cancelled; any other flag, null included,
        ' offers Approve.
        If GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*" Then
            BtnApprove.Visible = False
            BtnCancel.Visible = True
        Else
            BtnApprove.Visible = True
            BtnCancel.Visible = False
        End If
        ' A row marked "N" hides both buttons, overriding the choice above.
        If GridView1.GetFocusedRowCellValue("APPROVE_ABLE").ToString = "N" Then
            BtnApprove.Visible = False
            BtnCancel.Visible = False
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Clicking also runs ViewReport, while a focus change only sets the parameter.
            ReportViewerMini1.AddParameterWithValue("PO_NO", poNo)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' ---------------------------------
        ' PO_NO 
        ' ---------------------------------
        If Not GridControl1.IsFocused Then
            Exit Sub
        End If
        If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If

        Dim poNo As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString()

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
            Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("PO_NO", poNo)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnApprove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnApprove.Click
        ' Only approval asks for confirmation; Cancel acts at once.
        Dim poNo As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString()
        If poNo = "" Then
            Exit Sub
        End If

        If MsgBox("ARE YOU CONFIRM ?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim cmdUP As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmdUP.CommandType = CommandType.StoredProcedure
            cmdUP.CommandText = "[CSP35_APPROVE]"
            cmdUP.Parameters.AddWithValue("@p_PO_NO", poNo)
            cmdUP.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmdUP.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the reload is skipped, while Finally still closes the connection.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        ' The reload clears the fields and buttons, so the order is refocused by PO_NO and its new
        ' approver read back. With the check box set the approved order is no longer listed, no
        ' row is found, and Convert.ToString leaves the fields empty.
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", poNo)
        TbxApproveBy.Text = Convert.ToString(GridView1.GetFocusedRowCellValue("APPROVE_NAME"))
        TbxApproveTime.Text = Convert.ToString(GridView1.GetFocusedRowCellValue("APPROVE_TIME"))

        ' Buttons are set directly because the focus change made by FindGridRow is ignored by
        ' FocusedRowChanged while the button has focus.
        BtnApprove.Visible = False
        BtnCancel.Visible = True
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Convert.ToString turns a null cell, as when no row is focused, into "", which the check
        ' below stops.
        Dim poNo As String = Convert.ToString(GridView1.GetFocusedRowCellValue("PO_NO"))
        If poNo = "" Then
            Exit Sub
        End If


        Try
            sqlconn.Open()
            Dim cmdUP As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmdUP.CommandType = CommandType.StoredProcedure
            cmdUP.CommandText = "[CSP35_CANCEL]"
            cmdUP.Parameters.AddWithValue("@p_PO_NO", poNo)
            cmdUP.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmdUP.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", poNo)

        ' After cancelling the order counts as unapproved again, so its approver fields are
        ' blanked and Approve is offered.
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = True
        BtnCancel.Visible = False

    End Sub

    Private Sub TbxYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyDown
        ' Typing alone does not reload; only Enter applies the new year.
        If e.KeyCode = Keys.Enter Then
            LoadPOList()
        End If
    End Sub

    ''' <summary>
    ''' Each month change reloads the list at once.
    ''' </summary>
    Private Sub CbxMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxMonth.SelectedIndexChanged
        LoadPOList()
    End Sub

    ''' <summary>
    ''' Switching the check box swaps between the unapproved list and the year and month list.
    ''' </summary>
    Private Sub CheckNotApprove_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNotApprove.CheckedChanged
        LoadPOList()
    End Sub

End Class
