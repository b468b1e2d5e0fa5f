''' <summary>
''' Lets a user gather available finished-goods pallets that share spec, part code, material code,
''' size and consign flag into DataTable_PreProcess, split their summed quantity and weight into a
''' chosen number of new packs in DataTable_PostProcess, and save both sides through stored
''' procedures in one transaction. Rows reach the pre-process table either by Add, after a pallet
''' lookup when the pallet field is left, or all at once by Search. Set Pack builds the post-process
''' rows that Save requires, and Save also demands equal summary totals in both grids. A saved or
''' reloaded process number disables Save and enables Cancel, and ClearControl restores the opposite
''' state. Each database step uses the shared sqlconn and leaves it closed.
''' </summary>
Public Class CSPP
    ''' <summary>
    ''' Returns the largest numeric ITEM value, parsed with Val, or 0 for an empty table, so the
    ''' next row gets max + 1; for example, items 1, 3 and 2 give 3 and the new row gets 4.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim intMaxItem As Integer = 0
        For Each row As DataRow In DT.Rows
            If intMaxItem < Val(row(ItemColName)) Then intMaxItem = CInt(Val(row(ItemColName)))
        Next
        Return intMaxItem
    End Function
    ''' <summary>
    ''' Renumbers ITEM as 1..n in current row order, closing gaps after a delete and filling ITEM
    ''' for rows loaded by the SQL queries, which never select that column. Deleted rows must be
    ''' accepted first, because writing to a row still marked deleted throws.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Puts the form back into new-entry state: today's date from DateFunction.THDateNow, empty
    ''' entry fields, every table of DataSet1 emptied, Save on and Cancel off. TbxProcessNo is left
    ''' alone, so callers clear it themselves when needed.
    ''' </summary>
    Private Sub ClearControl()
        TbxProcessDate.Text = DateFunction.THDateNow
        Call ClearPreProcessTable()
        DataSet1.Clear()

        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub
    ''' <summary>
    ''' Empties only the pallet entry fields and the Subcon check; the rows already in the tables
    ''' are kept.
    ''' </summary>
    Private Sub ClearPreProcessTable()
        GTbxPalleteNo.Text = ""
        GTbxSpec.Text = ""
        GTbxPartCode.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxMatNo.Text = ""
        GChkSubcon.Checked = False
        GTbxQty.Text = ""
        GTbxWt.Text = ""
    End Sub
    ''' <summary>
    ''' Runs the checks in order and stops at the first failure with a message.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxProcessDate.Text.Trim = "" Then
            MsgBox("Plese fill [Process Date] before Save.")
            TbxProcessDate.Focus()
            Return False
        ElseIf DataTable_PreProcess.Rows.Count = 0 Then
            MsgBox("Please Add Item to Pre-Process Pack before Save.")
            Return False
        ElseIf DataTable_PostProcess.Rows.Count = 0 Then
            MsgBox("Please Add Item to Processed Pack before Save.")
            Return False
        ElseIf Val(GridView1.Columns("REMAIN_QTY").SummaryText.Replace(",", "")) <> Val(GridView2.Columns("REMAIN_QTY").SummaryText.Replace(",", "")) Then
            MsgBox("Summary Qty of Before and After Process must Equal.")
            Return False
        ElseIf Val(GridView1.Columns("REMAIN_WT").SummaryText.Replace(",", "")) <> Val(GridView2.Columns("REMAIN_WT").SummaryText.Replace(",", "")) Then
            MsgBox("Summary Wt of Before and After Process must Equal.")
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub CSPP_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the NavCSPP entry of MainMenu1 back on when this form closes.
        MainMenu1.NavCSPP.Enabled = True
    End Sub
    Private Sub CSPP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before InitControl, which receives this same
        ' connection.
        sqlconn.ConnectionString = GetSqlConnString()

        Dim StrSql As Object
        Dim StrSqlExact As Object
        Dim MaskProperties As Object

        ' Both lookup queries list at most 1000 pallets whose cancel and out fields are null,
        ' which is the same availability rule the later pallet queries use; the first matches by
        ' prefix and the second by exact number.
        StrSql = "select top 1000 PACK_NO from CS_FINISH_GOODS where cancel_flag is null and OUT_FLAG is null and OUT_NO is null and PACK_NO like '@_KEY' + '%' order by PACK_NO"
        StrSqlExact = "select top 1000 PACK_NO from CS_FINISH_GOODS where cancel_flag is null and OUT_FLAG is null and OUT_NO is null and PACK_NO = @KEY order by PACK_NO"
        MaskProperties = New DevExpress.XtraEditors.Mask.MaskProperties
        GTbxPalleteNo.InitControl(sqlconn, "PACK_NO", StrSql, StrSqlExact, MaskProperties, True)

        ' Customer codes become the ResCustomer choices. Each load block opens and closes the
        ' connection by itself, so a failure here shows a message and the stock-area load still
        ' runs.
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "select CUST_CODE, CUST_NAME from CS_CUSTOMER where CANCEL_FLAG is null order by CUST_CODE"
            Dim reader As SqlClient.SqlDataReader = sqlcomm.ExecuteReader

            While reader.Read
                ResCustomer.Items.Add(reader("CUST_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim reader As SqlClient.SqlDataReader = sqlcomm.ExecuteReader

            While reader.Read
                ResSTArea.Items.Add(reader("ST_AREA").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs last so the form starts in new-entry state after the lists are filled.
        Call ClearControl()
    End Sub
    ''' <summary>
    ''' Requires pallet, qty and wt text before an Add.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallet No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        ElseIf GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        ElseIf GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If

        ' Every later pallet must match the first row on spec, part code, mat code, size and
        ' consign flag, which keeps the table uniform; Set Pack relies on this when it copies
        ' those fields from row 0. Or evaluates every comparison rather than stopping at the first
        ' mismatch.
        If DataTable_PreProcess.Rows.Count > 0 Then
            Dim dr As DataRow = DataTable_PreProcess.Rows(0)
            If GTbxSpec.Text.Trim <> dr("MAT_SPEC").ToString Or _
               GTbxPartCode.Text.Trim <> dr("PART_CODE").ToString Or _
               GTbxMatCode.Text.Trim <> dr("MAT_CODE").ToString Or _
               GTbxSize.Text.Trim <> dr("SIZE").ToString Or _
               GChkSubcon.Checked <> dr("CONSIGN_FLAG") Then
                MsgBox("Please check [Spec][PartCode][MatCode][Size][SUBCON] that match to First Pallet No.")
                GTbxPalleteNo.Focus()
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If RowValidated() Then
            'check pallet no. duplicated!
            Dim dr As DataRow = DataTable_PreProcess.NewRow
            ' Find looks up the primary key with the trimmed pallet number, so the same pallet
            ' cannot be added twice. The entry fields are not cleared afterwards.
            If DataTable_PreProcess.Rows.Find(GTbxPalleteNo.Text.Trim) Is Nothing Then
                ' Numbering continues from the current highest ITEM, so the first row added to an
                ' empty table gets 1.
                dr("ITEM") = FindMaxItem(DataTable_PreProcess, "ITEM") + 1
                dr("PACK_NO") = ParamText(GTbxPalleteNo.Text.Trim)
                dr("MAT_SPEC") = ParamText(GTbxSpec.Text.Trim)
                dr("PART_CODE") = ParamText(GTbxPartCode.Text.Trim)
                dr("MAT_CODE") = ParamText(GTbxMatCode.Text.Trim)
                dr("SIZE") = ParamText(GTbxSize.Text.Trim)
                dr("MAT_NO") = ParamText(GTbxMatNo.Text.Trim)
                dr("CONSIGN_FLAG") = IIf(GChkSubcon.Checked = True, True, False)
                dr("REMAIN_QTY") = ParamText(GTbxQty.Text.Trim)
                dr("REMAIN_WT") = ParamText(GTbxWt.Text.Trim)

                DataTable_PreProcess.Rows.Add(dr)

                ' Focus returns to the pallet field, ready for the next pallet.
                GTbxPalleteNo.Focus()
            Else
                MsgBox("This Pallet No. was already added.")
            End If
        End If
    End Sub
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' Does nothing when no row has focus.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        Else
            ' The grid row handle is mapped to its data source index so that the right table row
            ' is removed even when the grid shows rows in another order. AcceptChanges removes the
            ' row physically before the renumbering.
            DataTable_PreProcess.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            DataTable_PreProcess.AcceptChanges()

            Call RearrangeItem(DataTable_PreProcess, "ITEM")
        End If
    End Sub
    ''' <summary>
    ''' Replaces the pre-process rows with every available pallet that matches the current spec,
    ''' part, mat, size and consign entries. The pallet field must be non-empty, but its value is
    ''' not used in the query. Fill opens and closes the connection itself.
    ''' </summary>
    Private Sub BtnSearchPallete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearchPallete.Click
        If GTbxPalleteNo.Text.Trim = "" Then Exit Sub
        Try
            Dim adsp As New SqlClient.SqlDataAdapter
            adsp.SelectCommand = sqlconn.CreateCommand
            adsp.SelectCommand.CommandText = _
                                " select FG.PACK_NO, M.MAT_SPEC, FG.PART_CODE, FG.MAT_CODE, FG.SIZE, FG.MAT_NO" & _
                                "    , case when FG.CONSIGN_FLAG = '*' then 'TRUE' else 'FALSE' end CONSIGN_FLAG, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                                " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                " where FG.MAT_CODE = M.MAT_CODE " & _
                                "   and FG.CANCEL_FLAG is null and FG.OUT_FLAG is null and FG.OUT_NO is null " & _
                                "   and M.MAT_SPEC = @MAT_SPEC " & _
                                "   and FG.PART_CODE = @PART_CODE " & _
                                "   AND FG.MAT_CODE = @MAT_CODE " & _
                                "   AND FG.SIZE = @SIZE " & _
                                "   AND isnull(FG.CONSIGN_FLAG, '') = isnull(@CONSIGN_FLAG, '') " & _
                                " order by FG.PACK_NO "
            adsp.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", ParamText(GTbxSpec.Text))
            adsp.SelectCommand.Parameters.AddWithValue("@PART_CODE", ParamText(GTbxPartCode.Text))
            adsp.SelectCommand.Parameters.AddWithValue("@MAT_CODE", ParamText(GTbxMatCode.Text))
            adsp.SelectCommand.Parameters.AddWithValue("@SIZE", ParamText(GTbxSize.Text))
            ' A checked box sends '*' and an unchecked one sends DBNull. Together with isnull(...,
            ' '') on both sides, unchecked then matches pallets whose flag is null or empty.
            adsp.SelectCommand.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(GChkSubcon.Checked = True, "*", DBNull.Value))

            ' The table is cleared first, so the query result replaces the rows instead of adding
            ' to them.
            DataTable_PreProcess.Clear()
            adsp.Fill(DataTable_PreProcess)

            Call RearrangeItem(DataTable_PreProcess, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving an empty pallet field just clears the entry fields. Otherwise the pallet is looked
    ''' up among the available pallets and the fields are filled from it, ready for Add.
    ''' </summary>
    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave
        If GTbxPalleteNo.Text.Trim = "" Then
            Call ClearPreProcessTable()
            Exit Sub
        End If
        'ReCheck Record
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select FG.PACK_NO, M.MAT_SPEC, FG.PART_CODE, FG.MAT_CODE, FG.SIZE, FG.MAT_NO, FG.CONSIGN_FLAG, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                                " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                " where FG.MAT_CODE = M.MAT_CODE " & _
                                "   and FG.CANCEL_FLAG is null and FG.OUT_FLAG is null and FG.OUT_NO is null " & _
                                "   and FG.PACK_NO = @PACK_NO "
            sqlcomm.Parameters.AddWithValue("@PACK_NO", GTbxPalleteNo.Text.Trim)
            Dim reader As SqlClient.SqlDataReader = sqlcomm.ExecuteReader

            ' Only the first matching row is used. A '*' consign flag ticks the Subcon box, and
            ' qty and wt come from the pallet's remaining amounts.
            If reader.Read Then
                'set value to Control
                GTbxPalleteNo.Text = reader("PACK_NO").ToString
                GTbxSpec.Text = reader("MAT_SPEC").ToString
                GTbxPartCode.Text = reader("PART_CODE").ToString
                GTbxMatCode.Text = reader("MAT_CODE").ToString
                GTbxSize.Text = reader("SIZE").ToString
                GTbxMatNo.Text = reader("MAT_NO").ToString
                GChkSubcon.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                GTbxQty.Text = reader("REMAIN_QTY").ToString
                GTbxWt.Text = reader("REMAIN_WT").ToString
            Else
                MsgBox("This [Pallet No.] not Found.")
                GTbxPalleteNo.Focus()
                ' Exit Sub inside Try still runs the Finally block, so the connection is closed on
                ' every path.
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Splits the pre-process totals evenly over SpnMergePack packs, which is expected to be at
    ''' least 1. Integer division gives every pack but the last the same qty, and the last pack
    ''' takes the remainder: qty 10 over 3 packs gives 3, 3 and 4. If there are more packs than
    ''' units, the earlier packs get 0; for example, qty 2 over 3 packs gives 0, 0 and 2.
    ''' </summary>
    Private Sub BtnSetPack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetPack.Click
        Dim pack_qty_per_row, pack_qty_last_row As Integer
        Dim pack_wt_temp As Decimal
        If DataTable_PreProcess.Rows.Count = 0 Then
            MsgBox("Please Add Pallet No. to Pre-Process Pack First.")
            Exit Sub
        End If

        ' Convert.ToInt32 rounds the summed qty to the nearest whole number.
        Dim sum_pack_qty As Integer = Convert.ToInt32(SummaryColumn(DataTable_PreProcess, "REMAIN_QTY"))
        Dim sum_pack_wt As Decimal = SummaryColumn(DataTable_PreProcess, "REMAIN_WT")

        ' Every new pack gets the same weight per unit. For example, 10 units weighing 25.000 give
        ' 2.5 per unit. A total qty of zero cannot be split, so the packs are not set.
        If sum_pack_qty = 0 Then
            MsgBox("Summary Qty of Pre-Process Pack must be more than 0.")
            Exit Sub
        End If
        pack_wt_temp = sum_pack_wt / sum_pack_qty
        pack_qty_per_row = sum_pack_qty \ SpnMergePack.EditValue
        pack_qty_last_row = sum_pack_qty - (pack_qty_per_row * (SpnMergePack.EditValue - 1))

        Dim pre_dr As DataRow
        Dim post_dr As DataRow
        Dim pack_wt_sum As Decimal = 0

        ' Old packs are cleared first so FindMaxItem restarts ITEM at 1.
        DataTable_PostProcess.Clear()
        For i As Integer = 1 To SpnMergePack.EditValue
            ' The descriptive fields come from row 0 because all the source rows share them,
            ' through RowValidated or the search filter. PACK_NO, CUST_CODE and ST_AREA are not
            ' set here; Save reads the last two and fills PACK_NO.
            pre_dr = DataTable_PreProcess.Rows(0)
            post_dr = DataTable_PostProcess.NewRow

            post_dr("ITEM") = FindMaxItem(DataTable_PostProcess, "ITEM") + 1
            post_dr("MAT_SPEC") = pre_dr("MAT_SPEC")
            post_dr("PART_CODE") = pre_dr("PART_CODE")
            post_dr("MAT_CODE") = pre_dr("MAT_CODE")
            post_dr("SIZE") = pre_dr("SIZE")
            post_dr("MAT_NO") = pre_dr("MAT_NO")
            post_dr("CONSIGN_FLAG") = pre_dr("CONSIGN_FLAG")

            post_dr("REMAIN_QTY") = IIf(i = SpnMergePack.EditValue, pack_qty_last_row, pack_qty_per_row)
            ' Each weight is rounded to 3 places on its own, and the last pack takes what is left
            ' of the source total, so the weights add up to that total. For example, 10.000 over 3
            ' packs of 1 unit gives 3.333, 3.333 and 3.334.
            If i = SpnMergePack.EditValue Then
                post_dr("REMAIN_WT") = sum_pack_wt - pack_wt_sum
            Else
                post_dr("REMAIN_WT") = Decimal.Round(New Decimal(Val(post_dr("REMAIN_QTY").ToString)) * pack_wt_temp, 3)
            End If
            ' This running total lets the last pack take exactly what remains; with 25.000 over
            ' 10, 10 units and 3 packs, the packs get 7.500, 7.500 and 10.000.
            pack_wt_sum += CDec(post_dr("REMAIN_WT"))

            DataTable_PostProcess.Rows.Add(post_dr)
        Next
    End Sub
    Private Sub BtnClearPack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearPack.Click
        DataTable_PostProcess.Clear()
    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then Exit Sub

        Try
            sqlconn.Open()

            ' Both procedures run in one transaction. If an exception skips Commit, closing the
            ' connection in Finally rolls the pending work back.
            Dim sqltran As SqlClient.SqlTransaction = sqlconn.BeginTransaction
            'cmd insert to pack header table
            Dim sqlcomm_header As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm_header.Connection = sqlconn
            sqlcomm_header.Transaction = sqltran
            sqlcomm_header.CommandType = CommandType.StoredProcedure
            sqlcomm_header.CommandText = "[CS_PACK_HEADER]"
            sqlcomm_header.Parameters.Add("@P_PROCESS_NO", SqlDbType.VarChar, 50)
            sqlcomm_header.Parameters.AddWithValue("@P_PROCESS_DATE", ThDate2DBDate(TbxProcessDate.Text.Trim))
            sqlcomm_header.Parameters.Add("@P_PALLET_NO", SqlDbType.VarChar, 50)
            sqlcomm_header.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcomm_header.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 50)
            sqlcomm_header.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
            'execute coomand
            Dim ReOpenNo As String = ""
            For Each dr As DataRow In DataTable_PreProcess.Rows
                ' The first call sends an empty process number. Each later call sends the number
                ' returned by the previous call, so every source pallet is recorded under the one
                ' process number that the first call creates.
                sqlcomm_header.Parameters("@P_PROCESS_NO").Value = ParamText(ReOpenNo)

                sqlcomm_header.Parameters("@P_PALLET_NO").Value = dr("PACK_NO")
                sqlcomm_header.ExecuteNonQuery()
                ReOpenNo = sqlcomm_header.Parameters("@P_OUT_PROCESS_NO").Value
            Next

            'cmd insert to pack detail table
            Dim sqlcomm_detail As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm_detail.Connection = sqlconn
            sqlcomm_detail.Transaction = sqltran
            sqlcomm_detail.CommandType = CommandType.StoredProcedure
            sqlcomm_detail.CommandText = "[CS_PACK_DETAIL]"
            ' The detail calls reuse that final process number and the date, and pass the first
            ' source pallet as @P_PACK_NO1.
            sqlcomm_detail.Parameters.AddWithValue("@P_PROCESS_NO", ReOpenNo)
            sqlcomm_detail.Parameters.AddWithValue("@P_PROCESS_DATE", ThDate2DBDate(TbxProcessDate.Text.Trim))
            sqlcomm_detail.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar, 50)
            sqlcomm_detail.Parameters.Add("@P_QTY", SqlDbType.Int)
            sqlcomm_detail.Parameters.Add("@P_WT", SqlDbType.VarChar, 50)
            sqlcomm_detail.Parameters.Add("@P_ST_AREA", SqlDbType.VarChar, 50)
            sqlcomm_detail.Parameters.AddWithValue("@P_PACK_NO1", DataTable_PreProcess.Rows(0)("PACK_NO").ToString)
            sqlcomm_detail.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcomm_detail.Parameters.Add("@P_OUT_PALLET_NO", SqlDbType.VarChar, 50)
            sqlcomm_detail.Parameters("@P_OUT_PALLET_NO").Direction = ParameterDirection.Output
            'execute coomand
            For Each dr As DataRow In DataTable_PostProcess.Rows
                ' Customer and stock area are read from each post-process row; this method does
                ' not set them.
                sqlcomm_detail.Parameters("@P_CUST_CODE").Value = ParamText(dr("CUST_CODE").ToString)
                sqlcomm_detail.Parameters("@P_QTY").Value = ParamText(dr("REMAIN_QTY").ToString)
                sqlcomm_detail.Parameters("@P_WT").Value = ParamText(dr("REMAIN_WT").ToString)
                sqlcomm_detail.Parameters("@P_ST_AREA").Value = ParamText(dr("ST_AREA").ToString)

                sqlcomm_detail.ExecuteNonQuery()

                ' The new pallet number returned by the procedure is written back into the row, so
                ' the grid shows it.
                dr("PACK_NO") = sqlcomm_detail.Parameters("@P_OUT_PALLET_NO").Value
            Next

            sqltran.Commit()

            ' The created process number is shown, and the buttons switch so the same data cannot
            ' be saved twice but can be cancelled.
            TbxProcessNo.Text = ReOpenNo
            MsgBox("Data Save Completed.")

            BtnSave.Enabled = False
            BtnCancel.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' After confirmation, cancels the process whose number is in TbxProcessNo through
        ' CS_PACK_CANCEL, then resets the form and empties the process number. A failure shows a
        ' message and leaves the form as it was.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            Try
                sqlconn.Open()

                Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CS_PACK_CANCEL]"
                sqlcomm.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                sqlcomm.ExecuteNonQuery()

                MsgBox("Data Cancelled.")
                Call ClearControl()
                TbxProcessNo.Text = ""
                TbxProcessNo.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Also clears the process number, which ClearControl leaves alone.
        Call ClearControl()
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()
    End Sub

    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ' The form is always reset first, so leaving the field reloads even an unchanged number.
        ' An empty number stops here in new-entry state.
        Call ClearControl()
        If TbxProcessNo.Text.Trim = "" Then
            Exit Sub
        End If
        'ReCheck Record
        Try
            sqlconn.Open()
            Dim adsp As New SqlClient.SqlDataAdapter
            'get header data
            adsp.SelectCommand = sqlconn.CreateCommand
            ' Source pallets are those whose OUT_NO equals the process number, without the
            ' availability filter, because they were consumed by this process.
            adsp.SelectCommand.CommandText = " select FG.PACK_NO, M.MAT_SPEC, FG.PART_CODE, FG.MAT_CODE, FG.SIZE, FG.MAT_NO" & _
                                "    , case when FG.CONSIGN_FLAG = '*' then 'TRUE' else 'FALSE' end CONSIGN_FLAG, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                                " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                "  where FG.MAT_CODE = M.MAT_CODE " & _
                                "   and FG.CANCEL_FLAG is null " & _
                                "   and FG.OUT_NO = @PROCESS_NO " & _
                                " order by FG.PACK_NO "
            adsp.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

            adsp.Fill(DataTable_PreProcess)
            Call RearrangeItem(DataTable_PreProcess, "ITEM")
            'get detail data
            If DataTable_PreProcess.Rows.Count > 0 Then
                ' The adapter is reused, so @PROCESS_NO stays attached. The created packs are the
                ' pallets whose IN_NO equals the process number, and style 103 formats IN_DATE as
                ' dd/mm/yyyy.
                adsp.SelectCommand.CommandText = " select FG.PACK_NO, M.MAT_SPEC, FG.PART_CODE, FG.MAT_CODE, FG.SIZE, FG.MAT_NO, convert(VARCHAR(10),FG.IN_DATE,103) IN_DATE" & _
                                    "    , case when FG.CONSIGN_FLAG = '*' then 'TRUE' else 'FALSE' end CONSIGN_FLAG, FG.REMAIN_QTY, FG.REMAIN_WT" & _
                                    "    , FG.CUST_CODE, FG.ST_AREA " & _
                                    " from CS_FINISH_GOODS FG, CS_MATERIAL M  " & _
                                    " where FG.MAT_CODE = M.MAT_CODE " & _
                                    "   and FG.CANCEL_FLAG is null " & _
                                    "   and FG.IN_NO = @PROCESS_NO " & _
                                    " order by FG.PACK_NO "
                adsp.Fill(DataTable_PostProcess)
                Call RearrangeItem(DataTable_PostProcess, "ITEM")
                'set process date
                TbxProcessDate.Text = DataTable_PostProcess.Rows(0)("IN_DATE").ToString

                ' A loaded process can only be cancelled, not saved again.
                BtnSave.Enabled = False
                BtnCancel.Enabled = True
            Else
                ' A number with no source pallets counts as not found.
                MsgBox("This [Process No.] not Found.")
                TbxProcessNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
