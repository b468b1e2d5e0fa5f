' Receives subcontracted mother coils for a chosen In No. and lot number. Leaving the In No. box
' lists its lots, and leaving the lot box shows that lot's document header and calls LoadTable to
' fill three grids from one shared connection. Rows already received go to DataTable1, and rows
' not yet received go to DataTable2 and to an untouched copy in DataTable3. On save, ValidatedSave
' checks the keyed-in values against that copy by row position. BtnSave_Click then, in one
' transaction, receives each row flagged "*" in DataTable2 and cancels each DataTable1 row whose
' flag was cleared, then reloads.
Imports System.Data.SqlClient
Public Class CSP02_SUBCON

    ''' <summary>
    ''' Resets the header fields and every table in DataSet1, and disables Save until LoadTable
    ''' finds rows again.
    ''' </summary>
    Private Sub ClearControl()
        TbxMakerCode.Text = ""
        TbxWLDate.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        DataSet1.Clear()
        BtnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Scans only rows that are not deleted and returns the largest Val of the item column, or 0
    ''' for an empty table; values 1, 3 and 2 give 3, and non-numeric text counts as 0 through Val.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim maxItem As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If maxItem < Val(DR.Item(ItemColName)) Then maxItem = Val(DR.Item(ItemColName))
            End If
        Next
        Return maxItem
    End Function

    ''' <summary>
    ''' Numbers rows by their position, not by a running count, so deleted rows keep their slot:
    ''' rows A, deleted, B get 1, unchanged and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Both queries use the same parameters, so the adapter is reused with only CommandText swapped
    ''' between fills.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String, ByVal LotNo As String)
        Dim LoadCMD As SqlDataAdapter
        Try
            LoadCMD = New SqlDataAdapter
            LoadCMD.SelectCommand = sqlconn.CreateCommand
            ' Received coils, where IN_FLAG is set, also get USED = 'Y' when IN_WT differs from
            ' P_REMAIN_WT, which shows that some of the coil's weight has been taken.
            LoadCMD.SelectCommand.CommandText = " select M.IN_FLAG, convert(varchar(30),M.IN_DATE,103) IN_DATE, M.HEAT_NO, M.MAT_NO, M.COIL_NO ,M.SIZE ,MA.MAT_SPEC, M.OD, M.ID, M.HRB, M.IN_QTY, M.IN_WT, M.GRADE, M.ST_AREA, M.WH_CODE, M.REMARK, M.CONSIGN_FLAG " & _
            ", case when M.IN_WT <> M.P_REMAIN_WT then 'Y' else 'N' end USED " & _
            " from CS_MOTHER_COIL M,CS_MATERIAL MA where M.IN_NO = @PO_NO and M.LOT_NO = @LOT_NO and M.IN_FLAG is not Null AND M.MAT_CODE=MA.MAT_CODE"
            LoadCMD.SelectCommand.Parameters.AddWithValue("@PO_NO", PONo)
            LoadCMD.SelectCommand.Parameters.AddWithValue("@LOT_NO", LotNo)
            ' Fill appends rows, so the whole dataset is emptied first to stop a second load from
            ' stacking onto the first.
            DataSet1.Clear()
            LoadCMD.Fill(DataTable1)
            RearrangeItem(DataTable1, "ITEM")
            ' Coils not yet received are ordered by mat_no so that DataTable2 and DataTable3 get
            ' rows in the same order; ValidatedSave depends on this to pair them by index.
            LoadCMD.SelectCommand.CommandText = " select M.IN_FLAG, convert(varchar(30),M.IN_DATE,103) IN_DATE, M.HEAT_NO, M.MAT_NO, M.COIL_NO ,M.SIZE ,MA.MAT_SPEC, M.OD, M.ID, M.HRB, M.IN_QTY, M.IN_WT, M.GRADE, M.ST_AREA, M.WH_CODE, M.REMARK, M.CONSIGN_FLAG from CS_MOTHER_COIL M,CS_MATERIAL MA where M.IN_NO = @PO_NO and M.LOT_NO = @LOT_NO and M.IN_FLAG is Null AND M.MAT_CODE=MA.MAT_CODE order by mat_no"
            LoadCMD.Fill(DataTable2)
            ' DataTable3 is the untouched copy that DataTable2's re-entered values are compared
            ' against.
            LoadCMD.Fill(DataTable3)
            Dim i As Integer = 0
            ' Blanks spec, quantity and weight in the editable table only, so the user must key
            ' them in again and cannot just accept the stored values.
            For Each DR2 As DataRow In DataTable2.Rows
                With DataTable2.Rows(i)
                    .Item("mat_spec") = ""
                    .Item("in_qty") = ""
                    .Item("in_wt") = ""
                End With
                i = i + 1
            Next
            RearrangeItem(DataTable2, "ITEM")

            ' Save is enabled only when at least one of the two grids has rows.
            If DataTable1.Rows.Count > 0 Or DataTable2.Rows.Count > 0 Then BtnSave.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first failed rule after showing its message, and True only when every
    ''' row flagged "*" passes every check.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxInNo.Text.Trim = "" Then
            MsgBox("Please Fill [PO No.] before Save.")
            TbxInNo.Focus()
            Return False
        ElseIf CboLotNo.Text.Trim = "" Then
            MsgBox("Please Fill [Lot No.] before Save.")
            CboLotNo.Focus()
            Return False
        End If

        ' i is the row position shared with DataTable3, which holds the same rows in the same
        ' order as DataTable2.
        Dim i As Integer = 0
        For Each DR As DataRow In DataTable2.Rows
            ' Only rows the user flagged "*" for receiving are checked; all other rows are
            ' skipped.
            If DR("IN_FLAG").ToString = "*" Then
                If DR("IN_DATE").ToString.Trim = "" Then
                    MsgBox("Please Fill [Actual IN Date] in Table before Save.")
                    Return False
                ElseIf DR("IN_DATE").ToString.Length < 10 OrElse DR("IN_DATE").ToString.Substring(6, 4) <> tbxYear.Text.ToString Then
                    MsgBox("Actual In Date is not a Valid Year")
                    Return False
                ElseIf DR("ST_AREA").ToString.Trim = "" Then
                    MsgBox("Please Fill [ST Area] in Table before Save.")
                    Return False
                ElseIf DR("WH_CODE").ToString.Trim = "" Then
                    MsgBox("Please Fill [WH Code] in Table before Save.")
                    Return False
                ElseIf DR("size").ToString.ToUpper.Trim <> DataTable3.Rows(i).Item("size").ToString.ToUpper.Trim Then
                    MsgBox("Please Check [size] in Mat No. ['" & DataTable3.Rows(i).Item("mat_no") & "'] before Save.")
                    Return False
                ElseIf DR("mat_spec").ToString.ToUpper.Trim <> DataTable3.Rows(i).Item("mat_spec").ToString.ToUpper.Trim Then
                    MsgBox("Please Check [mat_spec] in Mat No. ['" & DataTable3.Rows(i).Item("mat_no") & "'] before Save.")
                    Return False
                ElseIf DR("in_qty").ToString.Trim <> DataTable3.Rows(i).Item("in_qty").ToString.Trim Then
                    MsgBox("Please Check [QTY] in Mat No. ['" & DataTable3.Rows(i).Item("mat_no") & "'] before Save.")
                    Return False
                ElseIf Val(DR("in_wt").ToString) <> Val(DataTable3.Rows(i).Item("in_wt").ToString) Then
                    MsgBox("Please Check [WT] in Mat No. ['" & DataTable3.Rows(i).Item("mat_no") & "'] before Save.")
                    Return False
                End If
            End If
            i = i + 1
        Next
        Return True
    End Function

    Private Sub CSP02_SUBCON_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP02_SUBCON.Enabled = True
    End Sub

    Private Sub CSP02_SUBCON_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any adapter or reader below uses sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Each lookup load has its own Try, so one failed query shows its message without stopping
        ' the later loads.
        Try
            Dim AreaDA As New SqlDataAdapter
            AreaDA.SelectCommand = sqlconn.CreateCommand
            AreaDA.SelectCommand.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim AreaDT As New DataTable
            AreaDA.Fill(AreaDT)
            ' One DataTable backs both stock-area lookup columns, one per grid.
            ItemSTArea.DataSource = AreaDT
            ItemSTArea2.DataSource = AreaDT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim AreaDA As New SqlDataAdapter
            Dim AreaCommand As SqlCommand = sqlconn.CreateCommand
            AreaCommand.CommandText = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null order by MAT_SPEC"
            Dim AreaDT As New DataTable
            AreaDA.SelectCommand = AreaCommand
            AreaDA.Fill(AreaDT)
            MatspecLookUp1.DataSource = AreaDT
            MatspecLookUp1.Columns(0).FieldName = "MAT_SPEC"
            MatspecLookUp1.DisplayMember = "MAT_SPEC"
            MatspecLookUp1.ValueMember = "MAT_SPEC"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim WHDA As New SqlDataAdapter
            WHDA.SelectCommand = sqlconn.CreateCommand
            WHDA.SelectCommand.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"
            Dim WHDT As New DataTable
            WHDA.Fill(WHDT)
            ItemWHCode.DataSource = WHDT
            ItemWHCode2.DataSource = WHDT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The first row of CS_YEAR sets tbxYear, which ValidatedSave uses as the only accepted
        ' year for Actual IN Date.
        Try
            sqlconn.Open()
            Dim YEARCMD As SqlCommand = sqlconn.CreateCommand
            YEARCMD.CommandText = " SELECT YEAR FROM CS_YEAR "
            Dim YEARDR As SqlDataReader = YEARCMD.ExecuteReader
            If YEARDR.Read Then
                tbxYear.Text = YEARDR("YEAR").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Starts with empty header fields and Save disabled until a lot is loaded.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Any change of In No. throws away the loaded lot, the lot text and the lot list before the
    ''' lots are looked up again.
    ''' </summary>
    Private Sub TbxInNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInNo.Leave
        ClearControl()
        CboLotNo.Text = ""
        CboLotNo.Properties.Items.Clear()
        If TbxInNo.Text.Trim = "" Then
            TbxInNo.Text = ""
            Return
        End If
        Try
            sqlconn.Open()
            Dim CheckPOCmd As SqlCommand = sqlconn.CreateCommand
            ' Lists each distinct lot of the In No., skipping cancelled rows, to fill the lot
            ' drop-down.
            CheckPOCmd.CommandText = " select distinct IN_NO, LOT_NO  from CS_MOTHER_COIL where IN_NO = @IN_NO and CANCEL_FLAG is null order by LOT_NO"
            CheckPOCmd.Parameters.AddWithValue("@IN_NO", TbxInNo.Text.Trim)
            Dim CheckPODR As SqlDataReader = CheckPOCmd.ExecuteReader
            While CheckPODR.Read
                CboLotNo.Properties.Items.Add(CheckPODR("LOT_NO").ToString)
            End While
            ' HasRows still reflects the query after the loop has read every row, so an unknown In
            ' No. gives the not-found message.
            If Not CheckPODR.HasRows Then
                MsgBox("This [In No.] not Found.")
                TbxInNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the lot box with empty text only clears the screen; with text it loads the header
    ''' and then the grids.
    ''' </summary>
    Private Sub CboLotNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboLotNo.Leave
        ClearControl()
        If CboLotNo.Text <> "" Then
            Try
                sqlconn.Open()
                Dim findDoc As SqlCommand = sqlconn.CreateCommand
                findDoc.CommandText = " select MAKER_CODE, convert(varchar(30),WL_DATE,103) WL_DATE, ORDER_NO, CONTRACT_NO, LC_NO " & _
                " from dbo.CS_MOTHER_COIL " & _
                " where CANCEL_FLAG is null   " & _
                " and IN_NO = @PO_NO and LOT_NO = @LOT_NO "
                findDoc.Parameters.AddWithValue("@PO_NO", TbxInNo.Text.Trim)
                findDoc.Parameters.AddWithValue("@LOT_NO", CboLotNo.Text.Trim)
                Dim DOCDR As SqlDataReader = findDoc.ExecuteReader
                ' Only the first matching row supplies the header fields.
                If DOCDR.Read Then
                    TbxMakerCode.Text = DOCDR("MAKER_CODE").ToString
                    TbxWLDate.Text = DOCDR("WL_DATE").ToString
                    TbxOrderNo.Text = DOCDR("ORDER_NO").ToString
                    TbxContractNo.Text = DOCDR("CONTRACT_NO").ToString
                    TbxLCNo.Text = DOCDR("LC_NO").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Called after the Finally has closed the connection, because LoadTable's adapter
            ' fills work on a closed connection.
            LoadTable(TbxInNo.Text.Trim, CboLotNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written unless ValidatedSave passes.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Try
                sqlconn.Open()
                ' Both procedure loops run inside this one transaction, so rows are committed
                ' together or not at all.
                Dim tran As SqlTransaction = sqlconn.BeginTransaction

                Dim UpdateCmd As SqlCommand = sqlconn.CreateCommand
                UpdateCmd.Connection = sqlconn
                UpdateCmd.Transaction = tran
                UpdateCmd.CommandType = CommandType.StoredProcedure
                UpdateCmd.CommandText = "[CSP02_SUBCON_UPDATE]"
                UpdateCmd.Parameters.AddWithValue("@p_in_no", TbxInNo.Text.Trim)
                ' Parameters are created once and only their values are changed for each row in
                ' the loop.
                UpdateCmd.Parameters.Add("@p_in_date", SqlDbType.VarChar)
                UpdateCmd.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
                UpdateCmd.Parameters.Add("@p_st_area01", SqlDbType.VarChar)
                UpdateCmd.Parameters.Add("@p_wh_code01", SqlDbType.VarChar)
                UpdateCmd.Parameters.Add("@p_remark01", SqlDbType.VarChar)
                UpdateCmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                UpdateCmd.Parameters.Add("@p_OUT_IN_NO", SqlDbType.VarChar, 255)
                UpdateCmd.Parameters("@p_OUT_IN_NO").Direction = ParameterDirection.Output
                For Each DR As DataRow In DataTable2.Rows
                    If DR("IN_FLAG").ToString = "*" Then
                        ' The dd/mm/yyyy text from the grid goes through ThDate2DBDate before it
                        ' is passed to the procedure.
                        UpdateCmd.Parameters("@p_in_date").Value = ThDate2DBDate(DR("IN_DATE").ToString)
                        UpdateCmd.Parameters("@p_mat_no01").Value = DR("MAT_NO")
                        UpdateCmd.Parameters("@p_st_area01").Value = DR("ST_AREA")
                        UpdateCmd.Parameters("@p_wh_code01").Value = DR("WH_CODE")
                        UpdateCmd.Parameters("@p_remark01").Value = DR("REMARK")
                        UpdateCmd.ExecuteNonQuery()
                    End If
                Next
                Dim cancelCMD As SqlCommand = sqlconn.CreateCommand
                cancelCMD.Connection = sqlconn
                cancelCMD.Transaction = tran
                cancelCMD.CommandType = CommandType.StoredProcedure
                cancelCMD.CommandText = "[CSP02_SUBCON_CANCEL]"
                cancelCMD.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
                cancelCMD.Parameters.AddWithValue("@p_user_id", LoginUser)
                ' A DataTable1 row with a null IN_FLAG is a received coil whose flag the user
                ' cleared, so it is cancelled.
                For Each DR As DataRow In DataTable1.Rows
                    If DR("IN_FLAG") Is DBNull.Value Then
                        cancelCMD.Parameters("@p_mat_no01").Value = DR("MAT_NO")
                        cancelCMD.ExecuteNonQuery()
                    End If
                Next
                ' If any call above throws, this commit is skipped, the message is shown and the
                ' transaction ends uncommitted when the connection closes.
                tran.Commit()
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Reloads from the database after a save or a failed save, so the grids match what is
            ' stored.
            LoadTable(TbxInNo.Text.Trim, CboLotNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Resets the whole form, including In No. and the lot list, unlike ClearControl alone.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxInNo.Text = ""
        CboLotNo.Text = ""
        CboLotNo.Properties.Items.Clear()
        TbxInNo.Focus()
    End Sub

End Class
