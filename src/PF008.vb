''' <summary>
''' Looks up one stock-process record by its process number and shows its fields, with the radio
''' list choosing which of six process tables is searched. Changing the selection points the
''' process-number box's lookup at the matching table and clears everything. Entering or leaving
''' that box clears the detail controls and, when a number is present, runs LoadDetail. LoadDetail
''' runs one of six queries that alias their columns to one shared set of names, so a single block
''' of reader code fills the controls. All database work goes through the form's single sqlconn,
''' which each method opens and closes around its own use.
''' </summary>
Public Class PF008
    ''' <summary>
    ''' Resets every detail control except the process-number box. Callers run this before a lookup,
    ''' so a number with no matching row leaves empty fields rather than the previous record's
    ''' values.
    ''' </summary>
    Private Sub ClearControl()
        TbxProcessDate.Text = ""
        TbxRefNo.Text = ""
        TbxHeatNo.Text = ""
        TbxInvNo.Text = ""
        TbxDONo.Text = ""
        TbxDODate.Text = ""
        TbxOldPack.Text = ""
        TbxNewPack.Text = ""
        TbxOldQty.Text = ""
        TbxNewQty.Text = ""
        TbxOldWt.Text = ""
        TbxNewWt.Text = ""
        TbxOldGrade.Text = ""
        TbxNewGrade.Text = ""
        TbxCoilNo.Text = ""
        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxSize.Text = ""
        TbxCustCode.Text = ""
        TbxRemark.Text = ""
        TbxMCCode.Text = ""
        ChkConsignFlag.Checked = False
        ChkCutStockFlag.Checked = False
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub
    ''' <summary>
    ''' Reads at most one record for the process number and selected kind. Each failure is shown in
    ''' a message box. CheckLevel runs first, and nothing is read when it disables the process
    ''' number box; otherwise it also runs afterwards.
    ''' </summary>
    Private Sub LoadDetail()
        ' Runs before the connection is opened here, and CheckLevel closes the connection itself,
        ' so the Open below starts from a closed connection.
        CheckLevel()
        If Not TbxPROCESS_NO.Enabled Then Exit Sub
        Try
            ' sqlconn is shared with CheckLevel and the lookup box; it is closed again in Finally
            ' whether the read succeeds or fails.
            sqlconn.Open()
            Dim comm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Each branch returns the same column names and fills fields its table lacks with
            ' NULL, so the reader code below works for every kind. The *= operator is the older
            ' T-SQL left outer join, so a row whose material code has no CS_MATERIAL match is
            ' still returned, with an empty MAT_SPEC.
            If RdoProcessType.SelectedIndex = 0 Then
                ' Index 0 reads split packs with process type 4, the only kind that fills both the
                ' OLD_ and NEW_ pack, quantity, weight and grade columns.
                comm.CommandText = _
                " SELECT SP.PROCESS_NO " & _
                " , SP.PROCESS_TYPE, CONVERT(VARCHAR(10),SP.PROCESS_DATE,103) PROCESS_DATE " & _
                " , SP.REF_NO " & _
                " , NULL HEAT_NO, NULL INV_NO " & _
                " , NULL DO_NO, CONVERT(VARCHAR(10),NULL,103) DO_DATE " & _
                " , SP.OLD_PACK, SP.OLD_QTY, SP.OLD_WT, SP.OLD_GRADE " & _
                " , SP.NEW_PACK, SP.NEW_QTY, SP.NEW_WT, SP.NEW_GRADE " & _
                " , SP.COIL_NO, SP.MAT_CODE, M.MAT_SPEC " & _
                " , SP.SIZE, SP.CUST_CODE, SP.REMARK " & _
                " , SP.MC_CODE, NULL CONSIGN_FLAG, NULL CUTSTOCK_FLAG " & _
                " , SP.USER_ID, CONVERT(VARCHAR(30),SP.UPDATE_TIME,113) UPDATE_TIME " & _
                " , SP.CANCEL_FLAG " & _
                " FROM CS_SPLITTED_PACK SP, CS_MATERIAL M " & _
                " WHERE SP.PROCESS_NO = @PROCESS_NO " & _
                " AND SP.PROCESS_TYPE = 4 " & _
                " AND SP.MAT_CODE *= M.MAT_CODE "
            ElseIf RdoProcessType.SelectedIndex = 1 Then
                ' Index 1 reads claims with type 5, showing the claim's own process number as the
                ' new pack.
                comm.CommandText = _
                " select cm.process_no " & _
                " , cm.process_type, convert(varchar(10),cm.process_date,103) process_date " & _
                " , cm.ref_no " & _
                " , NULL heat_no, NULL inv_no " & _
                " , cm.do_no do_no, convert(varchar(10),cm.do_date,103) do_date " & _
                " , NULL old_pack, NULL old_qty, NULL old_wt, NULL old_grade " & _
                " , cm.process_no new_pack, cm.new_qty new_qty, cm.new_wt new_wt, cm.new_grade new_grade " & _
                " , cm.coil_no, cm.mat_code, m.mat_spec " & _
                " , cm.size, cm.cust_code, cm.remark " & _
                " , NULL mc_code, cm.consign_flag consign_flag, NULL cutstock_flag " & _
                " , cm.user_id, convert(varchar(30),cm.update_time,113) update_time " & _
                " , cm.cancel_flag " & _
                " from CS_Claim cm, CS_Material m " & _
                " where cm.process_no = @PROCESS_NO " & _
                " and cm.process_type = 5 " & _
                " and cm.mat_code *= m.mat_code "
            ElseIf RdoProcessType.SelectedIndex = 2 Then
                ' Index 2 reads transfers with type 5 and is the only query that takes HEAT_NO
                ' directly from its table.
                comm.CommandText = _
                " select tf.process_no " & _
                " , tf.process_type, convert(varchar(10),tf.process_date,103) process_date " & _
                " , tf.ref_no " & _
                " , tf.heat_no, NULL inv_no " & _
                " , NULL do_no, convert(varchar(10),NULL,103) do_date " & _
                " , NULL old_pack, NULL old_qty, NULL old_wt, NULL old_grade " & _
                " , tf.process_no new_pack, tf.qty new_qty, tf.wt new_wt, tf.grade new_grade " & _
                " , tf.coil_no, tf.mat_code, m.mat_spec " & _
                " , tf.size, tf.cust_code, tf.remark " & _
                " , NULL mc_code, tf.consign_flag consign_flag, NULL cutstock_flag " & _
                " , tf.user_id, convert(varchar(30),tf.update_time,113) update_time " & _
                " , tf.cancel_flag " & _
                " from CS_Transfer tf, CS_Material m " & _
                " where tf.process_no = @process_no " & _
                " and tf.process_type = 5 " & _
                " and tf.mat_code *= m.mat_code "
            ElseIf RdoProcessType.SelectedIndex = 3 Then
                ' Index 3 reads scrap records with type 5, taking quantity, weight and grade as
                ' the NEW_ values.
                comm.CommandText = _
                " SELECT SC.PROCESS_NO " & _
                " , SC.PROCESS_TYPE, CONVERT(VARCHAR(10),SC.PROCESS_DATE,103) PROCESS_DATE " & _
                " , SC.REF_NO " & _
                " , NULL HEAT_NO, NULL INV_NO " & _
                " , SC.DO_NO DO_NO, CONVERT(VARCHAR(10),SC.DO_DATE,103) DO_DATE " & _
                " , NULL OLD_PACK, NULL OLD_QTY, NULL OLD_WT, NULL OLD_GRADE " & _
                " , SC.PROCESS_NO NEW_PACK, SC.QTY NEW_QTY, SC.WT NEW_WT, SC.GRADE NEW_GRADE " & _
                " , SC.COIL_NO, SC.MAT_CODE, M.MAT_SPEC " & _
                " , SC.SIZE, SC.CUST_CODE, SC.REMARK " & _
                " , NULL MC_CODE, SC.CONSIGN_FLAG CONSIGN_FLAG, NULL CUTSTOCK_FLAG " & _
                " , SC.USER_ID, CONVERT(VARCHAR(30),SC.UPDATE_TIME,113) UPDATE_TIME " & _
                " , SC.CANCEL_FLAG " & _
                " FROM CS_SCRAP SC, CS_MATERIAL M " & _
                " WHERE SC.PROCESS_NO = @PROCESS_NO " & _
                " AND SC.PROCESS_TYPE = 5 " & _
                " AND SC.MAT_CODE *= M.MAT_CODE "
            ElseIf RdoProcessType.SelectedIndex = 4 Then
                ' Index 4 reads external cuts with type 8. The join to CS_MOTHER_COIL on coil
                ' number is an inner join, so a cut whose coil has no mother-coil row returns
                ' nothing. Material code and consign flag come from the mother coil, not the cut.
                comm.CommandText = _
                " SELECT EC.PROCESS_NO  " & _
                " , EC.PROCESS_TYPE, CONVERT(VARCHAR(10),EC.PROCESS_DATE,103) PROCESS_DATE  " & _
                " , EC.REF_NO  " & _
                " , NULL HEAT_NO, EC.INV_NO INV_NO  " & _
                " , NULL DO_NO, CONVERT(VARCHAR(10),NULL,103) DO_DATE  " & _
                " , NULL OLD_PACK, NULL OLD_QTY, NULL OLD_WT, NULL OLD_GRADE  " & _
                " , NULL NEW_PACK, NULL NEW_QTY, NULL NEW_WT, NULL NEW_GRADE  " & _
                " , EC.COIL_NO, MC.MAT_CODE MAT_CODE, M.MAT_SPEC MAT_SPEC  " & _
                " , NULL SIZE, EC.CUST_CODE, EC.REMARK  " & _
                " , EC.MAKER_CODE MC_CODE, MC.CONSIGN_FLAG CONSIGN_FLAG, EC.CUTSTOCK_FLAG  " & _
                " , EC.USER_ID, CONVERT(VARCHAR(30),EC.UPDATE_TIME,113) UPDATE_TIME  " & _
                " , EC.CANCEL_FLAG  " & _
                " FROM CS_EXTERNAL_CUT EC, CS_MATERIAL M  " & _
                " , CS_MOTHER_COIL MC  " & _
                " WHERE EC.PROCESS_NO = @PROCESS_NO " & _
                " AND EC.PROCESS_TYPE = 8  " & _
                " AND EC.COIL_NO = MC.MAT_NO  " & _
                " AND MC.MAT_CODE *= M.MAT_CODE "
            ElseIf RdoProcessType.SelectedIndex = 5 Then
                ' Index 5 reads recuts with type 6. The mother coil is outer-joined, MILL_NO is
                ' shown as the heat number, and the spec comes from a subquery.
                comm.CommandText = _
                " SELECT RC.PROCESS_NO  " & _
                " , RC.PROCESS_TYPE, CONVERT(VARCHAR(10),RC.PROCESS_DATE,103) PROCESS_DATE  " & _
                " , RC.REF_NO  " & _
                " , RC.MILL_NO HEAT_NO, RC.INV_NO INV_NO  " & _
                " , NULL DO_NO, CONVERT(VARCHAR(10),NULL,103) DO_DATE  " & _
                " , RC.OLD_PACK OLD_PACK, NULL OLD_QTY, NULL OLD_WT, NULL OLD_GRADE  " & _
                " , NULL NEW_PACK, NULL NEW_QTY, NULL NEW_WT, NULL NEW_GRADE  " & _
                " , RC.COIL_NO, MC.MAT_CODE MAT_CODE, (SELECT M.MAT_SPEC FROM CS_MATERIAL M WHERE MC.MAT_CODE = M.MAT_CODE) MAT_SPEC  " & _
                " , NULL SIZE, RC.CUST_CODE, RC.REMARK  " & _
                " , RC.MC_CODE MC_CODE, MC.CONSIGN_FLAG CONSIGN_FLAG, NULL CUTSTOCK_FLAG  " & _
                " , RC.USER_ID, CONVERT(VARCHAR(30),RC.UPDATE_TIME,113) UPDATE_TIME  " & _
                " , RC.CANCEL_FLAG  " & _
                " FROM CS_RECUT RC, CS_MOTHER_COIL MC  " & _
                " WHERE RC.PROCESS_NO = @PROCESS_NO " & _
                " AND RC.PROCESS_TYPE = 6  " & _
                " AND RC.COIL_NO *= MC.MAT_NO "
            End If
            ' The typed number is trimmed before binding. If SelectedIndex matches none of 0 to 5,
            ' no branch has set CommandText, so ExecuteReader throws and the Catch shows the
            ' message.
            comm.Parameters.AddWithValue("@PROCESS_NO", TbxPROCESS_NO.Text.Trim)
            Dim dr As SqlClient.SqlDataReader
            dr = comm.ExecuteReader
            ' Only the first row is used. When there is no row, the controls stay as the caller's
            ' ClearControl left them.
            If (dr.Read) Then
                ' Overwrites the typed text with the stored number, so for example a trailing
                ' space the user typed is gone afterwards. SqlDataReader falls back to a
                ' case-insensitive name match, so the lower-case aliases in some queries still
                ' resolve here.
                TbxPROCESS_NO.Text = dr("PROCESS_NO").ToString
                ' Dates arrive as dd/mm/yyyy text from CONVERT style 103. A NULL column becomes
                ' DBNull, whose ToString is an empty string.
                TbxProcessDate.Text = dr("PROCESS_DATE").ToString
                TbxRefNo.Text = dr("REF_NO").ToString
                TbxHeatNo.Text = dr("HEAT_NO").ToString
                TbxInvNo.Text = dr("INV_NO").ToString
                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString
                TbxOldPack.Text = dr("OLD_PACK").ToString
                TbxNewPack.Text = dr("NEW_PACK").ToString
                TbxOldQty.Text = dr("OLD_QTY").ToString
                TbxNewQty.Text = dr("NEW_QTY").ToString
                TbxOldWt.Text = dr("OLD_WT").ToString
                TbxNewWt.Text = dr("NEW_WT").ToString
                TbxOldGrade.Text = dr("OLD_GRADE").ToString
                TbxNewGrade.Text = dr("NEW_GRADE").ToString
                TbxCoilNo.Text = dr("COIL_NO").ToString
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxSize.Text = dr("SIZE").ToString
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxRemark.Text = dr("REMARK").ToString
                TbxMCCode.Text = dr("MC_CODE").ToString
                ' A flag counts as set only when the column holds "*". Any other value, NULL
                ' included, leaves the box unchecked.
                ChkConsignFlag.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                ChkCutStockFlag.Checked = IIf(dr("CUTSTOCK_FLAG").ToString = "*", True, False)
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
            End If
        Catch ex As Exception
            ' Any failure is only reported. Controls filled before the error keep their values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' Close must come first because CheckLevel opens the same connection itself. Running
            ' it again can disable the box for the next lookup.
            CheckLevel()
        End Try
    End Sub
    Private Sub PF008_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes MainMenu1's entry for this form usable again once the form has closed.
        MainMenu1.NavPF008.Enabled = True
    End Sub
    ''' <summary>
    ''' If no CS_USER_LEVEL row matches the login level, or the query fails, the process number box
    ''' is disabled. It is only ever disabled here, never re-enabled.
    ''' </summary>
    Sub CheckLevel()
        Dim comm As SqlClient.SqlCommand = sqlconn.CreateCommand
        Dim sql As String
        ' The level is matched as text against CS_USER_LEVEL in a database named directly in the
        ' query.
        sql = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        comm.CommandText = sql
        ' Appending "" turns a Nothing login level into an empty string, so the parameter always
        ' gets a string value.
        comm.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel & "")
        Try
            sqlconn.Open()
            Dim dr As SqlClient.SqlDataReader = comm.ExecuteReader
            If dr.Read Then
                ' The READ column must hold exactly "*" for the process-number box to stay
                ' enabled.
                If Not dr("READ").ToString = "*" Then
                    TbxPROCESS_NO.Enabled = False
                End If
            Else
                TbxPROCESS_NO.Enabled = False
            End If
        Catch ex As Exception
            ' A failed permission query blocks lookups in the same way a missing permission does.
            TbxPROCESS_NO.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub PF008_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl receives sqlconn and before any
        ' query runs.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Starts the lookup on split packs, the table that index 0 of the radio list queries.
        TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_Splitted_Pack")
        Call ClearControl()
    End Sub
    ''' <summary>
    ''' The key argument is not used; the handler reads the box's Text instead.
    ''' </summary>
    Private Sub TbxPROCESS_NO_KeyChange(ByVal key As String) Handles TbxPROCESS_NO.KeyChange
        Call ClearControl()
        ' An empty or blank number leaves the form cleared and queries nothing.
        If TbxPROCESS_NO.Text.Trim = "" Then Exit Sub
        Call LoadDetail()
    End Sub
    ''' <summary>
    ''' Leaving the box repeats the same clear-and-load, so tabbing away reloads the record even if
    ''' KeyChange has already loaded it.
    ''' </summary>
    Private Sub TbxPROCESS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPROCESS_NO.Leave
        Call ClearControl()
        If TbxPROCESS_NO.Text.Trim = "" Then Exit Sub
        Call LoadDetail()
    End Sub
    Private Sub RdoProcessType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoProcessType.SelectedIndexChanged
        ' Each table name matches the table that LoadDetail reads for the same index, so the
        ' lookup offers numbers from the table that will be queried.
        If RdoProcessType.SelectedIndex = 0 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_Splitted_Pack")
        ElseIf RdoProcessType.SelectedIndex = 1 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_Claim")
        ElseIf RdoProcessType.SelectedIndex = 2 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_transfer")
        ElseIf RdoProcessType.SelectedIndex = 3 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_Scrap")
        ElseIf RdoProcessType.SelectedIndex = 4 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_External_Cut")
        ElseIf RdoProcessType.SelectedIndex = 5 Then
            TbxPROCESS_NO.InitControl(sqlconn, "PROCESS_NO", "CS_Recut")
        End If
        ' The number is cleared as well, so a number from the previously selected table is not
        ' looked up in the new one.
        Call ClearControl()
        TbxPROCESS_NO.Text = ""
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        TbxPROCESS_NO.Text = ""
        ' Returns focus to the box so the next number can be typed straight away.
        TbxPROCESS_NO.Focus()
    End Sub
End Class
