' Keeps a transfer record made of a header and a grid of finished-goods lines. The header holds
' the process date, ref no, consign flag and remark; each line holds spec, mat code, size,
' customer, qty, weight and stock area. Lines are built in memory in DataTable1 through the entry
' fields and the Add, Update and Delete buttons, where the chosen spec fills the mat code list and
' the chosen mat code fills the size list. Leaving the process number field loads an existing
' header from CS_TRANSFER and its lines from CS_FINISH_GOODS. Save writes the header and then
' every line through two stored procedures in one transaction, then reloads the lines under the
' number that comes back. All database work goes through the one connection sqlconn, which each
' step opens and closes, so steps must not overlap.
Imports System.Data.SqlClient
Imports FenvoRix.Configuration
Imports FenvoRix.GlobalFunction
Imports FenvoRix.DateFunction
Public Class CSP03_2

    ''' <summary>
    ''' Resets the header and the entry fields, sets the date to the value from THDateNow, and
    ''' empties DataSet1. TbxPrecessNo is not touched, so TbxPrecessNo_Leave can still read the
    ''' number after calling this. BtnClear_Click empties it separately.
    ''' </summary>
    Private Sub ClearControl()
        TbxProcessDate.Text = THDateNow()
        TbxRefNo.Text = ""
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        GTbxSpec.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxCustomer.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxSTArea.Text = ""
        ' Clear empties the rows of every table in the data set but keeps their columns.
        DataSet1.Clear()
        ' With nothing loaded into the entry fields, there is no grid row to write back to, so the
        ' update button is hidden.
        BtnUpdateRow.Visible = False
    End Sub

    ''' <summary>
    ''' Returns the largest numeric value in the column, or 0 for an empty table. Val turns
    ''' non-numeric text into 0, so such rows never raise the result. Example: ITEM values 1, 3, 2
    ''' give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, _
                                   ByVal ItemColName As String) As Integer
        Dim RunNo As Integer = 0
        For Each Row As DataRow In DT.Rows
            If RunNo < Val(Row(ItemColName)) Then
                RunNo = CInt(Val(Row(ItemColName)))
            End If
        Next
        Return RunNo
    End Function

    ''' <summary>
    ''' Renumbers the column 1..n in the table's row order, closing gaps left by deletes. Example:
    ''' after item 2 of 1, 2, 3 is removed, the rows are numbered 1, 2. Setting a value on a row
    ''' still in the Deleted state throws, so callers must accept changes first.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For I As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = I + 1
        Next
    End Sub

    ''' <summary>
    ''' Checks the header in a fixed order. The first failure shows a message, moves focus to the
    ''' offending field and stops. Text is trimmed, so a field holding only spaces counts as empty.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxProcessDate.Text.Trim = "" Then
            MsgBox("Please Fill [Process Date] before Save.")
            TbxProcessDate.Focus()
            Return False
        End If

        If TbxRefNo.Text.Trim = "" Then
            MsgBox("Please Fill [Ref. No.] before Save.")
            TbxRefNo.Focus()
            Return False
        End If

        ' Save needs at least one line, because each line becomes one call to the detail
        ' procedure.
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill Data to Table before Save.")
            GTbxSpec.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills the Mat Code dropdown with every MAT_CODE whose MAT_SPEC equals the given spec. If the
    ''' query fails, the message is shown and the old items stay, because Clear only runs after the
    ''' reader opens.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_CODE, MAT_SPEC from CS_MATERIAL where MAT_SPEC = @MAT_SPEC"
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            GTbxMatCode.Properties.Items.Clear()
            While sqlDR.Read
                GTbxMatCode.Properties.Items.Add(sqlDR("MAT_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the shared connection also ends the open reader, so the next Open on sqlconn
            ' can succeed.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as GenMatCodeCbo, but fills the Size dropdown from CS_MAT_REF_SIZE for one mat
    ''' code.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select SIZE from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE"
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", MatCode)
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            GTbxSize.Properties.Items.Clear()
            While sqlDR.Read
                GTbxSize.Properties.Items.Add(sqlDR("SIZE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSP03_2_FormClosed(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                           Handles Me.FormClosed
        ' Turns the main menu entry for this screen back on when the form closes.
        My.Forms.MainMenu1.NavCSP03_2.Enabled = True
    End Sub

    Private Sub CSP03_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before InitControl or any query uses sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Each lookup box is given the shared connection, its key column, a prefix search query
        ' and an exact-match query. Both queries skip rows with cancel_flag set.
        GTbxSpec.InitControl(sqlconn, "MAT_SPEC", _
                             "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%' order by MAT_SPEC", _
                             "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY order by MAT_SPEC", _
                             New DevExpress.XtraEditors.Mask.MaskProperties, True)
        GTbxCustomer.InitControl(sqlconn, "CUST_CODE", _
                                 "select CUST_CODE from CS_CUSTOMER where cancel_flag is null and CUST_CODE like '@_KEY' + '%' order by CUST_CODE", _
                                 "select CUST_CODE from CS_CUSTOMER where cancel_flag is null and CUST_CODE = @KEY order by CUST_CODE", _
                                 New DevExpress.XtraEditors.Mask.MaskProperties, True)

        'Gen STArea
        Try
            ' The stock area list is loaded once per form load from the areas that are not
            ' cancelled, in area order. Unlike spec and mat code, it does not depend on any other
            ' field.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ST_AREA from CS_STOCK_AREA where CANCEL_FLAG is NULL order by ST_AREA"
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            GTbxSTArea.Properties.Items.Clear()
            While sqlDR.Read
                GTbxSTArea.Properties.Items.Add(sqlDR("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs last, so the form opens with today's date and an empty grid.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Checks all six line fields in screen order and focuses the first empty one. The text is
    ''' compared as typed, without trimming. Stock area is not required.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If GTbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxSpec.Focus()
            Return False
        End If

        If GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCode.Focus()
            Return False
        End If

        If GTbxSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxSize.Focus()
            Return False
        End If

        If GTbxCustomer.Text = "" Then
            MsgBox("Please Fill [Customer] before Add.")
            GTbxCustomer.Focus()
            Return False
        End If

        If GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        End If

        If GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Appends a line built from the entry fields to DataTable1.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If RowValidated() Then
            Try
                Dim newRow As DataRow = DataTable1.NewRow
                ' Using max + 1 instead of the row count keeps ITEM unique even if the numbers
                ' have gaps. Example: items 1, 2, 5 give a new item 6.
                newRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                newRow("MAT_SPEC") = GTbxSpec.Text.Trim
                newRow("MAT_CODE") = GTbxMatCode.Text.Trim
                newRow("SIZE") = GTbxSize.Text.Trim
                newRow("CUST_CODE") = GTbxCustomer.Text.Trim
                newRow("IN_QTY") = GTbxQty.Text.Trim
                newRow("IN_WT") = GTbxWt.Text.Trim
                ' Stock area is optional, so it goes through ParamText, unlike the other fields,
                ' which are stored as trimmed text.
                newRow("ST_AREA") = ParamText(GTbxSTArea.Text.Trim)
                DataTable1.Rows.Add(newRow)
                BtnUpdateRow.Visible = False
                GTbxSpec.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Removes the focused line and renumbers the rest. Because ITEM becomes the pack number suffix
    ''' at save, the later lines get new suffixes.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' InvalidRowHandle is the grid's invalid row handle, meaning no row is focused.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Grid row handles follow the grid's sorting, so GetDataSourceRowIndex maps the handle
            ' to the matching DataTable1 position.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges drops the deleted row from Rows, so RearrangeItem only sees live rows
            ' and its indexes match the remaining count.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only acts when the user has focus in the grid. It copies the focused line back into the
    ''' entry fields for editing.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxCustomer.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                ' Rebuilds the Mat Code and Size lists for the loaded values, so their dropdowns
                ' match the row just shown.
                GenMatCodeCbo(GTbxSpec.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same copy as GridView1_Click, but runs on row navigation. It checks the new handle rather
    ''' than the row count to decide whether there is a row to show.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxCustomer.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GenMatCodeCbo(GTbxSpec.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the entry fields back over the focused line in place. ITEM is left as is, so the line
    ''' keeps its position and number.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() AndAlso GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' The same handle-to-index mapping as in BtnDel_Click, so the edited DataTable1 row is
            ' the one shown focused.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("MAT_SPEC") = GTbxSpec.Text.Trim
                .Item("MAT_CODE") = GTbxMatCode.Text.Trim
                .Item("SIZE") = GTbxSize.Text.Trim
                .Item("CUST_CODE") = GTbxCustomer.Text.Trim
                .Item("IN_QTY") = GTbxQty.Text.Trim
                .Item("IN_WT") = GTbxWt.Text.Trim
                .Item("ST_AREA") = ParamText(GTbxSTArea.Text.Trim)
            End With
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving Spec always discards Mat Code, Size and both their lists, even when the spec text
    ''' did not change, because they depend on the spec. A spec made only of spaces is set to empty
    ''' and no lookup is run.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
        Else
            GenMatCodeCbo(GTbxSpec.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Leaving Mat Code always discards the chosen size and its list, then reloads the sizes when a
    ''' mat code is present.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
        Else
            GenSizeCbo(GTbxMatCode.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Loads an existing transfer by process number. ClearControl runs first, so any unsaved lines
    ''' are discarded whenever this field is left.
    ''' </summary>
    Private Sub TbxPrecessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TbxPrecessNo.Leave
        ClearControl()
        If TbxPrecessNo.Text.Trim = "" Then
            TbxPrecessNo.Text = ""
        Else
            Dim FoundData As Boolean = False
            Try
                'ดึงข้อมูล Header มาแสดงที่หน้าจอ เบื่องต้น
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                ' Style 103 formats the date as dd/mm/yyyy text for the date box.
                sqlcmd.CommandText = " select PROCESS_NO, convert(VARCHAR(10),PROCESS_DATE,103) PROCESS_DATE, REF_NO, " & _
                                     "CONSIGN_FLAG, REMARK, CANCEL_FLAG  " & _
                                     " from CS_TRANSFER " & _
                                     " where PROCESS_NO = @PROCESS_NO "
                sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxPrecessNo.Text.Trim)
                Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
                If sqlDR.Read Then
                    TbxPrecessNo.Text = sqlDR("PROCESS_NO").ToString
                    TbxProcessDate.Text = sqlDR("PROCESS_DATE").ToString
                    TbxRefNo.Text = sqlDR("REF_NO").ToString
                    ' The consign flag is stored as "*" for true; any other value, including null,
                    ' leaves the box unchecked.
                    ChkConsignFlag.Checked = IIf(sqlDR("CONSIGN_FLAG").ToString = "*", True, False)
                    TbxRemark.Text = sqlDR("REMARK").ToString
                    FoundData = True
                Else
                    MsgBox("This [Process No.] not Found.")
                    TbxPrecessNo.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Lines are loaded only after the header is found and the reader's connection has been
            ' closed. Fill opens and closes a closed connection by itself.
            If FoundData Then
                Try
                    Dim sqlda As New SqlDataAdapter
                    sqlda.SelectCommand = sqlconn.CreateCommand
                    ' Sorting by length first and then by text puts pack numbers in numeric order.
                    ' Example: a pack ending in -2 comes before one ending in -10.
                    sqlda.SelectCommand.CommandText = " select FG.PACK_NO, M.MAT_SPEC, FG.MAT_CODE, FG.SIZE, FG.CUST_CODE, " & _
                                                      "FG.IN_QTY, FG.IN_WT, FG.ST_AREA " & _
                                                      " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                                      " where FG.MAT_CODE = M.MAT_CODE " & _
                                                      "   and FG.IN_NO = @IN_NO " & _
                                                      " order by LEN(FG.PACK_NO), FG.PACK_NO"
                    sqlda.SelectCommand.Parameters.AddWithValue("@IN_NO", TbxPrecessNo.Text)
                    DataTable1.Clear()
                    sqlda.Fill(DataTable1)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' ITEM is not part of the query, so the loaded lines are numbered here, 1..n in
                ' pack order.
                RearrangeItem(DataTable1, "ITEM")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the header and all lines in one transaction, then reloads the saved lines.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Dim NewProcessNo As String
            Try
                sqlconn.Open()
                Dim sqlTrans As SqlTransaction
                ' Both commands are attached to this transaction. If anything throws before
                ' Commit, the catch shows the error and closing the connection rolls back the
                ' uncommitted work, so a failed save leaves no partial header or lines.
                sqlTrans = sqlconn.BeginTransaction

                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = sqlTrans
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CSP03_2_HEADER]"
                sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", ParamText(TbxPrecessNo.Text))
                sqlcmd.Parameters.AddWithValue("@p_process_date", ParamText(ThDate2DBDate(TbxProcessDate.Text)))
                sqlcmd.Parameters.AddWithValue("@p_ref_no", ParamText(TbxRefNo.Text))
                sqlcmd.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsignFlag.Checked, "*", DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@p_remark", ParamText(TbxRemark.Text))
                ' The header procedure returns the transfer number in this output parameter. The
                ' detail rows and the reload use this number, not the text in TbxPrecessNo.
                sqlcmd.Parameters.Add("@p_OUT_TRANSFER_NO", SqlDbType.VarChar, 255)
                sqlcmd.Parameters("@p_OUT_TRANSFER_NO").Direction = ParameterDirection.Output
                sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                sqlcmd.ExecuteNonQuery()
                NewProcessNo = CStr(sqlcmd.Parameters("@p_OUT_TRANSFER_NO").Value)

                Dim sqlcmd_DI As SqlCommand
                sqlcmd_DI = sqlconn.CreateCommand
                sqlcmd_DI.Connection = sqlconn
                sqlcmd_DI.Transaction = sqlTrans
                sqlcmd_DI.CommandType = CommandType.StoredProcedure
                sqlcmd_DI.CommandText = "[CSP03_2_DETAIL]"
                sqlcmd_DI.Parameters.AddWithValue("@p_process_NO", NewProcessNo)
                sqlcmd_DI.Parameters.AddWithValue("@P_PROCESS_DATE", ParamText(ThDate2DBDate(TbxProcessDate.Text)))
                sqlcmd_DI.Parameters.AddWithValue("@P_REF_NO", ParamText(TbxRefNo.Text))
                sqlcmd_DI.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsignFlag.Checked, "*", DBNull.Value))
                ' One detail command is reused: these parameters are added once without values and
                ' set again for each line in the loop below.
                sqlcmd_DI.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@p_size_T", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@p_size_W", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@p_size_L", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@P_WT", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.Add("@P_ST_AREA", SqlDbType.VarChar)
                sqlcmd_DI.Parameters.AddWithValue("@p_user_id", LoginUser)
                For Each Row As DataRow In DataTable1.Rows
                    ' The pack number is the returned number, a dash and the line's ITEM. Example:
                    ' number T001 and item 3 give T001-3.
                    sqlcmd_DI.Parameters("@P_PACK_NO").Value = NewProcessNo & "-" & Row("ITEM").ToString
                    sqlcmd_DI.Parameters("@P_MAT_CODE").Value = Row("MAT_CODE")
                    ' The single SIZE text is split by GetThick, GetWidth and GetLength into the
                    ' three size parameters the procedure takes.
                    sqlcmd_DI.Parameters("@p_size_T").Value = GetThick(Row("SIZE").ToString)
                    sqlcmd_DI.Parameters("@p_size_W").Value = GetWidth(Row("SIZE").ToString)
                    sqlcmd_DI.Parameters("@p_size_L").Value = GetLength(Row("SIZE").ToString)
                    sqlcmd_DI.Parameters("@P_CUST_CODE").Value = Row("CUST_CODE")
                    sqlcmd_DI.Parameters("@P_QTY").Value = Row("IN_QTY")
                    sqlcmd_DI.Parameters("@P_WT").Value = Row("IN_WT")
                    sqlcmd_DI.Parameters("@P_ST_AREA").Value = Row("ST_AREA")
                    sqlcmd_DI.ExecuteNonQuery()
                Next

                ' Commit runs only after every line has been written. The screen then shows the
                ' returned number.
                sqlTrans.Commit()
                TbxPrecessNo.Text = NewProcessNo
                MsgBox("Data Save Completed.")

                ' The reload runs on the still-open connection and has its own handler, so a
                ' reload failure does not hide that the save was committed.
                Try
                    Dim sqlda As New SqlDataAdapter
                    sqlda.SelectCommand = sqlconn.CreateCommand
                    sqlda.SelectCommand.CommandText = " select FG.PACK_NO, M.MAT_SPEC, FG.MAT_CODE, FG.SIZE, FG.CUST_CODE, " & _
                                                      "FG.IN_QTY, FG.IN_WT, FG.ST_AREA " & _
                                                      " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                                      " where FG.MAT_CODE = M.MAT_CODE " & _
                                                      "   and FG.IN_NO = @IN_NO " & _
                                                      " order by LEN(FG.PACK_NO), FG.PACK_NO"
                    sqlda.SelectCommand.Parameters.AddWithValue("@IN_NO", TbxPrecessNo.Text)
                    DataTable1.Clear()
                    sqlda.Fill(DataTable1)
                    ' The reloaded lines are numbered again 1..n in pack order.
                    RearrangeItem(DataTable1, "ITEM")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike ClearControl, this also empties the process number and returns focus to it, ready for
    ''' a new entry or lookup.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPrecessNo.Text = ""
        TbxPrecessNo.Focus()
    End Sub

End Class
