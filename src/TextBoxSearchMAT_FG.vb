' A user control that lets the user look up in-stock rows from the mother-coil, finished-goods or
' temporary-material tables by spec and size prefix, and pick one into a popup text box. The
' caller first calls InitControl to hand over the connection and trim the type choices.
' SetCustCriteria and SetOrderSheetCriteria may then set filters. The search button sends control
' to one of three query builders, each of which fills a fresh DataTable and binds it to the grid.
' Grid clicks and focus changes copy the row's PALLETE_NO into the text box, and a double-click or
' Enter closes the popup and raises KeyChange. DataUpdating keeps focus-change handling quiet
' while the grid is being rebound.
Imports System.Data.SqlClient

Public Class TextBoxSearchMAT_FG
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads and writes the popup text box directly, and the setter also records the value in
    ''' Last_Text. Grid selection writes PopUpTextBox.Text itself rather than going through this
    ''' property, so LastText does not follow picks made in the grid.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return PopUpTextBox.Text
        End Get
        Set(ByVal value As String)
            PopUpTextBox.Text = value
            Last_Text = value
        End Set
    End Property

    Private Last_Text As String
    Public Property LastText() As String
        Get
            Return Last_Text
        End Get
        Set(ByVal value As String)
            Last_Text = value
        End Set
    End Property


    ''' <summary>
    ''' Raised with the trimmed text box value when a row is committed by double-click or by Enter
    ''' in the grid.
    ''' </summary>
    Public Event KeyChange(ByVal key As String)

    ''' <summary>
    ''' Only stores the connection and does not open it, because each search opens and closes it
    ''' around its own query. It must run before the first search.
    ''' </summary>
    Public Sub InitControl(ByVal sqlconn As SqlConnection, ByVal Type As String)
        SearchSqlconn = sqlconn

        If Type = "MAT" Then

            ' Item 2 is removed before item 1 because removing item 1 first would shift the third
            ' item down to index 1. For "MAT" only item 0 is left, so BtnSearch_Click can only
            ' reach SearchMat. For "MAT_FG" items 0 and 1 remain. Any other value keeps every
            ' item. Items(2) needs the radio group to hold at least three items.
            RdoType.Properties.Items.Remove(RdoType.Properties.Items(2))
            RdoType.Properties.Items.Remove(RdoType.Properties.Items(1))

        ElseIf Type = "MAT_FG" Then

            RdoType.Properties.Items.Remove(RdoType.Properties.Items(2))

        ElseIf Type = "MAT_FG_TM" Then
        End If

    End Sub

    Private SearchSqlconn As SqlConnection
    ''' <summary>
    ''' Replaced by a new table on every search, and read by the grid click handlers to check
    ''' whether the last search returned any rows.
    ''' </summary>
    Private SearchDT As New DataTable
    ''' <summary>
    ''' True only while Fill runs and the grid is rebound, so GridView1_FocusedRowChanged ignores
    ''' the focus moves caused by the new data source.
    ''' </summary>
    Private DataUpdating As Boolean = False
    Private CustCode_Criteria As String = ""
    Private OrderSheet_Criteria As String = ""

    ''' <summary>
    ''' Also shows the code on LblCustCode. The searches use the code only while ChkAllCust is
    ''' unchecked.
    ''' </summary>
    Public Sub SetCustCriteria(ByVal CustCode As String)
        CustCode_Criteria = CustCode
        LblCustCode.Text = CustCode
    End Sub
    ''' <summary>
    ''' Only SearchTM reads this value, and it always filters on it because no checkbox turns it
    ''' off.
    ''' </summary>
    Public Sub SetOrderSheetCriteria(ByVal OrderSheetNo As String)
        OrderSheet_Criteria = OrderSheetNo
    End Sub

    ''' <summary>
    ''' Queries CS_MOTHER_COIL joined to CS_MATERIAL. The column aliases (PALLETE_NO, COIL_NO,
    ''' MCP_NO, IN_DATE) match those of the other two searches, so the same grid columns and the
    ''' PALLETE_NO lookup work for every type.
    ''' </summary>
    Private Sub SearchMat()
        Try

            Me.Cursor = Cursors.WaitCursor
            SearchSqlconn.Open()

            Dim Myda As New SqlDataAdapter
            Myda.SelectCommand = SearchSqlconn.CreateCommand

            If ChkFIFO.Checked Then
                ' In FIFO mode only the three oldest rows are returned. IN_DATE is shown as a
                ' dd/mm/yyyy text string (style 103), which would sort by day first, so the raw
                ' date is also selected as IN_DATE_ORDER for sorting.
                Myda.SelectCommand.CommandText = " select TOP 3 " + _
                                                    "YEAR(MC.IN_DATE) [YEAR], " + _
                                                    "MONTH(MC.IN_DATE) [MONTH], " + _
                                                    "MC.MAT_NO PALLETE_NO, " + _
                                                    "MC.MAT_NO COIL_NO, " + _
                                                    "M.MAT_SPEC, " + _
                                                    "MC.SIZE, " + _
                                                    "MC.IN_NO, " + _
                                                    "MC.P_REMAIN_QTY, " + _
                                                    "MC.P_REMAIN_WT, " + _
                                                    "MC.HRB MCP_NO, " + _
                                                    "MC.REMARK, " + _
                                                    "MC.CUST_CODE, " + _
                                                    "CONVERT(VARCHAR(30),MC.IN_DATE,103) [IN_DATE]," + _
                                                    "MC.MAKER_CODE, " + _
                                                    "MC.IN_DATE IN_DATE_ORDER "
            Else
                Myda.SelectCommand.CommandText = " select YEAR(MC.IN_DATE) [YEAR], " + _
                                               "MONTH(MC.IN_DATE) [MONTH], " + _
                                               "MC.MAT_NO PALLETE_NO, " + _
                                               "MC.MAT_NO COIL_NO, " + _
                                               "M.MAT_SPEC, " + _
                                               "MC.SIZE, " + _
                                               "MC.IN_NO, " + _
                                               "MC.P_REMAIN_QTY, " + _
                                               "MC.P_REMAIN_WT, " + _
                                               "MC.HRB MCP_NO, " + _
                                               "MC.REMARK, " + _
                                               "MC.CUST_CODE, " + _
                                               "CONVERT(VARCHAR(30),MC.IN_DATE,103) [IN_DATE]," + _
                                               "MC.MAKER_CODE "
            End If


            ' LIKE @SPEC + '%' is a prefix match: a spec box of "AB" matches any spec that starts
            ' with "AB". An empty box matches every non-null value. Any % or _ the user types
            ' still acts as a wildcard, because the parameter is placed inside the LIKE pattern.
            Myda.SelectCommand.CommandText += _
                   " from CS_MOTHER_COIL MC, " + _
                   "CS_MATERIAL M " + _
                   " where MC.MAT_CODE = M.MAT_CODE " + _
                   "   and MC.P_REMAIN_QTY > 0 " + _
                   "   and MC.IN_FLAG is not null  " + _
                   " AND MC.OUT_FLAG IS NULL " + _
                   "   and M.MAT_SPEC like @SPEC + '%' " + _
                   "   and MC.SIZE like @SIZE + '%' "

            ' With ChkAllCust unchecked, only rows whose CUST_CODE equals the value from
            ' SetCustCriteria are returned, and the parameter is added only when the clause is.
            If Not ChkAllCust.Checked Then
                Myda.SelectCommand.CommandText += "   and MC.CUST_CODE = @CUST_CODE "
                Myda.SelectCommand.Parameters.AddWithValue("@CUST_CODE", CustCode_Criteria)
            End If
            If ChkFIFO.Checked Then
                ' SQL Server accepts a select-list alias in ORDER BY, so FIFO sorts on the real
                ' date column and not on the text version.
                Myda.SelectCommand.CommandText += " order by IN_DATE_ORDER "
            Else
                Myda.SelectCommand.CommandText += " order by YEAR(MC.IN_DATE), MONTH(MC.IN_DATE), M.MAT_SPEC,MC.SIZE,MC.IN_DATE "
            End If

            ' SqlClient binds parameters by name, so adding these after the text is complete works
            ' whatever order the clauses were appended in.
            Myda.SelectCommand.Parameters.AddWithValue("@SPEC", TbxSpec.Text.Trim)
            Myda.SelectCommand.Parameters.AddWithValue("@SIZE", TbxSize.Text.Trim)

            ' A new table is created before Fill, so after a failed Fill SearchDT is empty or
            ' partial while the grid may still show the previous table.
            SearchDT = New DataTable
            DataUpdating = True
            Myda.Fill(SearchDT)
            GridControl1.DataSource = SearchDT
            DataUpdating = False

        Catch ex As Exception
            ' The error is shown in a message box and not rethrown, so callers see no exception
            ' and the grid keeps whatever it was bound to.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, so the cursor, the flag and the connection are
            ' always reset for the next search.
            Me.Cursor = Cursors.Default
            DataUpdating = False
            SearchSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Queries CS_FINISH_GOODS with a LEFT JOIN to CS_MOTHER_COIL, so finished goods with no
    ''' matching coil still appear. For those rows MAKER_CODE is null and YEAR/MONTH fall back to
    ''' FG.IN_DATE through ISNULL. DISTINCT removes duplicate rows if several coils share one
    ''' MAT_NO.
    ''' </summary>
    Private Sub SearchFG()
        Try

            Me.Cursor = Cursors.WaitCursor
            SearchSqlconn.Open()

            Dim Myda As New SqlDataAdapter
            Myda.SelectCommand = SearchSqlconn.CreateCommand

            If ChkFIFO.Checked Then
                ' MCP_NO is selected as NULL only to keep the column set the same as in SearchMat.
                ' FG.ORDER_NO is an extra column that the other searches do not return.
                Myda.SelectCommand.CommandText = " select distinct TOP 3  " + _
                                                    "YEAR(ISNULL(MC.IN_DATE, FG.IN_DATE)) [YEAR], " + _
                                                    "MONTH(ISNULL(MC.IN_DATE, FG.IN_DATE)) [MONTH], " + _
                                                    "FG.IN_NO, " + _
                                                    "FG.PACK_NO PALLETE_NO, " + _
                                                    "FG.COIL_NO COIL_NO, " + _
                                                    "M.MAT_SPEC, " + _
                                                    "FG.SIZE, " + _
                                                    "FG.P_REMAIN_QTY, " + _
                                                    "FG.P_REMAIN_WT, " + _
                                                    "NULL MCP_NO, " + _
                                                    "FG.REMARK, " + _
                                                    "FG.CUST_CODE, " + _
                                                    "CONVERT(VARCHAR(30),FG.IN_DATE,103) [IN_DATE], " + _
                                                    "MC.MAKER_CODE, " + _
                                                    "FG.IN_DATE IN_DATE_ORDER, " + _
                                                    "FG.ORDER_NO "

            Else
                Myda.SelectCommand.CommandText = " select distinct YEAR(ISNULL(MC.IN_DATE, FG.IN_DATE)) [YEAR], " + _
                                               "MONTH(ISNULL(MC.IN_DATE, FG.IN_DATE)) [MONTH], " + _
                                               "FG.IN_NO, " + _
                                               "FG.PACK_NO PALLETE_NO, " + _
                                               "FG.COIL_NO COIL_NO, " + _
                                               "M.MAT_SPEC, " + _
                                               "FG.SIZE, " + _
                                               "FG.P_REMAIN_QTY, " + _
                                               "FG.P_REMAIN_WT, " + _
                                               "NULL MCP_NO, " + _
                                               "FG.REMARK, " + _
                                               "FG.CUST_CODE, " + _
                                               "CONVERT(VARCHAR(30),FG.IN_DATE,103) [IN_DATE], " + _
                                               "MC.MAKER_CODE, " + _
                                               "FG.IN_DATE IN_DATE_ORDER, " + _
                                               "FG.ORDER_NO "
            End If


            ' Besides P_REMAIN_QTY > 0, a row must have no OUT_NO, no OUT_FLAG and a nonzero
            ' REMAIN_WT to count as available.
            Myda.SelectCommand.CommandText += _
                   " from CS_FINISH_GOODS FG LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO, " + _
                   "CS_MATERIAL M " + _
                   " where FG.MAT_CODE = M.MAT_CODE " + _
                   "   and FG.P_REMAIN_QTY > 0 " + _
                   "   and FG.OUT_NO IS NULL  " + _
                   "  AND FG.OUT_FLAG IS NULL " + _
                   "   AND FG.REMAIN_WT <> 0 " + _
                   "   and M.MAT_SPEC like @SPEC + '%' " + _
                   "   and FG.SIZE like @SIZE + '%' "

            If Not ChkAllCust.Checked Then
                Myda.SelectCommand.CommandText += "   and FG.CUST_CODE = @CUST_CODE "
                Myda.SelectCommand.Parameters.AddWithValue("@CUST_CODE", CustCode_Criteria)
            End If
            If ChkFIFO.Checked Then
                Myda.SelectCommand.CommandText += " order by IN_DATE_ORDER "
            Else
                ' Non-FIFO ordering uses the same ISNULL fallback as the YEAR/MONTH columns, then
                ' ends with the raw date alias so rows within a month appear oldest first.
                Myda.SelectCommand.CommandText += " order by YEAR(ISNULL(MC.IN_DATE, FG.IN_DATE)), MONTH(ISNULL(MC.IN_DATE, FG.IN_DATE)), M.MAT_SPEC, FG.SIZE, IN_DATE_ORDER "
            End If

            Myda.SelectCommand.Parameters.AddWithValue("@SPEC", TbxSpec.Text.Trim)
            Myda.SelectCommand.Parameters.AddWithValue("@SIZE", TbxSize.Text.Trim)

            SearchDT = New DataTable
            DataUpdating = True
            Myda.Fill(SearchDT)
            GridControl1.DataSource = SearchDT
            DataUpdating = False

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            DataUpdating = False
            SearchSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Queries CS_TEMP_MATERIAL with a LEFT JOIN to CS_MOTHER_COIL. Spec and size come from the
    ''' temp table itself, with no CS_MATERIAL join. All dates come from MC only, so a temp row
    ''' without a matching coil shows null date columns. SQL Server sorts nulls first in ascending
    ''' order, so in FIFO mode such rows fill the TOP 3 before dated ones.
    ''' </summary>
    Private Sub SearchTM()
        Try

            Me.Cursor = Cursors.WaitCursor
            SearchSqlconn.Open()

            Dim Myda As New SqlDataAdapter
            Myda.SelectCommand = SearchSqlconn.CreateCommand

            If ChkFIFO.Checked Then
                Myda.SelectCommand.CommandText = " SELECT DISTINCT TOP 3 " + _
                                                 "YEAR(MC.IN_DATE) [YEAR], " + _
                                                 "MONTH(MC.IN_DATE) [MONTH], " + _
                                                 "TM.IN_NO, " + _
                                                 "TM.TEMP_MAT_NO PALLETE_NO, " + _
                                                 "TM.MAT_NO COIL_NO, " + _
                                                 "TM.MAT_SPEC, " + _
                                                 "TM.MAT_SIZE SIZE, " + _
                                                 "TM.P_REMAIN_QTY, " + _
                                                 "TM.P_REMAIN_WT, " + _
                                                 "NULL MCP_NO, " + _
                                                 "TM.REMARK, " + _
                                                 "TM.CUST_CODE, " + _
                                                 "CONVERT(VARCHAR(30),MC.IN_DATE,103) [IN_DATE], " + _
                                                 "MC.MAKER_CODE," + _
                                                 "MC.IN_DATE IN_DATE_ORDER "
            Else
                Myda.SelectCommand.CommandText = " SELECT DISTINCT YEAR(MC.IN_DATE) [YEAR], " + _
                                                 "MONTH(MC.IN_DATE) [MONTH], " + _
                                                 "TM.IN_NO, " + _
                                                 "TM.TEMP_MAT_NO PALLETE_NO, " + _
                                                 "TM.MAT_NO COIL_NO, " + _
                                                 "TM.MAT_SPEC, " + _
                                                 "TM.MAT_SIZE SIZE, " + _
                                                 "TM.P_REMAIN_QTY, " + _
                                                 "TM.P_REMAIN_WT, " + _
                                                 "NULL MCP_NO, " + _
                                                 "TM.REMARK, " + _
                                                 "TM.CUST_CODE, " + _
                                                 "CONVERT(VARCHAR(30),MC.IN_DATE,103) [IN_DATE], " + _
                                                 "MC.MAKER_CODE "
            End If

            ' The order sheet filter has no checkbox, so rows are found only when
            ' SetOrderSheetCriteria has been given the sheet the rows belong to.
            Myda.SelectCommand.CommandText += _
                   " FROM CS_TEMP_MATERIAL TM LEFT JOIN CS_MOTHER_COIL MC ON TM.MAT_NO = MC.MAT_NO " + _
                   " WHERE TM.P_REMAIN_QTY > 0 " + _
                   "   AND TM.MAT_SPEC LIKE @SPEC + '%' " + _
                   "   AND TM.MAT_SIZE LIKE @SIZE + '%' " + _
                   "   AND TM.ORDER_SHEET_NO = @ORDER_SHEET_NO "

            If Not ChkAllCust.Checked Then
                Myda.SelectCommand.CommandText += "   and TM.CUST_CODE = @CUST_CODE "
                Myda.SelectCommand.Parameters.AddWithValue("@CUST_CODE", CustCode_Criteria)
            End If
            If ChkFIFO.Checked Then
                Myda.SelectCommand.CommandText += " order by IN_DATE_ORDER "
            Else
                Myda.SelectCommand.CommandText += " ORDER BY YEAR(MC.IN_DATE), MONTH(MC.IN_DATE), TM.MAT_SPEC, TM.MAT_SIZE "
            End If

            Myda.SelectCommand.Parameters.AddWithValue("@SPEC", TbxSpec.Text.Trim)
            Myda.SelectCommand.Parameters.AddWithValue("@SIZE", TbxSize.Text.Trim)
            ' Takes the value from SetOrderSheetCriteria, or the empty default if that was never
            ' called.
            Myda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheet_Criteria)

            SearchDT = New DataTable
            DataUpdating = True
            Myda.Fill(SearchDT)
            GridControl1.DataSource = SearchDT
            DataUpdating = False

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            DataUpdating = False
            SearchSqlconn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Index 0 runs SearchMat and index 1 runs SearchFG. Any other index, including 2 or -1 when
    ''' nothing is selected, falls through to SearchTM.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If RdoType.SelectedIndex = 0 Then
            SearchMat()
        ElseIf RdoType.SelectedIndex = 1 Then
            SearchFG()
        Else
            SearchTM()
        End If

    End Sub

    ''' <summary>
    ''' The focus check limits the copy to clicks made while the grid has focus. The row count check
    ''' skips an empty result, where there is no PALLETE_NO to read.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused AndAlso SearchDT.Rows.Count > 0 Then
            PopUpTextBox.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' During a rebind DataUpdating is true, so this handler does not overwrite the text box
        ' with the first row of the new result.
        If GridControl1.IsFocused And Not DataUpdating Then
            ' InvalidRowHandle means no row is focused, for example after the grid is emptied, so
            ' there is no cell to read.
            If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
            PopUpTextBox.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
        End If
    End Sub

    ''' <summary>
    ''' A double-click picks the row: the text box is updated, the popup is closed, and listeners
    ''' then get the trimmed value through KeyChange.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridControl1.IsFocused AndAlso SearchDT.Rows.Count > 0 Then
            PopUpTextBox.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            PopUpTextBox.ClosePopup()
            RaiseEvent KeyChange(PopUpTextBox.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Enter does not read the grid again. It commits the text already placed in the box by the
    ''' last click or focus change, so pressing Enter without moving to a row raises the existing
    ''' text.
    ''' </summary>
    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If e.KeyCode = Keys.Enter Then
            PopUpTextBox.ClosePopup()
            RaiseEvent KeyChange(PopUpTextBox.Text.Trim)
        End If
    End Sub

End Class
