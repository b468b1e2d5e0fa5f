' Lists purchase orders for the logged-in user to approve or to cancel approval, and previews the
' chosen order as a report. LoadPOList first reads the user's APPROVE_ID, then fills DataTable1
' from a query that marks each order approvable by comparing its total with the user's limit for
' its currency. The grid click and focus handlers copy the focused row into the approval fields,
' pick which action button to show and pass the order number to the report viewer. Approve and
' cancel run stored procedures on the shared sqlconn, opening and closing it each time, then
' reload the list and refocus the same order.
Imports System.Windows.Forms.DataGridView
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Public Class CSPOAP

    ''' <summary>
    ''' Resets the form to its blank state: every table in DataSet1 is emptied and both action
    ''' buttons stay hidden until a row is chosen.
    ''' </summary>
    Private Sub ClearControl()

        DataSet1.Clear()
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = False
        BtnCancel.Visible = False

    End Sub

    ''' <summary>
    ''' Focuses the first row whose ColumnName cell equals SearchText and returns its row handle,
    ''' searching from row 0 of GridCtr's main view. When no row matches, LocateByValue returns the
    ''' grid's invalid row handle, and that value is both focused and returned. On an exception the
    ''' message is shown and 0 is returned.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As GridControl, ByVal GridViewCtr As GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim mColumnView As ColumnView
        Dim mIndex As Integer
        Dim mColumn As GridColumn
        mColumnView = GridCtr.MainView
        mIndex = 0
        Try ' Handle the exception, if any.
            mColumn = mColumnView.Columns(ColumnName)
            mIndex = mColumnView.LocateByValue(0, mColumn, SearchText)
            GridViewCtr.FocusedRowHandle = mIndex
        Catch e As Exception
            MsgBox(e.Message)
        End Try
        Return (mIndex)
    End Function

    ''' <summary>
    ''' Reloads DataTable1 for the current filters. If the user's APPROVE_ID is empty or missing, or
    ''' the lookup fails, the data is cleared and nothing is listed.
    ''' </summary>
    Private Sub LoadPOList()
        Dim APPROVE_ID As String = ""

        Try     ' to handle exceptions.

            sqlconn.Open()

            Dim mycmd1 As SqlCommand = sqlconn.CreateCommand
            mycmd1.CommandText = "select APPROVE_ID from CS_USER where ID = @ID"
            mycmd1.Parameters.AddWithValue("@ID", LoginUser)
            Dim myread1 As SqlDataReader
            myread1 = mycmd1.ExecuteReader
            If myread1.Read() Then
                APPROVE_ID = myread1("APPROVE_ID").ToString()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here leaves the connection closed for the adapter below, whose Fill opens a
            ' closed connection and closes it again.
            sqlconn.Close()
        End Try
        If (APPROVE_ID = "") Then
            DataSet1.Clear()
            Exit Sub
        End If

        Try     ' to handle exceptions.

            Dim sqladptr As New SqlDataAdapter
            sqladptr.SelectCommand = sqlconn.CreateCommand
            ' APPROVE_ABLE is 'Y' when the total does not exceed the user's limit for the currency
            ' code: '1' uses the USD limit, '2' the baht limit and '3' the yen limit. For example,
            ' a '2' order of 60000 against a MAX_APPROVE_AMOUNT of 50000 gives 'N'. Any other code
            ' yields NULL.
            sqladptr.SelectCommand.CommandText = " SELECT PO.PO_NO, PO.APPROVE_FLAG, PO.APPROVE_USER_ID, MAP.[USER_ID] [NAME], AP.[NAME] APPROVE_NAME, PO.APPROVE_TIME, PO.TOTAL PURCHASE_AMOUNT " & _
            " ,CASE WHEN PO.CURRENCY_TYPE = '1' THEN 	CASE WHEN PO.TOTAL > MAP.MAX_APPROVE_AMOUNT_USD THEN 'N' ELSE 'Y' END " & _
            " WHEN PO.CURRENCY_TYPE = '2' THEN 	CASE WHEN PO.TOTAL > MAP.MAX_APPROVE_AMOUNT THEN 'N' ELSE 'Y' END " & _
            " WHEN PO.CURRENCY_TYPE = '3' THEN 	CASE WHEN PO.TOTAL > MAP.MAX_APPROVE_AMOUNT_JPY THEN 'N' ELSE 'Y' END END APPROVE_ABLE  " & _
            " 	,  CASE WHEN PO.CURRENCY_TYPE = '1' THEN 'USD' WHEN PO.CURRENCY_TYPE = '2' THEN 'BAHT' WHEN PO.CURRENCY_TYPE = '3' THEN 'YEN' END CURRENCY_TYPE  " & _
            " 	,   MAP.MAX_APPROVE_AMOUNT, MAP.MAX_APPROVE_AMOUNT_USD, MAP.MAX_APPROVE_AMOUNT_JPY "
            ' MAP is always one row: the user's limits are unioned with a row of zeros, and MAX
            ' over both gives a user with no CS_APPROVE_USER entry limits of 0 and a NULL
            ' UNKNOW_PRICE_APPROVE_ABLE. Orders with a zero or negative total appear only when
            ' that flag is set. The CS_PO_ITEM join yields one row per open, uncancelled item.
            sqladptr.SelectCommand.CommandText = sqladptr.SelectCommand.CommandText & " FROM CS_PO PO LEFT JOIN CS_USER U ON PO.APPROVE_USER_ID = U.[ID] " & _
            " 	LEFT JOIN CS_APPROVE_USER AP ON U.[APPROVE_ID] = AP.[USER_ID] " & _
            " 	,(SELECT MAX(MAX_APPROVE_AMOUNT) MAX_APPROVE_AMOUNT,MAX(MAX_APPROVE_AMOUNT_USD) MAX_APPROVE_AMOUNT_USD,MAX(MAX_APPROVE_AMOUNT_JPY) MAX_APPROVE_AMOUNT_JPY,MAX(UNKNOW_PRICE_APPROVE_ABLE)UNKNOW_PRICE_APPROVE_ABLE, MAX([USER_ID]) [USER_ID] FROM (SELECT MAX_APPROVE_AMOUNT,MAX_APPROVE_AMOUNT_USD,MAX_APPROVE_AMOUNT_JPY,UNKNOW_PRICE_APPROVE_ABLE,CS_USER.[NAME] [USER_ID]  FROM CS_APPROVE_USER LEFT JOIN CS_USER ON CS_APPROVE_USER.[USER_ID] = CS_USER.[APPROVE_ID] WHERE [ID] = @USER_ID  UNION" & _
            " 	SELECT 0 MAX_APPROVE_AMOUNT,0 MAX_APPROVE_AMOUNT_USD,0 MAX_APPROVE_AMOUNT_JPY,NULL UNKNOW_PRICE_APPROVE_ABLE, '' [USER_ID]) AA ) MAP " & _
            " 	, CS_PO_ITEM POI " & _
            " WHERE PO.PO_NO = POI.PO_NO " & _
            " AND PO.CANCEL_FLAG IS NULL " & _
            " AND POI.CANCEL_FLAG IS NULL " & _
            " AND POI.CLOSE_FLAG IS NULL " & _
            " AND ((PO.TOTAL > 0 and MAP.UNKNOW_PRICE_APPROVE_ABLE is null)" & _
            "        or (MAP.UNKNOW_PRICE_APPROVE_ABLE is not null)) " & _
            " AND ((@NOT_APPROVE = '1' AND PO.APPROVE_FLAG IS NULL) OR (@NOT_APPROVE = '0' AND YEAR(PO.ORDER_DATE) = @YEAR AND MONTH(PO.ORDER_DATE) = @MONTH)) "

            sqladptr.SelectCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' '1' lists every unapproved order whatever its date. '0' lists all orders dated in
            ' the year and month from TbxYear and CbxMonth, approved or not.
            sqladptr.SelectCommand.Parameters.AddWithValue("@NOT_APPROVE", IIf(CheckNotApprove.Checked = True, "1", "0"))
            sqladptr.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            sqladptr.SelectCommand.Parameters.AddWithValue("@MONTH", CbxMonth.Text.Trim)

            ' Without this, Fill would keep rows from the previous load alongside the new result.
            DataSet1.Clear()
            sqladptr.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CSPOAP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPOAP.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set before LoadPOList runs, because that method opens sqlconn at
    ''' once. Export, print and group tree buttons are hidden, so the report can only be viewed.
    ''' </summary>
    Private Sub CSPOAP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ReportViewerMini1.InitReport(New CSPO_01_Report)
        ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowGroupTreeButton = False

        ClearControl()

        ' The year is formatted under en-US culture to match the YEAR() comparison in the query.
        TbxYear.Text = Date.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
        CbxMonth.Text = Date.Today.Month.ToString
        LoadPOList()

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        LoadPOList()
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Clicks only count while the grid has focus, and an empty table exits early because there
        ' is no row to read.
        If (GridControl1.IsFocused = True) Then
            If (DataTable1.Rows.Count <= 0) Then
                Exit Sub
            End If
            Dim PO As String

            PO = GridView1.GetFocusedRowCellValue("PO_NO").ToString
            TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
            TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString

            ' '*' marks an approved order, so only Cancel is offered. Any other value offers only
            ' Approve.
            If (GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*") Then
                BtnApprove.Visible = False
                BtnCancel.Visible = True
            Else
                BtnApprove.Visible = True
                BtnCancel.Visible = False
            End If

            ' This runs after the flag check, so an order above the user's limit hides both
            ' buttons whether or not it is approved.
            If (GridView1.GetFocusedRowCellValue("APPROVE_ABLE").ToString = "N") Then
                BtnApprove.Visible = False
                BtnCancel.Visible = False
            End If

            Try
                Me.Cursor = Cursors.WaitCursor
                ' Passing the same number as both bounds narrows the report to this one order,
                ' which ViewReport then renders.
                ReportViewerMini1.AddParameterWithValue("PoNoFrom", PO)
                ReportViewerMini1.AddParameterWithValue("PoNoTo", PO)
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the button and field logic of GridView1_Click for focus moves. It only sets the
    ''' report parameters; rendering happens in GridView1_Click. Focus changes while the grid lacks
    ''' focus are ignored, and the invalid handle seen when no row is focused exits early.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If (GridControl1.IsFocused = True) Then
            If (e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
                Exit Sub
            End If

            Dim PO As String

            PO = GridView1.GetFocusedRowCellValue("PO_NO").ToString
            TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
            TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString

            If (GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*") Then
                BtnApprove.Visible = False
                BtnCancel.Visible = True
            Else
                BtnApprove.Visible = True
                BtnCancel.Visible = False
            End If

            If (GridView1.GetFocusedRowCellValue("APPROVE_ABLE").ToString = "N") Then
                BtnApprove.Visible = False
                BtnCancel.Visible = False
            End If

            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini1.AddParameterWithValue("PoNoFrom", PO)
                ReportViewerMini1.AddParameterWithValue("PoNoTo", PO)
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Approves the focused order through CSPOAP_APPROVE after an OK/Cancel confirmation, passing
    ''' the order number and LoginUser.
    ''' </summary>
    Private Sub BtnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApprove.Click
        Dim POnumber As String
        POnumber = GridView1.GetFocusedRowCellValue("PO_NO").ToString

        ' An empty order number stops before any prompt or database call.
        If POnumber = "" Then
            Exit Sub
        End If

        If MsgBox("ARE YOU CONFIRM ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Try     ' to handle exceptions.
                sqlconn.Open()

                Dim mysqlcmd As SqlCommand = sqlconn.CreateCommand
                mysqlcmd.CommandType = CommandType.StoredProcedure
                mysqlcmd.CommandText = "[CSPOAP_APPROVE]"

                mysqlcmd.Parameters.AddWithValue("@p_PO_NO", POnumber)
                mysqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                mysqlcmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Reloading and then refocusing the order by number makes the approver name and time
            ' below come from the reloaded row.
            LoadPOList()
            FindGridRow(GridControl1, GridView1, "PO_NO", POnumber)
            TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
            TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_TIME").ToString
            BtnApprove.Visible = False
            BtnCancel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Cancels the focused order's approval through CSPOAP_CANCEL. It first looks for a
    ''' CS_MOTHER_COIL row whose IN_NO equals the order number. A match only shows a warning, and
    ''' the cancellation still runs.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim POnumber As String
        POnumber = GridView1.GetFocusedRowCellValue("PO_NO").ToString

        Dim btnOK As Boolean
        btnOK = False
        Try     ' to handle exceptions.
            sqlconn.Open()

            Dim mycmd1 As SqlCommand = sqlconn.CreateCommand
            mycmd1.CommandText = " SELECT * FROM CS_MOTHER_COIL WHERE IN_NO = @PO_NO "
            mycmd1.Parameters.AddWithValue("@PO_NO", POnumber)
            Dim myread1 As SqlDataReader
            myread1 = mycmd1.ExecuteReader
            If myread1.Read() Then
                btnOK = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If (btnOK = True) Then
            MsgBox("This P/O No. is already received mother coil, Cancellation may affect current data")
        End If

        If POnumber = "" Then
            Exit Sub
        End If

        Try     ' to handle exceptions.
            sqlconn.Open()

            Dim mysqlcmd As SqlCommand = sqlconn.CreateCommand
            mysqlcmd.CommandType = CommandType.StoredProcedure
            mysqlcmd.CommandText = "[CSPOAP_CANCEL]"

            mysqlcmd.Parameters.AddWithValue("@p_PO_NO", POnumber)
            mysqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            mysqlcmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The list is reloaded and the order refocused. The approval fields are then blanked and
        ' Approve is offered again.
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", POnumber)
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        BtnApprove.Visible = True
        BtnCancel.Visible = False

    End Sub

    ''' <summary>
    ''' A typed year is applied only on Enter, or when the month or checkbox changes.
    ''' </summary>
    Private Sub TbxYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadPOList()
        End If
    End Sub

    ''' <summary>
    ''' Each month selection reloads the list straight away.
    ''' </summary>
    Private Sub CbxMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxMonth.SelectedIndexChanged
        LoadPOList()
    End Sub

    ''' <summary>
    ''' Toggling the checkbox switches the query between the unapproved-only and year/month modes.
    ''' </summary>
    Private Sub CheckNotApprove_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNotApprove.CheckedChanged
        LoadPOList()
    End Sub

End Class
