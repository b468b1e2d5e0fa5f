' A scrap-down entry form that keeps a working list of pallet and coil numbers in DataTable1,
' which the grid GridView2 displays. Leaving TbxProcessNo loads an existing list with LoadTable.
' Leaving TbxPackNo looks up one item with LoadDetail, and SimpleButton6 then appends it to the
' list. BtnSave writes a header and then one detail call per row inside a single transaction.
' SimpleButton4 cancels and removes the focused row. Every database step shares the one sqlconn,
' which each method opens and closes itself, so these methods must not overlap.
Imports System.Data.SqlClient
Public Class CSSD


    ''' <summary>
    ''' Checks only that the pack number box is non-empty. On failure it warns, moves focus back to
    ''' the box and returns False, so nothing is added.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxPackNo.Text = "" Then
            MsgBox("Please Fill [Pallet No.] before Add.")
            TbxPackNo.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Renumbers the item column 1..n in the current row order, so after deleting the middle row of
    ''' items 1, 2, 3 the remaining rows read 1, 2. It also replaces blank OD and ID values with
    ''' "0". Rows must not be in the Deleted state, because reading a deleted row's values throws.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
            Dim a As String
            a = DT.Rows(i).Item("SIZE").ToString

            ' A DBNull value converts to "" here, so database nulls and blank text both become
            ' "0".
            If DT.Rows(i).Item("OD").ToString = "" Then
                DT.Rows(i).Item("OD") = "0"
            End If

            If DT.Rows(i).Item("ID").ToString = "" Then
                DT.Rows(i).Item("ID") = "0"
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the largest value in the column as read by Val, or 0 for an empty table. Val gives 0
    ''' for non-numeric text. For example, items 1, 2, 5 return 5, and the next added row gets 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each Dr As DataRow In DT.Rows
            If MaxItem < Val(Dr.Item(ItemColName)) Then
                MaxItem = Val(Dr.Item(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Fills the detail boxes for the number in TbxPackNo. It first searches finished goods not yet
    ''' out (OUT_FLAG null) by PACK_NO, then mother coils by MAT_NO. Blank OD and ID are shown as
    ''' "0", matching RearrangeItem.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT FG.PACK_NO,FG.MAT_CODE,FG.SIZE,FG.OD,FG.ID,FG.REMARK,M.MAT_SPEC " & _
                                    "FROM CS_FINISH_GOODS FG,CS_MATERIAL M " & _
                                    "WHERE FG.OUT_FLAG is null AND FG.MAT_CODE = M.MAT_CODE AND FG.PACK_NO = @PACK_NO"
            sqlcmd.Parameters.AddWithValue("@PACK_NO", TbxPackNo.Text.Trim)

            Dim SqlDr As SqlDataReader = sqlcmd.ExecuteReader
            If SqlDr.Read Then
                TbxSpec.Text = SqlDr.Item("MAT_SPEC").ToString
                TbxMatCode.Text = SqlDr.Item("MAT_CODE").ToString
                TbxSize.Text = SqlDr.Item("SIZE").ToString
                TbxOd.Text = IIf(SqlDr.Item("OD").ToString = "", "0", SqlDr.Item("OD").ToString)
                TbxId.Text = IIf(SqlDr.Item("ID").ToString = "", "0", SqlDr.Item("ID").ToString)
                Tbxremark1.Text = SqlDr.Item("REMARK").ToString
            Else
                ' The first reader must be closed before the same command and connection can run
                ' another reader.
                SqlDr.Close()
                ' The same command is reused, so @PACK_NO stays attached alongside the new @MAT_NO
                ' parameter. Both carry the same trimmed text.
                sqlcmd.CommandText = " SELECT mc.out_flag , MC.MAT_NO ,MC.MAT_CODE ,MC.SIZE ,MC.OD ,MC.ID,MC.REMARK ,M.MAT_SPEC" &
                                    " FROM CS_MOTHER_COIL MC,CS_MATERIAL M  where(mc.OUT_FLAG Is null) AND mc.MAT_CODE = M.MAT_CODE AND MC.MAT_NO=@MAT_NO"
                sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxPackNo.Text.Trim)
                Dim SqlDr2 As SqlDataReader = sqlcmd.ExecuteReader

                If SqlDr2.Read Then
                    ' A coil whose OUT_FLAG is "*" is reported as not found, and the boxes keep
                    ' whatever they already held.
                    If SqlDr2.Item("OUT_FLAG").ToString <> "*" Then
                        TbxSpec.Text = SqlDr2.Item("MAT_SPEC").ToString
                        TbxMatCode.Text = SqlDr2.Item("MAT_CODE").ToString
                        TbxSize.Text = SqlDr2.Item("SIZE").ToString
                        TbxOd.Text = IIf(SqlDr2.Item("OD").ToString = "", "0", SqlDr2.Item("OD").ToString)
                        TbxId.Text = IIf(SqlDr2.Item("ID").ToString = "", "0", SqlDr2.Item("ID").ToString)
                        Tbxremark1.Text = SqlDr2.Item("REMARK").ToString
                    Else
                        MsgBox("This Pallete No. Not Found")
                        Exit Sub
                    End If
                Else
                    ' When neither table matches, every detail box is cleared, including the pack
                    ' number itself, so a stale item cannot be added.
                    MsgBox("This Pallete No. Not Found")
                    TbxId.Text = ""
                    TbxMatCode.Text = ""
                    TbxOd.Text = ""
                    TbxPackNo.Text = ""
                    Tbxremark1.Text = ""
                    TbxSize.Text = ""
                    TbxSpec.Text = ""
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here covers the success, not-found and error paths alike, including the
            ' early Exit Sub returns.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Loads every finished-goods pallet and mother-coil item whose OUT_NO equals the scrap-down
    ''' number in TbxProcessNo. The UNION of the two queries removes duplicate rows. The query text
    ''' comes from the text box.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String)
        Try

            sqlconn.Open()
            Dim SDdt As New System.Data.SqlClient.SqlDataAdapter
            SDdt.SelectCommand = sqlconn.CreateCommand
            SDdt.SelectCommand.CommandText = "select FG.PACK_NO,FG.MAT_CODE,FG.SIZE,FG.OD,FG.ID,FG.REMARK,M.MAT_SPEC " & _
                                                " FROM CS_FINISH_GOODS FG,CS_MATERIAL M,cs_scrap_down SD  " & _
                                                " where FG.MAT_CODE = M.MAT_CODE AND FG.OUT_NO = SD.SD_NO AND SD.SD_NO=@PACK_NO " & _
                                                " union " & _
                                                " select MI.MAT_NO PACK_NO,MC.MAT_CODE,MC.SIZE,MC.OD,MC.ID,MC.REMARK,M.MAT_SPEC " & _
                                                " FROM CS_MOTHER_COIL MC ,CS_MOTHER_COIL_ITEM MI,CS_MATERIAL M,cs_scrap_down SD  " & _
                                                " where MI.MAT_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND MI.OUT_NO = SD.SD_NO AND SD.SD_NO=@PACK_NO"
            SDdt.SelectCommand.Parameters.AddWithValue("@PACK_NO", TbxProcessNo.Text.Trim)
            ' Clearing the dataset empties DataTable1 first, so Fill replaces the list instead of
            ' appending to it.
            DataSet1.Clear()
            SDdt.Fill(DataTable1)
            ' Numbers the loaded rows 1..n, since the queries return no ITEM column.
            RearrangeItem(DataTable1, "ITEM")

            Dim CMD As SqlCommand = sqlconn.CreateCommand
            ' Style 103 formats the date as dd/mm/yyyy. Finding any out date means the process was
            ' already saved, so saving is switched off to prevent a second save.
            CMD.CommandText = "SELECT convert(varchar(30),OUT_DATE,103) OUT_DATE FROM CS_MOTHER_COIL_ITEM  WHERE OUT_NO = @PROCESS_NO " & _
                                " UNION SELECT convert(varchar(30),OUT_DATE,103) OUT_DATE FROM CS_FINISH_GOODS  WHERE OUT_NO = @PROCESS_NO "
            CMD.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
            Dim dr As SqlDataReader = CMD.ExecuteReader
            If dr.Read Then
                TbxDate.Text = dr("OUT_DATE").ToString
                BtnSave.Enabled = False
            End If
            ' Exit Sub skips the close after the Try block, so the connection is closed here
            ' first. ClearControl then resets the form, which also re-enables saving.
            If DataTable1.Rows.Count < 1 Then
                MsgBox("This Pallete No. Not Found.")
                sqlconn.Close()
                BtnSave.Enabled = True
                ClearControl()
                TbxProcessNo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sqlconn.Close()
    End Sub

    ''' <summary>
    ''' Re-enables the main menu entry for this form once it closes, so the form can be opened
    ''' again.
    ''' </summary>
    Private Sub CSSD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSD.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns the form to a new-entry state: empty boxes, today's date from THDateNow, an empty
    ''' list and saving enabled.
    ''' </summary>
    Private Sub ClearControl()
        TbxId.Text = ""
        TbxMatCode.Text = ""
        TbxOd.Text = ""
        TbxPackNo.Text = ""
        TbxProcessNo.Text = ""
        TbxRemark.Text = ""
        Tbxremark1.Text = ""
        TbxSize.Text = ""
        TbxSpec.Text = ""
        TbxDate.Text = THDateNow()
        DataSet1.Clear()
        BtnSave.Enabled = True


    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    ''' <summary>
    ''' Saves the list in one transaction. The header procedure returns the process number through
    ''' an output parameter. That number is written into TbxProcessNo and then passed to the detail
    ''' procedure once for each row.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' An empty list is never saved; the user is sent back to the pack number box instead.
        If DataTable1.Rows.Count > 0 Then

            Try
                sqlconn.Open()
                Dim SQLTrans As SqlTransaction = sqlconn.BeginTransaction

                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = SQLTrans
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_SCRAP_DOWN_HEADER]"
                sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                ' Blank text is sent as NULL. Otherwise the date text goes through ThDate2DBDate
                ' before it is passed.
                sqlcmd.Parameters.AddWithValue("@P_OUT_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))
                sqlcmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)

                sqlcmd.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                sqlcmd.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output

                sqlcmd.ExecuteNonQuery()
                ' The detail calls read the process number from this box, so this assignment must
                ' come before sqlcmd2 is built.
                TbxProcessNo.Text = sqlcmd.Parameters("@P_OUT_PROCESS_NO").Value

                Dim sqlcmd2 As SqlCommand
                sqlcmd2 = sqlconn.CreateCommand
                sqlcmd2.Connection = sqlconn
                sqlcmd2.Transaction = SQLTrans
                sqlcmd2.CommandType = CommandType.StoredProcedure
                sqlcmd2.CommandText = "[CS_SCRAP_DOWN_DETAIL]"

                sqlcmd2.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                sqlcmd2.Parameters.AddWithValue("@P_OUT_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))

                ' One parameter object is created once and given a new value per row, rather than
                ' adding parameters inside the loop.
                sqlcmd2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)

                sqlcmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                Dim Scount As Integer
                For Scount = 0 To DataTable1.Rows.Count - 1
                    sqlcmd2.Parameters("@P_PACK_NO").Value = DataTable1.Rows(Scount).Item("PACK_NO")
                    sqlcmd2.ExecuteNonQuery()
                Next

                ' Nothing is committed unless the header and every detail call succeed. On an
                ' exception the Finally close discards the uncommitted transaction.
                SQLTrans.Commit()
                MsgBox("Data Save Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            MsgBox("Please Fill [Pack No.] before Save.")
            TbxPackNo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Appends the item shown in the detail boxes as a new row. Its ITEM is one above the current
    ''' maximum.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click

        If RowValidated() = True Then
            For Each Dr As DataRow In DataTable1.Rows
                ' Rejects a pack number already in the list, compared as trimmed text.
                If Dr.Item("PACK_NO") = TbxPackNo.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Exit Sub
                End If
            Next
            Try
                Dim lvDr As DataRow = DataTable1.NewRow
                lvDr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                lvDr("PACK_NO") = TbxPackNo.Text.Trim
                lvDr("MAT_CODE") = TbxMatCode.Text.Trim
                lvDr("MAT_SPEC") = TbxSpec.Text.Trim
                lvDr("SIZE") = TbxSize.Text.Trim
                lvDr("OD") = TbxOd.Text.Trim
                lvDr("ID") = TbxId.Text.Trim
                lvDr("REMARK") = Tbxremark1.Text.Trim
                DataTable1.Rows.Add(lvDr)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Removes the focused row. When a process number exists, the cancel procedure runs first in
    ''' its own transaction. If that fails, the method exits and leaves the row in the list.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        ' InvalidRowHandle is the grid's invalid row handle, meaning no row has focus.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If GridView2.GetFocusedRowCellValue("PACK_NO").ToString <> "" Then

                ' Without a process number the row exists only in the local list, so the database
                ' is not touched.
                If TbxProcessNo.Text.Trim <> "" Then
                    Try
                        sqlconn.Open()
                        Dim SQLTrans As SqlTransaction = sqlconn.BeginTransaction
                        Dim sqlcmd As SqlCommand
                        sqlcmd = sqlconn.CreateCommand
                        sqlcmd.Connection = sqlconn
                        sqlcmd.Transaction = SQLTrans
                        sqlcmd.CommandType = CommandType.StoredProcedure
                        sqlcmd.CommandText = "[CS_SCRAP_DOWN_CANCEL]"
                        sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                        sqlcmd.Parameters.AddWithValue("@P_PACK_NO", GridView2.GetFocusedRowCellValue("PACK_NO").ToString)
                        sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)

                        sqlcmd.ExecuteNonQuery()

                        SQLTrans.Commit()
                        MsgBox("Data Save Completed.")
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    Finally
                        sqlconn.Close()
                    End Try
                End If
                ' The grid's row handle is mapped to a DataTable index, because grid order and
                ' table order can differ. AcceptChanges drops the deleted row before RearrangeItem
                ' reads the remaining rows.
                DataTable1.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle)).Delete()
                DataTable1.AcceptChanges()
                RearrangeItem(DataTable1, "ITEM")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaving the box with any text reloads the list for that process number.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        If TbxProcessNo.Text <> "" Then
            LoadTable(TbxProcessNo.Text)
        End If
    End Sub


    ''' <summary>
    ''' Leaving the box with a pack number fills the detail boxes through LoadDetail.
    ''' </summary>
    Private Sub TbxPackNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPackNo.Leave

        If TbxPackNo.Text = "" Then
            Exit Sub
        Else

            LoadDetail()
        End If



    End Sub

    ''' <summary>
    ''' Reads the permission row for LoginLevel; appending "" turns a Nothing level into an empty
    ''' string. Any flag other than "*" disables its control, and a missing ADD or EDIT flag
    ''' disables saving. If no row matches, nothing is disabled.
    ''' </summary>
    Sub CheckLevel()
        Dim SQLCmd As SqlCommand
        SQLCmd = sqlconn.CreateCommand
        Dim Str As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        SQLCmd.CommandText = Str
        SQLCmd.Parameters.AddWithValue("@LEVEL", LoginLevel & "")
        Try
            sqlconn.Open()
            Dim dr As SqlDataReader = SQLCmd.ExecuteReader
            If dr.Read Then
                If dr.Item("READ").ToString <> "*" Then
                    TbxProcessNo.Enabled = False
                End If
                If dr.Item("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr.Item("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr.Item("DELETE").ToString <> "*" Then
                    SimpleButton4.Enabled = False
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()

        End Try


    End Sub

    ''' <summary>
    ''' The connection string must be set here, before any other handler opens sqlconn.
    ''' </summary>
    Private Sub CSSD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxDate.Text = THDateNow()
        ReportViewerMini1.InitReport(New CSSDR_Report)


    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the detail boxes, but only when the grid has focus and the
    ''' list is not empty.
    ''' </summary>
    Private Sub GridControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.Click
        If GridControl2.IsFocused = True Then

            If Me.DataTable1.Rows.Count > 0 Then

                TbxPackNo.Text = Me.GridView2.GetFocusedRowCellValue("PACK_NO").ToString
                TbxMatCode.Text = Me.GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
                TbxSpec.Text = Me.GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
                TbxSize.Text = Me.GridView2.GetFocusedRowCellValue("SIZE").ToString
                TbxOd.Text = Me.GridView2.GetFocusedRowCellValue("OD").ToString
                TbxId.Text = Me.GridView2.GetFocusedRowCellValue("ID").ToString
                Tbxremark1.Text = Me.GridView2.GetFocusedRowCellValue("REMARK").ToString

            End If


        End If
    End Sub

    ''' <summary>
    ''' Shows the report for the current process number, passed as the report parameter InNo. The
    ''' Finally block restores the cursor whether viewing succeeds or fails.
    ''' </summary>
    Private Sub BtnView_Click(sender As Object, e As EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("InNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
