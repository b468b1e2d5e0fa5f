' D/O for truck charge, after its sibling CSP08 (same header, pack lines and CSP08_PROC001 save).
Public Class CSP08D

    ''' <summary>
    ''' Holds the in-memory pack lines for the grid. CSP08D_Load adds DataTable1 to it, and
    ''' GridControl1 is bound to it under the member name "Table1".
    ''' </summary>
    Friend WithEvents DataSet1 As New DataSet("NewDataSet")
    ''' <summary>
    ''' One row per pack on the D/O. All columns are added as untyped, so they hold strings. The
    ''' primary key on pack_no is what lets BtnAdd_Click refuse a duplicate pack.
    ''' </summary>
    Friend WithEvents DataTable1 As New DataTable("Table1")

    ''' <summary>
    ''' The number of pack slots the save procedure takes. BtnSave_Click always sends exactly this
    ''' many pack_no/wh_code parameter pairs, padding unused slots with DBNull.
    ''' </summary>
    Const MAXITEM = 12

    ''' <summary>
    ''' Resets every header and detail input and empties the grid. DataSet1.Clear removes the rows
    ''' but keeps DataTable1's columns and primary key. TbxDONo is left alone so TbxDONo_Leave can
    ''' clear and then reload by it.
    ''' </summary>
    Private Sub ClearTextbox()
        Me.TbxDODate.Text = ""
        Me.TbxContractNo.Text = ""
        Me.TbxOrderNo.Text = ""
        Me.TbxTerm.Text = ""
        Me.TbxDueDate.Text = ""
        Me.ChkConsigment.Checked = False

        Me.TbxCustCode.Text = ""
        Me.ChkCPO.Checked = False
        Me.TbxCustName.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""
        Me.TbxRemark.Text = ""

        Me.GTbxPackNo.Text = ""
        Me.GTbxPartCode.Text = ""
        Me.GTbxMC.Text = ""
        Me.GTbxMatSpec.Text = ""
        Me.GTbxSize.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""
        Me.GTbxWHCode.Text = ""

        Me.DataSet1.Clear()
    End Sub
    ''' <summary>
    ''' Scans all rows for the highest numeric value in the given column, using Val because the
    ''' columns hold strings. An empty table gives 0, so the first added item becomes 1. With items
    ''' "1" and "3" it returns 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0

        Dim DR As DataRow

        For Each DR In DT.Rows
            If MaxItem < Val(DR(ItemColName)) Then
                MaxItem = Val(DR(ItemColName))
            End If
        Next

        Return MaxItem
    End Function
    ''' <summary>
    ''' Renumbers the item column 1..n in the table's physical row order. After deleting the middle
    ''' of items 1, 2, 3, the remaining rows 1 and 3 become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim ia As Integer

        For ia = 0 To DT.Rows.Count - 1
            DT.Rows(ia).Item(ItemColName) = ia + 1
        Next

    End Sub
    ''' <summary>
    ''' Only the D/O date and customer code are required before the stored procedure is called. Each
    ''' failure shows a message and stops at the first missing field.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxDODate.Text.Trim = "" Then
            MsgBox("กรุณากรอก D/O Date ก่อนสั่งบันทึก")
            Return False
        End If
        If TbxCustCode.Text.Trim = "" Then
            MsgBox("กรุณากรอก Cust Code ก่อนสั่งบันทึก")
            Return False
        End If

        Return True

    End Function

    Private Sub CSP08D_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry back on when this form closes.
        MainMenu1.NavCSP08D.Enabled = True
    End Sub

    Private Sub CSP08D_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared sqlconn is opened and closed around every query in this form, so its
        ' connection string must be set before any handler runs.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Column names match the aliases in the item query in TbxDONo_Leave, so Fill maps straight
        ' into these columns.
        For Each c As String In New String() {"item", "pack_no", "part_code", "mc_code", "mat_spec", "size", "qty", "wt", "wh_code"}
            DataTable1.Columns.Add(c)
        Next
        ' With pack_no as key, Rows.Find in BtnAdd_Click can look a pack up directly.
        DataTable1.PrimaryKey = New DataColumn() {DataTable1.Columns("pack_no")}
        DataSet1.Tables.Add(DataTable1)
        GridControl1.DataSource = DataSet1
        GridControl1.DataMember = "Table1"

        ClearTextbox()
        Dim strCITYSQL As String = "select cust_code, cust_name " _
                        & "from cs_customer " _
                        & "where cancel_flag is null " _
                        & "and cust_code like '@_KEY%'"

        Dim strCITYBYCODE As String = "select cust_code, cust_name " _
                                      & "from cs_customer " _
                                      & "where cancel_flag is null " _
                                      & "and cust_code = @KEY"

        Dim mskCITYBYCODE As DevExpress.XtraEditors.Mask.MaskProperties = New DevExpress.XtraEditors.Mask.MaskProperties()

        ' Hands the connection, key column, the prefix-search query, the exact-match query and the
        ' mask to the customer code control.
        TbxCustCode.InitControl(sqlconn, "cust_code", strCITYSQL, strCITYBYCODE, mskCITYBYCODE, True)
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ' Clearing first means a blank or unknown D/O number leaves an empty form and an empty
        ' grid rather than the previous D/O's data.
        ClearTextbox()

        If TbxDONo.Text.Trim = "" Then
            Exit Sub
        End If

        Dim blnRead As Boolean = False
        Try
            sqlconn.Open()

            Dim cmd1 As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Reads only non-cancelled D/Os of do_type 1 joined to their customer. Dates come back
            ' as dd/mm/yyyy text (style 103), which is the form the date boxes display.
            cmd1.CommandText = " select d.do_flag, d.do_no " _
                                & "  , convert(varchar(30),d.do_date,103) do_date " _
                                & "  , d.contract_no, d.order_no " _
                                & "  , c.credit " _
                                & "  , convert(varchar(30),d.due_date,103) due_date " _
                                & "  , d.consign_flag " _
                                & "  , d.cust_code, c.cust_name, c.address1, c.address2 " _
                                & "  , CASE c.spc_twoline WHEN 'Y' THEN 6 ELSE 12 END numrecord " _
                                & "  , d.send_rem " _
                                & "  , CASE WHEN d.do_flag IS NULL and d.inv_flag IS NULL THEN 'ALLOW' ELSE 'DENY' END condition " _
                                & "  from CS_Do d, CS_Customer c " _
                                & "  where d.cust_code = c.cust_code " _
                                & "     and d.do_type = 1 " _
                                & "     and d.cancel_flag IS NULL " _
                                & "     and d.do_no = @do_no "
            cmd1.Parameters.AddWithValue("@do_no", TbxDONo.Text.Trim)

            Dim reader1 As SqlClient.SqlDataReader = cmd1.ExecuteReader
            If reader1.Read Then
                ' The D/O number is rewritten with the database's value.
                Me.TbxDONo.Text = reader1.Item("do_no").ToString
                Me.TbxDODate.Text = reader1.Item("do_date").ToString
                Me.TbxContractNo.Text = reader1.Item("contract_no").ToString
                Me.TbxOrderNo.Text = reader1.Item("order_no").ToString
                Me.TbxTerm.Text = reader1.Item("credit").ToString
                Me.TbxDueDate.Text = reader1.Item("due_date").ToString

                ' The flag is stored as "*" when set; any other value, including NULL, leaves the
                ' box unchecked.
                Me.ChkConsigment.Checked = IIf(reader1.Item("consign_flag").ToString = "*", True, False)

                Me.TbxCustCode.Text = reader1.Item("cust_code").ToString
                Me.TbxCustName.Text = reader1.Item("cust_name").ToString
                Me.TbxAddress1.Text = reader1.Item("address1").ToString
                Me.TbxAddress2.Text = reader1.Item("address2").ToString
                Me.TbxRemark.Text = reader1.Item("send_rem").ToString

                blnRead = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        ' Pack lines are loaded only when the header was found. This keeps the grid empty for an
        ' unknown D/O.
        If blnRead Then
            Try
                sqlconn.Open()
                Dim da1 As New SqlClient.SqlDataAdapter
                da1.SelectCommand = sqlconn.CreateCommand
                ' Lines come back in item order. The spec uses the finished good's new_spec when
                ' chgspec_flag is "*", otherwise the material's spec.
                da1.SelectCommand.CommandText = " select di.item, di.pack_no " _
                                            & "  , fg.part_code, fg.in_mc mc_code " _
                                            & "  , CASE fg.chgspec_flag WHEN '*' THEN fg.new_spec ELSE m.mat_spec END mat_spec " _
                                            & "  , di.size, di.do_qty qty, di.do_wt wt, fg.wh_code " _
                                            & "  from CS_DO_Item di, CS_Finish_Goods fg " _
                                            & "  , CS_Material m " _
                                            & "  where di.pack_no = fg.pack_no " _
                                            & "     and fg.mat_code = m.mat_code " _
                                            & "     and di.do_no = @do_no " _
                                            & "  order by di.item "
                da1.SelectCommand.Parameters.AddWithValue("@do_no", Me.TbxDONo.Text.Trim)

                Me.DataSet1.Clear()
                da1.Fill(Me.DataTable1)

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    Private Sub GTbxPackNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPackNo.Leave
        ' Every detail box except the pack number is blanked before the lookup. A failed lookup
        ' therefore leaves no stale values from an earlier pack.
        Me.GTbxPartCode.Text = ""
        Me.GTbxMC.Text = ""
        Me.GTbxMatSpec.Text = ""
        Me.GTbxSize.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""
        Me.GTbxWHCode.Text = ""

        If GTbxPackNo.Text = "" Then
            Exit Sub
        End If

        Dim blnRead As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' A pack qualifies only if it is stocked in and not cancelled or issued out, and not
            ' reserved by another D/O. A pack already on this D/O (out_no = @DO_NO) still matches,
            ' so it can be re-entered. Its consignment flag must match the checkbox: "*" when
            ' checked, otherwise NULL or empty. Spec and size switch to the new values when
            ' chgspec_flag is "*". Quantity and weight are the remaining amounts.
            cmd.CommandText = " select fg.pack_no " _
                            & "  , fg.part_code, fg.in_mc mc_code " _
                            & "  , CASE fg.chgspec_flag WHEN '*' THEN fg.new_spec ELSE (select m.mat_spec from CS_Material m where fg.mat_code = m.mat_code) END mat_spec " _
                            & "  , CASE fg.chgspec_flag WHEN '*' THEN fg.new_size ELSE fg.size END size " _
                            & "  , fg.remain_qty qty, fg.remain_wt wt, fg.wh_code " _
                            & "  from CS_Finish_Goods fg " _
                            & "  where fg.in_flag = '*' " _
                            & "     and fg.cancel_flag IS NULL " _
                            & "     and fg.out_mc IS NULL " _
                            & "     and fg.out_flag IS NULL " _
                            & "     and (out_no IS NULL OR out_no = @DO_NO) " _
                            & "     and fg.in_date < dateadd(day,1,convert(datetime,@DO_DATE,20)) " _
                            & "     and fg.pack_no = @PACK_NO " _
                            & "     and ISNULL(fg.consign_flag,'') = @CONSIGN_FLAG "
            cmd.Parameters.AddWithValue("@DO_NO", Me.TbxDONo.Text.Trim)
            ' The converted D/O date is parsed with style 20 and one day is added. The "<"
            ' therefore admits packs received at any time on the D/O date itself.
            cmd.Parameters.AddWithValue("@DO_DATE", ThDate2DBDate(Me.TbxDODate.Text.Trim))
            cmd.Parameters.AddWithValue("@PACK_NO", Me.GTbxPackNo.Text)
            cmd.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(Me.ChkConsigment.Checked, "*", ""))

            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            If reader.Read Then
                Me.GTbxPackNo.Text = reader.Item("pack_no").ToString
                Me.GTbxPartCode.Text = reader.Item("part_code").ToString
                Me.GTbxMC.Text = reader.Item("mc_code").ToString
                Me.GTbxMatSpec.Text = reader.Item("mat_spec").ToString
                Me.GTbxSize.Text = reader.Item("size").ToString
                Me.GTbxQty.Text = reader.Item("qty").ToString
                Me.GTbxWt.Text = reader.Item("wt").ToString
                Me.GTbxWHCode.Text = reader.Item("wh_code").ToString

                blnRead = True
            Else
                MsgBox("ไม่พบ Pack No. นี้")
                GTbxPackNo.Focus()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The customer P/O check runs only for a pack that passed the stock lookup and only while
        ' the CPO box is ticked.
        If blnRead And Me.ChkCPO.Checked Then
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' Counts non-cancelled P/O lines for this customer and order number whose material
                ' matches the pack. The size is compared against new_size when chgspec_flag is
                ' "*", otherwise against size.
                cmd.CommandText = " select count(*) ncount " _
                                & " from cs_customer_po cpo, cs_finish_goods fg " _
                                & "  where cpo.cancel_flag is null " _
                                & "  and cpo.cust_code = @CUST_CODE" _
                                & "  and cpo.cpo_no = @ORDER_NO" _
                                & "  and cpo.mat_code = fg.mat_code " _
                                & "  and cpo.size = CASE WHEN FG.CHGSPEC_FLAG = '*' THEN FG.NEW_SIZE ELSE FG.SIZE END " _
                                & "  and fg.pack_no = @PACK_NO "
                cmd.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text)
                cmd.Parameters.AddWithValue("@ORDER_NO", Me.TbxOrderNo.Text)
                cmd.Parameters.AddWithValue("@PACK_NO", Me.GTbxPackNo.Text)

                Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

                ' No row or a zero count both reject the pack.
                If Not (reader.Read AndAlso CInt(reader.Item("ncount")) > 0) Then
                    Me.GTbxPartCode.Text = ""
                    Me.GTbxMC.Text = ""
                    Me.GTbxMatSpec.Text = ""
                    Me.GTbxSize.Text = ""
                    Me.GTbxQty.Text = ""
                    Me.GTbxWt.Text = ""
                    ' Clearing the WH code as well makes BtnAdd_Click refuse the pack until it is
                    ' re-entered and passes both checks.
                    Me.GTbxWHCode.Text = ""

                    MsgBox("PACKING นี้ มีขนาดไม่ตรงกับใน Customer P/O ของลูกค้า")
                    GTbxPackNo.Focus()

                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    Private Sub GTbxWHCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxWHCode.Leave
        If GTbxWHCode.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Accepts only a non-cancelled warehouse code.
            cmd.CommandText = " select wh_code, wh_name " _
                            & "from CS_Warehouse_Code " _
                            & "where wh_code = @WH_CODE " _
                            & "and cancel_flag IS NULL"
            cmd.Parameters.AddWithValue("@WH_CODE", Me.GTbxWHCode.Text.Trim)

            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            If reader.Read Then
                ' On a match the box is rewritten with the stored code.
                Me.GTbxWHCode.Text = reader.Item("wh_code").ToString
            Else
                MsgBox("ไม่พบ WH-Code นี้")
                GTbxWHCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        ' A pack number and WH code must both be present before a line is added.
        If Me.GTbxPackNo.Text.Trim = "" Then
            MsgBox("กรุณากรอก Pack No. ก่อน")
            GTbxPackNo.Focus()
            Exit Sub
        End If
        If Me.GTbxWHCode.Text.Trim = "" Then
            MsgBox("กรุณากรอก WH-Code ก่อน")
            GTbxWHCode.Focus()
            Exit Sub
        End If

        ' Find searches the primary key, pack_no, so each pack can appear only once on the D/O.
        If Not DataTable1.Rows.Find(Me.GTbxPackNo.Text.Trim) Is Nothing Then
            MsgBox("มี Pack No. นี้แล้ว")
            GTbxPackNo.Focus()
            Exit Sub
        End If

        Try
            Dim dr1 As DataRow = DataTable1.NewRow
            ' The new item is one more than the current highest. With items 1 and 2 present the
            ' new row gets 3.
            dr1("item") = FindMaxItem(DataTable1, "item") + 1
            dr1("pack_no") = Me.GTbxPackNo.Text.Trim
            dr1("part_code") = Me.GTbxPartCode.Text.Trim
            dr1("mc_code") = Me.GTbxMC.Text.Trim
            dr1("mat_spec") = Me.GTbxMatSpec.Text.Trim
            dr1("size") = Me.GTbxSize.Text.Trim
            dr1("qty") = Me.GTbxQty.Text.Trim
            dr1("wt") = Me.GTbxWt.Text.Trim
            dr1("wh_code") = Me.GTbxWHCode.Text.Trim
            ' The row is added at the end, so after a load ordered by item the physical row order
            ' still matches item order.
            DataTable1.Rows.Add(dr1)

        Catch ex As Exception
            ' Catches any exception raised while building or adding the row and shows its message.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' A negative handle means no data row is focused, so nothing is deleted.
        If GridView1.FocusedRowHandle >= 0 Then
            ' The view handle is mapped to the underlying DataTable index, because the grid's
            ' display order can differ from the table's row order.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges physically removes the deleted row. Row indices and Rows.Count then
            ' shift before the renumbering below.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "item")
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearTextbox()
        ' ClearTextbox leaves the D/O number in place, so it is blanked here separately.
        Me.TbxDONo.Text = ""
        Me.TbxDONo.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Me.ValidatedSave Then

            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The save goes through the same stored procedure as CSP08. It receives the header
                ' fields plus a fixed set of numbered pack slots.
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "CSP08_PROC001"
                cmd.Parameters.AddWithValue("@p_do_no", Me.TbxDONo.Text.Trim)
                cmd.Parameters.AddWithValue("@p_do_date", ThDate2DBDate(Me.TbxDODate.Text.Trim))
                cmd.Parameters.AddWithValue("@p_contract_no", Me.TbxContractNo.Text.Trim)
                cmd.Parameters.AddWithValue("@p_order_no", Me.TbxOrderNo.Text.Trim)
                cmd.Parameters.AddWithValue("@p_due_date", ThDate2DBDate(Me.TbxDueDate.Text.Trim))
                ' The consignment flag is sent as "*" or as NULL, matching how TbxDONo_Leave reads
                ' it back.
                cmd.Parameters.AddWithValue("@p_consign_flag", IIf(Me.ChkConsigment.Checked, "*", DBNull.Value))
                cmd.Parameters.AddWithValue("@p_cust_code", Me.TbxCustCode.Text.Trim)
                cmd.Parameters.AddWithValue("@p_send_rem", Me.TbxRemark.Text.Trim)

                Dim intJ As Integer
                ' Rows fill the slots in physical row order, with suffixes formatted "00". With
                ' three rows, @p_pack_no_01 to _03 carry values.
                For intJ = 0 To DataTable1.Rows.Count - 1
                    cmd.Parameters.AddWithValue("@p_pack_no_" & (intJ + 1).ToString("00"), DataTable1.Rows(intJ)("pack_no").ToString)
                    cmd.Parameters.AddWithValue("@p_wh_code_" & (intJ + 1).ToString("00"), DataTable1.Rows(intJ)("wh_code").ToString)
                Next
                ' The remaining slots up to MAXITEM are sent as NULL. With three rows, that covers
                ' slots 04 to 12.
                For intJ = DataTable1.Rows.Count To MAXITEM - 1
                    cmd.Parameters.AddWithValue("@p_pack_no_" & (intJ + 1).ToString("00"), DBNull.Value)
                    cmd.Parameters.AddWithValue("@p_wh_code_" & (intJ + 1).ToString("00"), DBNull.Value)
                Next

                ' LoginUser is passed as the procedure's user id.
                cmd.Parameters.AddWithValue("@p_user_id", LoginUser)

                cmd.ExecuteNonQuery()
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Looks up a non-cancelled customer by exact code to fill in the name and address.
            cmd.CommandText = " select cust_code, cust_name, address1, address2 " _
                                & "from dbo.CS_CUSTOMER " _
                                & "where cust_code = @CUST_CODE " _
                                & "and cancel_flag is null"
            cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

            If reader.Read Then
                Me.TbxCustName.Text = reader.Item("cust_name").ToString
                Me.TbxAddress1.Text = reader.Item("address1").ToString
                Me.TbxAddress2.Text = reader.Item("address2").ToString
            Else
                ' An unknown code blanks the name and address but keeps the typed code.
                ' ValidatedSave only checks that the code is non-empty.
                Me.TbxCustName.Text = ""
                Me.TbxAddress1.Text = ""
                Me.TbxAddress2.Text = ""

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
