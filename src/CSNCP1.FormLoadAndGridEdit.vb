' Backs an entry form for CS_NCP_HEADER records and edits a grid of related goods. On load it
' wires the header lookups and fills three drop-downs from CS_LOV_MASTER. Edits in GridView1 then
' cascade: an order sheet loads its job numbers, a job loads its pack numbers, and a pack copies
' its coil, heat, maker and material details into the row. A click on the grid copies the focused
' row into the detail editors below it. Every handler shares the single sqlconn and closes it in a
' Finally block, because the next handler's Open fails on a connection that is already open.
Imports System.Data.SqlClient
Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once as the form opens. The connection string is set first because the lookup controls
    ''' receive sqlconn and every later block opens it. The three drop-down loads then run in turn,
    ''' each opening and closing the connection itself.
    ''' </summary>
    Private Sub CSNCP1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ' Formatting with the en-US culture gives a Gregorian dd/MM/yyyy string with a zero-padded
        ' day and month, whatever the machine's culture. A Thai-culture default, for example,
        ' would produce a Buddhist-calendar year.
        TbxInputDate.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))

        ' The first query holds @_KEY inside a quoted LIKE pattern, so it can only be filled in as
        ' text, giving a prefix search. The second uses @KEY as a bare value for an exact match on
        ' NCP_NO.
        TbxNCPNO.InitControl(sqlconn, "NCP_NO", _
            "select NCP_NO from CS_NCP_HEADER where NCP_NO like '@_KEY%'", _
            "select NCP_NO from CS_NCP_HEADER where NCP_NO = @KEY", New DevExpress.XtraEditors.Mask.MaskProperties(), True)

        ' Both customer queries skip rows whose cancel_flag is set, so a cancelled customer can
        ' neither be suggested nor matched. They return the name alongside the code.
        TbxCustCode.InitControl(sqlconn, "cust_code", _
           "select cust_code, cust_name from cs_customer where cancel_flag is null and cust_code like '@_KEY%'", _
           "select cust_code, cust_name from cs_customer where cancel_flag is null and cust_code = @KEY", _
           New DevExpress.XtraEditors.Mask.MaskProperties(), True)


        ReportViewerMini1.InitReport(New CSRM47_Report)


        ' Images placed in ImageBox1 are held to at most 640 by 480 and kept in JPEG format.
        ImageBox1.LimitImageSize = New Size(640, 480)
        ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg

        CHECK_CLOSE_USER()

        ' This block and the two after it differ only in subtype and target combo. Each shows only
        ' active entries (status 'Y') ordered by ITEM, and only ITEM_VALUE goes into the list.
        Try
            Me.sqlconn.Open()
            Dim com As SqlCommand = sqlconn.CreateCommand
            com.CommandText = " select ITEM_VALUE, ITEM_DESC from CS_LOV_MASTER " & _
                              " where TYPE = 'NCP' and subtype = 'INCHARGE' and status = 'Y' order by ITEM "
            Dim dr As SqlDataReader = com.ExecuteReader
            CboCSIncharge.Properties.Items.Clear()
            Do While dr.Read()
                CboCSIncharge.Properties.Items.Add(dr("ITEM_VALUE").ToString)
            Loop
            ' The first entry becomes the default choice, so the list order from ORDER BY ITEM
            ' decides which value a new record starts with.
            CboCSIncharge.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closing here, even after an error, is what lets the next block's Open succeed.
            ' Closing the connection also ends the reader left open above.
            Me.sqlconn.Close()
        End Try

        Try
            Me.sqlconn.Open()
            Dim com As SqlCommand = sqlconn.CreateCommand
            com.CommandText = " select ITEM_VALUE, ITEM_DESC from CS_LOV_MASTER " & _
                              " where TYPE = 'NCP' and subtype = 'CAUSE_BY' and status = 'Y' order by ITEM "
            Dim dr As SqlDataReader = com.ExecuteReader
            CboCauseby.Properties.Items.Clear()
            Do While dr.Read()
                CboCauseby.Properties.Items.Add(dr("ITEM_VALUE").ToString)
            Loop
            CboCauseby.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            Me.sqlconn.Close()
        End Try

        Try
            Me.sqlconn.Open()
            Dim com As SqlCommand = sqlconn.CreateCommand
            com.CommandText = " select ITEM_VALUE, ITEM_DESC from CS_LOV_MASTER " & _
                              " where TYPE = 'NCP' and subtype = 'PDINCHARGE' and status = 'Y' order by ITEM "
            Dim dr As SqlDataReader = com.ExecuteReader
            CboPDIncharge.Properties.Items.Clear()
            Do While dr.Read()
                CboPDIncharge.Properties.Items.Add(dr("ITEM_VALUE").ToString)
            Loop
            CboPDIncharge.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            Me.sqlconn.Close()
        End Try

        ClearTextbox()
        ClearGData()

    End Sub

    ''' <summary>
    ''' Fills the customer name as soon as the lookup reports a new key. The Leave handler below
    ''' repeats the same query, so a code typed without the lookup still gets its name. A blank code
    ''' exits early and leaves any earlier name in place. A code that matches no uncancelled
    ''' customer clears the name.
    ''' </summary>
    Private Sub TbxCustCode_KeyChange(ByVal key As String) Handles TbxCustCode.KeyChange


        If TbxCustCode.Text.Trim = "" Then Exit Sub


        Try
            Me.sqlconn.Open()
            Dim com As SqlCommand = sqlconn.CreateCommand
            com.CommandText = " select cust_code, cust_name from dbo.CS_CUSTOMER " & _
                       "where cust_code = @CUST_CODE and cancel_flag is null"
            com.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim dr As SqlDataReader = com.ExecuteReader
            If dr.Read Then
                TbxCustName.Text = dr("cust_name").ToString
            Else
                TbxCustName.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave

        If TbxCustCode.Text.Trim = "" Then Exit Sub


        Try
            Me.sqlconn.Open()
            Dim com As SqlCommand = sqlconn.CreateCommand
            com.CommandText = " select cust_code, cust_name from dbo.CS_CUSTOMER " & _
                       "where cust_code = @CUST_CODE and cancel_flag is null"
            com.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim dr As SqlDataReader = com.ExecuteReader
            If dr.Read Then
                TbxCustName.Text = dr("cust_name").ToString
            Else
                TbxCustName.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Drives the grid's cascade. The column that changed decides which query runs, and each level
    ''' requires the keys above it to be non-empty. The first two levels only refresh a pick list.
    ''' The third writes data into the row.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' When an order sheet is entered, RepJOBNO's list is rebuilt from that sheet's uncancelled
        ' jobs. convert(int,JOB_NO) sorts them by number, so 2 comes before 10 rather than after
        ' it as text would.
        If e.Column Is GridView1.Columns("ORDER_SHEET_NO") Then
            If Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "ORDER_SHEET_NO")) <> "" Then
                Dim selectedRow As DataRow = Nothing
                ' For row handle -999998 the row is taken straight from the view. Otherwise
                ' GetDataSourceRowIndex turns the view handle into a DataTable1 index, which
                ' differs from the handle once the grid is sorted or filtered.
                If e.RowHandle = -999998 Then
                    selectedRow = GridView1.GetDataRow(e.RowHandle)
                Else
                    selectedRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
                End If

                Try
                    Me.sqlconn.Open()
                    Dim sqlsa As New SqlDataAdapter
                    sqlsa.SelectCommand = sqlconn.CreateCommand
                    sqlsa.SelectCommand.CommandText = "SELECT JOB_NO FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL ORDER BY convert(int,JOB_NO) "
                    sqlsa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", selectedRow("ORDER_SHEET_NO").ToString)
                    Dim dt As New DataTable
                    sqlsa.Fill(dt)

                    RepJOBNO.DataSource = dt
                    RepJOBNO.DisplayMember = "JOB_NO"
                    RepJOBNO.ValueMember = "JOB_NO"
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Me.sqlconn.Close()
                End Try
            End If
        End If


        ' Changing the job rebuilds RepPACKNO with the packs in CS_FINISH_GOODS for that order
        ' sheet and job. It is skipped unless both keys are filled.
        If e.Column Is GridView1.Columns("JOB_NO") Then

            If Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "JOB_NO")) <> "" And Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "ORDER_SHEET_NO")) <> "" Then
                Dim selectedRow As DataRow = Nothing
                If e.RowHandle = -999998 Then
                    selectedRow = GridView1.GetDataRow(e.RowHandle)
                Else
                    selectedRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
                End If

                Try
                    Me.sqlconn.Open()
                    Dim sqlsa As New SqlDataAdapter
                    sqlsa.SelectCommand = sqlconn.CreateCommand
                    sqlsa.SelectCommand.CommandText = " SELECT F.PACK_NO " & vbNewLine & _
                               " FROM CS_FINISH_GOODS F " & vbNewLine & _
                               " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                               " AND JOB_NO = @JOB_NO ORDER BY F.PACK_NO "
                    sqlsa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", selectedRow("ORDER_SHEET_NO").ToString)
                    sqlsa.SelectCommand.Parameters.AddWithValue("@JOB_NO", selectedRow("JOB_NO").ToString)
                    Dim dt As New DataTable
                    sqlsa.Fill(dt)

                    RepPACKNO.DataSource = dt
                    RepPACKNO.DisplayMember = "PACK_NO"
                    RepPACKNO.ValueMember = "PACK_NO"
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Me.sqlconn.Close()
                End Try
            End If
        End If

        ' Once a pack is chosen, the finished-goods record is joined to CS_MOTHER_COIL through
        ' COIL_NO = MAT_NO and to CS_MATERIAL through MAT_CODE. This pulls the heat number, maker
        ' and material spec into the row.
        If e.Column Is GridView1.Columns("PACK_NO") Then

            If Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "PACK_NO")) <> "" And Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "ORDER_SHEET_NO")) <> "" And Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "JOB_NO")) <> "" Then
                Dim selectedRow As DataRow = Nothing
                If e.RowHandle = -999998 Then
                    selectedRow = GridView1.GetDataRow(e.RowHandle)
                Else
                    selectedRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
                End If

                Try
                    Me.sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT F.PACK_NO, F.COIL_NO, F.ORDER_NO, M.HEAT_NO, M.MAKER_CODE, F.MAT_CODE, S.MAT_SPEC, F.[SIZE] " & vbNewLine & _
                                " FROM CS_FINISH_GOODS F, CS_MOTHER_COIL M, CS_MATERIAL S " & vbNewLine & _
                                " WHERE F.COIL_NO = M.MAT_NO  " & vbNewLine & _
                                " AND F.MAT_CODE = S.MAT_CODE " & vbNewLine & _
                                " AND ORDER_SHEET_NO = @ORDER_SHEET_NO " & vbNewLine & _
                                " AND JOB_NO = @JOB_NO " & _
                                " AND F.PACK_NO = @PACK_NO "
                    cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", selectedRow("ORDER_SHEET_NO").ToString)
                    cmd.Parameters.AddWithValue("@JOB_NO", selectedRow("JOB_NO").ToString)
                    cmd.Parameters.AddWithValue("@PACK_NO", selectedRow("PACK_NO").ToString)
                    Dim reader As SqlDataReader = cmd.ExecuteReader
                    ' Eight columns are overwritten from the match. If no record matches all three
                    ' keys, the row keeps whatever values it already had.
                    If reader.Read = True Then
                        selectedRow("PACK_NO") = reader("PACK_NO").ToString
                        selectedRow("COIL_NO") = reader("COIL_NO").ToString
                        selectedRow("ORDER_NO") = reader("ORDER_NO").ToString
                        selectedRow("HEAT_NO") = reader("HEAT_NO").ToString
                        selectedRow("MAKER_CODE") = reader("MAKER_CODE").ToString
                        selectedRow("MAT_CODE") = reader("MAT_CODE").ToString
                        selectedRow("MAT_SPEC") = reader("MAT_SPEC").ToString
                        selectedRow("SIZE") = reader("SIZE").ToString
                    End If
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    Me.sqlconn.Close()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks a typed order sheet before the grid accepts it, and only when the focused column is
    ''' ORDER_SHEET_NO. An empty value passes so a row can be left blank. An unknown sheet fails
    ''' with an error text. A sheet is rejected as cancelled only when CANCEL_FLAG is exactly "*". A
    ''' database error also fails validation after showing the message.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn Is GridView1.Columns("ORDER_SHEET_NO") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If
            Try
                Me.sqlconn.Open()
                Dim cmd As SqlCommand = Me.sqlconn.CreateCommand

                ' Unlike the job query, this one does not filter on CANCEL_FLAG. That lets it tell
                ' a cancelled sheet apart from a missing one.
                cmd.CommandText = " SELECT ORDER_SHEET_NO, CANCEL_FLAG " & _
                                " FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO "
                cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", e.Value.ToString)
                Dim reader As SqlDataReader = cmd.ExecuteReader
                If reader.Read = True Then
                    If reader("CANCEL_FLAG").ToString = "*" Then
                        e.ErrorText = "ORDER SHEET นี้ได้ยกเลิกแล้ว"
                        e.Valid = False
                    Else
                        ' The value as stored in CS_ORDER_SHEET replaces the typed text. So if the
                        ' database comparison matches a key written differently, the grid still
                        ' keeps the stored form.
                        e.Value = reader("ORDER_SHEET_NO").ToString
                        e.Valid = True
                    End If
                Else
                    e.ErrorText = "ไม่มี ORDER SHEET นี้"
                    e.Valid = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                e.Valid = False
            Finally
                Me.sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs only when GridControl1 has focus. With at least one row in DataTable1 it loads the job
    ''' and pack lists for the focused row, copies that row's cells into the detail editors and
    ''' shows the update and delete buttons. With no rows it shows only the add button.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            Dim row As DataRow
            If Me.DataTable1.Rows.Count > 0 Then

                If GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString <> "" Then

                    Try
                        Me.sqlconn.Open()
                        Dim sqlsa As New SqlDataAdapter
                        sqlsa.SelectCommand = sqlconn.CreateCommand
                        sqlsa.SelectCommand.CommandText = "SELECT JOB_NO FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL ORDER BY convert(int,JOB_NO) "
                        sqlsa.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString)
                        Dim dt As New DataTable
                        sqlsa.Fill(dt)

                        ' A blank entry is inserted at position 0 so that a focused row whose
                        ' JOB_NO is empty still matches an item in GLueJobNo. It also lets the
                        ' user pick "no job".
                        row = dt.NewRow()
                        row("JOB_NO") = ""
                        dt.Rows.InsertAt(row, 0)

                        GLueJobNo.Properties.DataSource = dt
                        ' This relies on GLueJobNo already having at least one lookup column
                        ' defined. Here that first column is bound to JOB_NO.
                        GLueJobNo.Properties.Columns(0).FieldName = "JOB_NO"
                        GLueJobNo.Properties.DisplayMember = "JOB_NO"
                        GLueJobNo.Properties.ValueMember = "JOB_NO"
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        Me.sqlconn.Close()
                    End Try

                End If

                ' The pallet list needs both the order sheet and the job. When either is empty,
                ' GCboPalletNo keeps the items from the previous click.
                If GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString <> "" And GridView1.GetFocusedRowCellValue("JOB_NO").ToString <> "" Then

                    Try

                        Me.sqlconn.Open()
                        Dim cmd As SqlCommand = sqlconn.CreateCommand
                        cmd.CommandText = " SELECT F.PACK_NO " & vbNewLine & _
                                    " FROM CS_FINISH_GOODS F " & vbNewLine & _
                                    " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                    " AND JOB_NO = @JOB_NO ORDER BY F.PACK_NO "
                        cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString)
                        cmd.Parameters.AddWithValue("@JOB_NO", GridView1.GetFocusedRowCellValue("JOB_NO").ToString)
                        Dim dr As SqlDataReader = cmd.ExecuteReader
                        GCboPalletNo.Properties.Items.Clear()
                        Do While dr.Read()
                            GCboPalletNo.Properties.Items.Add(dr("PACK_NO").ToString)
                        Loop
                        dr.Close()

                    Catch ex As Exception
                        MsgBox(ex.Message)

                    Finally
                        Me.sqlconn.Close()
                    End Try
                End If

                GTbxITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                GtbxOSNO.Text = GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString
                ' EditValue is set after the job list is bound above, so the lookup can find the
                ' matching entry to display.
                GLueJobNo.EditValue = GridView1.GetFocusedRowCellValue("JOB_NO").ToString
                GCboPalletNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
                GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString
                GTbxMatNO.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GtbxOrderNo.Text = GridView1.GetFocusedRowCellValue("ORDER_NO").ToString
                GTbxHeatNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString
                GTbxMaker.Text = GridView1.GetFocusedRowCellValue("MAKER_CODE").ToString
                GtbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxQTY.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWT.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxDetail.Text = GridView1.GetFocusedRowCellValue("DETAIL").ToString
                CboStatus.Text = GridView1.GetFocusedRowCellValue("STATUS").ToString
                CboCauseby.Text = GridView1.GetFocusedRowCellValue("CAUSE_BY").ToString
                cboProblem.Text = GridView1.GetFocusedRowCellValue("PROBLEM").ToString
                ' A "*" in DETAIL_CLOSE_FLAG ticks the box. Any other value, including empty,
                ' clears it. The "True"/"False" string from IIf is converted to Boolean on
                ' assignment.
                ChkDetailCloseFlag.Checked = IIf(GridView1.GetFocusedRowCellValue("DETAIL_CLOSE_FLAG").ToString = "*", "True", "False")
                TbxDetailCloseDate.Text = GridView1.GetFocusedRowCellValue("DETAIL_CLOSE_DATE").ToString


                ' With a row selected, the form switches to edit mode: update and delete appear
                ' and add is hidden, until a click with no rows switches it back.
                BtnUpdateRow.Visible = True
                BtnAdd.Visible = False
                BtnDelete.Visible = True
            Else
                BtnUpdateRow.Visible = False
                BtnAdd.Visible = True
                BtnDelete.Visible = False
            End If
        End If
    End Sub

End Class
