' Runs a single form for material transfers, where a user enters a process number, customer and
' pallet rows and saves them to SQL Server. Leaving the process box loads the header and items
' into DataTable1, and leaving the pallet box looks up one pallet into the detail editors. BtnAdd
' then copies the editors into a new grid row. Saving and cancelling go through stored procedures
' in one transaction, then reload the grid from the database. Every database method shares the
' form-level sqlconn, which each one opens and closes itself, so a caller must not leave it open.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class CSMT

    ' 1. Row validate สำหรับ Validate เมื่อจะมีการเพิ่มสินค้าลงใน DataGrid
    Private Function RowValidated() As Boolean
        ' The only check is that a pallet number is present. Spec, code, size, quantity and weight
        ' are not checked, so BtnAdd can add a row with empty detail fields.
        If TbxPalette.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            TbxPalette.Focus()
            Return False
        End If
        Return True
    End Function

    ' 2. Rearrange Item Sunction สำหรับการ Running No.
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ' 3. FindMaxItem Function สำหรับหา ItemNo. สูงสุด
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim r As DataRow
        Dim MaxItem As Integer = 0
        For Each r In DT.Rows
            If MaxItem < Val(r.Item(ItemColName)) Then
                MaxItem = Val(r.Item(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ' 4. Check Cust Code
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        ' The name and address boxes are blanked before the lookup so that a failed or empty
        ' lookup leaves no values from an earlier customer.
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        ' A code of only spaces is normalised to empty and no query runs.
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
        Else
            Try
                LoadCustCode()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ' 5. Load Cust Code
    Private Sub LoadCustCode()
        ' Closing first lets the following Open succeed even if a caller left the shared
        ' connection open.
        sqlconn.Close()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            Dim reader As SqlDataReader
            cmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                             " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "

            cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            reader = cmd.ExecuteReader()
            If reader.Read() Then
                TbxCustCode.Text = reader.Item("CUST_CODE").ToString()
                TbxCustName.Text = reader.Item("CUST_NAME").ToString()
                TbxAddress1.Text = reader.Item("ADDRESS1").ToString()
                TbxAddress2.Text = reader.Item("ADDRESS2").ToString()
            Else
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' 6.Load detail of PRODUCT FROM DATABASE 
    Private Sub LoadDetail(ByVal ProcessNo As String)
        ' The process number is written into the box first, and all the later queries read their
        ' parameter back from it.
        TbxProcessNo.Text = ProcessNo
        Try
            sqlconn.Close()
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            Dim reader As SqlDataReader

            If Not TbxProcessNo.Text.Trim = "" Then

                ' Style 103 makes SQL Server return the date as dd/mm/yyyy text. Because the
                ' header is inner-joined to its items, a process with no item rows returns nothing
                ' and is reported as not found.
                cmd.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , convert(varchar(30),T.PROCESS_DATE,103) process_date ," & _
                                  " T.CUST_CODE , T.REMARK , T.PO_NO, T.ORDER_NO, TI.ITEM," & _
                                  " TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT " & _
                                  " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                  " WHERE T.PROCESS_NO = TI.PROCESS_NO" & _
                                  " AND T.PROCESS_NO = @PROCESS_NO "

                cmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim())
                reader = cmd.ExecuteReader()
                If reader.Read() Then
                    ' A cancel flag of "*" is treated the same as a missing process.
                    If reader.Item("CANCEL_FLAG").ToString() <> "*" Then

                        TbxDate.Text = reader.Item("PROCESS_DATE").ToString()
                        TbxCustCode.Text = reader.Item("CUST_CODE").ToString()
                        tbxPoNo.Text = reader.Item("PO_NO").ToString()
                        tbxOrderNo.Text = reader.Item("ORDER_NO").ToString()
                        TbxRemark.Text = reader.Item("REMARK").ToString()
                        ' The reader must be closed before LoadCustCode reuses the shared
                        ' connection.
                        reader.Close()

                        ' LoadCustCode leaves the connection closed. SqlDataAdapter.Fill then
                        ' opens it and closes it again by itself.
                        LoadCustCode()

                        ' [4] Detail
                        Dim da As New SqlDataAdapter
                        da.SelectCommand = sqlconn.CreateCommand()
                        da.SelectCommand.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , T.PROCESS_DATE ," & _
                                                       " T.CUST_CODE , T.REMARK , TI.ITEM, TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT " & _
                                                       " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                                       " WHERE T.PROCESS_NO = TI.PROCESS_NO" & _
                                                       " AND T.PROCESS_NO = @PROCESS_NO "
                        da.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim())
                        ' Clearing the whole DataSet drops any rows added but not yet saved, so
                        ' the grid shows only what is in the database.
                        DataSet1.Clear()
                        da.Fill(DataTable1)

                        ' Item numbers are renumbered 1..n in fetched order, whatever was stored.
                        RearrangeItem(DataTable1, "ITEM")

                    Else
                        MsgBox("This [Process No.] not Found.")
                        Clearform()
                        TbxProcessNo.Focus()
                    End If
                Else
                    MsgBox("This [Process No.] not Found.")
                    Clearform()
                    TbxProcessNo.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    Private Sub CSMT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the NavCSMT entry on MainMenu1 when this form closes.
        MainMenu1.NavCSMT.Enabled = True
    End Sub

    ' CHECK PERMISSION
    Sub CheckLevel()
        Dim cmd As SqlCommand = sqlconn.CreateCommand()
        Dim CommandTex As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] " & _
                                    "WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = CommandTex
        cmd.Parameters.AddWithValue("@LEVEL", Convert.ToString(LoginLevel))

        Dim reader As SqlDataReader

        Try
            sqlconn.Open()
            reader = cmd.ExecuteReader()
            If reader.Read Then

                If reader.Item("READ").ToString <> "*" Then
                    TbxProcessNo.Enabled = False
                End If
                If reader.Item("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If reader.Item("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()

        End Try

    End Sub


    Private Sub CSMT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set here, before any handler opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        ' [ Report ]
        ReportViewerMini1.InitReport(New CSSMTF_Report)

        TbxDate.Text = THDateNow()
    End Sub

    '--- Add Data into Datagrid (new version- get data from Material no. ) ---

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim r, NewRow As DataRow

        If RowValidated() Then

            ' A pallet number already in the grid is rejected. The comparison is exact, so the
            ' same number is matched only if it is stored the same way.
            For Each r In DataTable1.Rows
                If r("MAT_NO") = TbxPalette.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Exit Sub
                End If
            Next

            Try
                ' Add Raw data to grid
                NewRow = Me.DataTable1.NewRow()
                ' The new row takes max item + 1, so it still gets a unique number when the
                ' existing numbers have gaps.
                NewRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                NewRow("MAT_NO") = TbxPalette.Text.Trim
                NewRow("MAT_CODE") = TbxMatCode.Text.Trim
                NewRow("MAT_SPEC") = TbxSpec.Text.Trim()
                NewRow("MAT_SIZE") = TbxSize.Text.Trim()
                NewRow("QTY") = TbxQty.Text.Trim()
                NewRow("WT") = TbxWt.Text.Trim()
                Me.DataTable1.Rows.Add(NewRow)


                ' The editors are emptied after a successful add, ready for the next pallet.
                ClearDetailGrid()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ' 7. Cancel the focused pallet of this process
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If TbxProcessNo.Text.Trim = "" Then TbxProcessNo.Focus() : Exit Sub
            If MsgBox("Do you want to Cancel Pallete no. ['" & GridView1.GetFocusedRowCellValue("MAT_NO").ToString & "' ]", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand
                    Dim tran As SqlTransaction
                    ' If ExecuteNonQuery throws, Commit is skipped. Closing the connection in
                    ' Finally then rolls back the uncommitted transaction.
                    tran = sqlconn.BeginTransaction()

                    cmd = sqlconn.CreateCommand()
                    cmd.Connection = sqlconn
                    cmd.Transaction = tran

                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "[CS_TRANFER_CANCEL]"

                    cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                    cmd.Parameters.AddWithValue("@P_PACK_NO", GridView1.GetFocusedRowCellValue("MAT_NO").ToString)
                    cmd.Parameters.AddWithValue("@P_CUTSTOCK", DBNull.Value)
                    cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    cmd.ExecuteNonQuery()

                    tran.Commit()
                    MsgBox("Data Cancel Completed.")

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                ' This reload runs whether or not the cancel succeeded. It replaces the grid with
                ' the database state, so any unsaved added rows are lost.
                LoadDetail(TbxProcessNo.Text)
                BtnAdd.Enabled = True
                BtnDel.Enabled = True
                RearrangeItem(DataTable1, "ITEM") ' RunningNo

            End If
        End If
    End Sub


    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ' An empty process number means a new transfer. The grid is cleared and every button is
        ' enabled, including Save.
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            DataSet1.Clear()
            BtnAdd.Enabled = True
            BtnDel.Enabled = True
            BtnSave.Enabled = True
        Else
            ' For an existing process, Save is left in whatever state it was in, so it stays
            ' disabled right after a save.
            LoadDetail(TbxProcessNo.Text.Trim) 'Load Detail
            BtnAdd.Enabled = True
            BtnDel.Enabled = True
        End If
    End Sub

    ' 8. Save Data 
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' An empty grid is refused, so a header is never saved without items.
        If DataTable1.Rows.Count > 0 Then

                Try
                    sqlconn.Open()
                    Dim tran As SqlTransaction
                    ' The header and all the detail rows share one transaction. A failure on any
                    ' row skips Commit, and closing the connection rolls everything back.
                    tran = sqlconn.BeginTransaction()

                    ' Insert header
                    Dim cmd1 As SqlCommand = sqlconn.CreateCommand()

                    cmd1.Connection = sqlconn
                    cmd1.Transaction = tran
                    cmd1.CommandType = CommandType.StoredProcedure
                    cmd1.CommandText = "[CS_TRANFER_HEADER]"

                    ' An empty process number is sent as DBNull. The procedure returns the number
                    ' to use in @P_OUT_PROCESS_NO.
                    cmd1.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                    cmd1.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))
                    cmd1.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text.Trim())
                    cmd1.Parameters.AddWithValue("@P_PO_NO", tbxPoNo.Text.Trim())
                    cmd1.Parameters.AddWithValue("@P_ORDER_NO", tbxOrderNo.Text.Trim())
                    cmd1.Parameters.AddWithValue("@P_REMARK", TbxRemark.Text.Trim())
                    cmd1.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                    cmd1.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
                    cmd1.Parameters.AddWithValue("@P_CUTSTOCK", DBNull.Value)
                    cmd1.Parameters.AddWithValue("@p_user_id", LoginUser)

                    cmd1.ExecuteNonQuery()
                    ' Retreive Process No. (If INSERT)
                    TbxProcessNo.Text = cmd1.Parameters("@P_OUT_PROCESS_NO").Value

                    '------------------------------------------------------------------------------------------
                    ' Insert detail
                    Dim cmd2 As SqlCommand = sqlconn.CreateCommand()
                    cmd2.Connection = sqlconn
                    cmd2.Transaction = tran
                    cmd2.CommandType = CommandType.StoredProcedure
                    cmd2.CommandText = "[CS_TRANFER_DETAIL]"

                    cmd2.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim())
                    cmd2.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))
                    ' The item-level parameters are created once without values, then filled again
                    ' for each row in the loop.
                    cmd2.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                    cmd2.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                    cmd2.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
                    cmd2.Parameters.Add("@P_SPEC", SqlDbType.VarChar)
                    cmd2.Parameters.Add("@P_SIZE", SqlDbType.VarChar)

                    cmd2.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                    cmd2.Parameters.Add("@P_WT", SqlDbType.VarChar)
                    cmd2.Parameters.AddWithValue("@P_CONTRACT_NO", DBNull.Value)
                    cmd2.Parameters.AddWithValue("@P_CUTSTOCK", DBNull.Value)
                    cmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)


                    Dim i As Integer
                    For i = 0 To DataTable1.Rows.Count - 1
                        ' Items are saved by row position and not by the grid's ITEM column.
                        ' Example: grid items 1 and 3 are saved as 1 and 2.
                        cmd2.Parameters("@P_ITEM").Value = (i + 1).ToString
                        cmd2.Parameters("@P_MAT_NO").Value = DataTable1.Rows(i).Item("MAT_NO")
                        cmd2.Parameters("@P_MAT_CODE").Value = DataTable1.Rows(i).Item("MAT_CODE")
                        cmd2.Parameters("@P_SPEC").Value = DataTable1.Rows(i).Item("MAT_SPEC")
                        cmd2.Parameters("@P_SIZE").Value = DataTable1.Rows(i).Item("MAT_SIZE")
                        cmd2.Parameters("@P_QTY").Value = DataTable1.Rows(i).Item("QTY")
                        cmd2.Parameters("@P_WT").Value = DataTable1.Rows(i).Item("WT")
                        cmd2.ExecuteNonQuery()
                    Next

                    tran.Commit()

                    ' Save stays off after success. TbxProcessNo_Leave does not turn it back on
                    ' for a loaded process, but clearing the form does.
                    BtnSave.Enabled = False

                    ' Reloads the saved transfer from the database so the grid matches what was
                    ' stored.
                    LoadDetail(TbxProcessNo.Text)

                    MsgBox("Data Save Completed.")

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
        Else
            ' Reached only when the grid has no rows, so the user is sent to the pallet box.
            MsgBox("Please Fill [Pallete No.] before Save.")
            TbxPalette.Focus()
        End If
    End Sub


    Private Sub ClearDetailGrid()
        TbxPalette.Text = ""
        TbxSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""

    End Sub

    ''' <summary>
    ''' Looks up the typed pallet in two places. It first checks finished goods that have no OUT_NO
    ''' and are not yet in any transfer item. If nothing is found there, it checks mother coils by
    ''' MAT_NO. A match fills the detail editors with the remaining quantity and weight.
    ''' </summary>
    Private Sub LoadDetailGrid()

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            Dim r As SqlDataReader
            '[CS_FINISH_GOODS]
            cmd.CommandText = "SELECT M.MAT_SPEC ,F.PACK_NO,F.OUT_FLAG , F.MAT_CODE , F.SIZE ,F.REMAIN_QTY ,F.REMAIN_WT " & _
                              "FROM CS_FINISH_GOODS F ,CS_MATERIAL M " & _
                              "WHERE F.MAT_CODE = M.MAT_CODE AND PACK_NO = @PROCESS_NO " & _
                              "AND OUT_NO IS NULL AND PACK_NO NOT IN (SELECT PACK_NO FROM CS_MAT_TRANFER_ITEM) "

            cmd.Parameters.AddWithValue("@PROCESS_NO", TbxPalette.Text.Trim)

            ' An OUT_FLAG of "*" on a finished-goods row is reported as not found. In that case
            ' the mother-coil search is not tried.
            r = cmd.ExecuteReader()
            If r.Read Then

                If r.Item("OUT_FLAG").ToString <> "*" Then
                    TbxPalette.Text = r.Item("PACK_NO").ToString()
                    TbxSpec.Text = r.Item("MAT_SPEC").ToString()
                    TbxMatCode.Text = r.Item("MAT_CODE").ToString()
                    TbxSize.Text = r.Item("SIZE").ToString()
                    TbxQty.Text = r.Item("REMAIN_QTY").ToString()
                    TbxWt.Text = r.Item("REMAIN_WT").ToString()

                Else
                    MsgBox("This Pallete No. Not Found")
                    ClearDetailGrid()
                    TbxPalette.Focus()
                End If

            Else
                ' The first reader must be closed before the same command and connection run the
                ' second query.
                r.Close()
                cmd.CommandText = "SELECT C.MAT_NO ,M.MAT_SPEC ,C.OUT_FLAG, C.MAT_CODE ,C.SIZE ," & _
                                  " C.P_REMAIN_QTY , C.P_REMAIN_WT, C.REMAIN_QTY, C.REMAIN_WT " & _
                                  "FROM CS_MOTHER_COIL C,CS_MATERIAL M " & _
                                  "WHERE C.MAT_CODE = M.MAT_CODE AND MAT_NO = @MAT_NO "
                ' The command still holds @PROCESS_NO from the first query. The new query only
                ' uses @MAT_NO.
                cmd.Parameters.AddWithValue("@MAT_NO", TbxPalette.Text.Trim)
                Dim r2 As SqlDataReader
                r2 = cmd.ExecuteReader

                If r2.Read Then
                    If r2.Item("OUT_FLAG").ToString <> "*" Then

                        TbxPalette.Text = r2.Item("MAT_NO").ToString()
                        TbxSpec.Text = r2.Item("MAT_SPEC").ToString()
                        TbxMatCode.Text = r2.Item("MAT_CODE").ToString()
                        TbxSize.Text = r2.Item("SIZE").ToString()
                        TbxQty.Text = r2.Item("REMAIN_QTY").ToString()
                        TbxWt.Text = r2.Item("REMAIN_WT").ToString()
                    Else
                        MsgBox("This Pallete No. Not Found")
                        ClearDetailGrid()
                        TbxPalette.Focus()
                        ' Exit Sub inside the Try still runs Finally, so the connection is closed.
                        Exit Sub
                    End If
                Else
                    MsgBox("This Pallete No. Not Found")
                    ClearDetailGrid()
                    TbxPalette.Focus()
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' On any error the editors are emptied, so a half-filled pallet cannot be added.
            ClearDetailGrid()
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' 9. Load TbxPalette_leave
    Private Sub TbxPalette_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPalette.Leave
        ' Leaving the box empty does not trigger a lookup.
        If TbxPalette.Text <> "" Then
            LoadDetailGrid()
        End If
    End Sub

    ' Click Grid
    Private Sub GridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        ' The click is acted on only when the grid holds focus and has rows. It copies the focused
        ' row into the detail editors, which lets a pallet be re-viewed or selected again.
        If (GridControl1.IsFocused) Then
            If DataTable1.Rows.Count() > 0 Then
                TbxPalette.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                TbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                TbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                TbxSize.Text = GridView1.GetFocusedRowCellValue("MAT_SIZE").ToString
                TbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                TbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString

            End If
        End If
    End Sub

    ' 10. Cancel_click
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TbxProcessNo.Text.Trim = "" Then TbxProcessNo.Focus() : Exit Sub
        Try
            sqlconn.Open()

            Dim tran As SqlTransaction
            tran = sqlconn.BeginTransaction()

            Dim cmd1 As SqlCommand = sqlconn.CreateCommand()

            cmd1.Connection = sqlconn
            cmd1.Transaction = tran

            cmd1.CommandType = CommandType.StoredProcedure
            cmd1.CommandText = "[CS_TRANFER_CANCEL]"

            cmd1.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
            cmd1.Parameters.AddWithValue("@P_CUTSTOCK", DBNull.Value)
            cmd1.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            cmd1.ExecuteNonQuery()

            tran.Commit()
            MsgBox("Data Cancel Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The form is reset whether the cancel succeeded or failed.
        TbxProcessNo.Text = ""
        DataSet1.Clear()
        BtnAdd.Enabled = True
        BtnDel.Enabled = True
        BtnSave.Enabled = True

        Clearform()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Clearform()
    End Sub

    ''' <summary>
    ''' Resets every header field, the detail editors and the grid, and sets the date back to
    ''' THDateNow. All three buttons are enabled again.
    ''' </summary>
    Private Sub Clearform()
        ClearDetailGrid()
        TbxProcessNo.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxCustCode.Text = ""
        tbxPoNo.Text = ""
        tbxOrderNo.Text = ""
        TbxCustName.Text = ""
        TbxRemark.Text = ""
        TbxDate.Text = THDateNow()
        BtnAdd.Enabled = True
        BtnDel.Enabled = True
        BtnSave.Enabled = True
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Passes the trimmed process number as the report's ProcessNo parameter. The wait cursor is
    ''' reset in Finally, so it is restored even when ViewReport throws.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("ProcessNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
