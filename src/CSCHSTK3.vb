' Builds and saves an outgoing-adjustment document. The document is a list of pallets or coils
' held in DataTable1 and shown in GridView2, written to the database under one process number.
' Leaving the pack box calls LoadDetail to fill the detail boxes, and SimpleButton6 copies those
' boxes into a new grid row. Leaving the process box calls LoadTable to reload a stored document's
' rows and date. All database work shares the form's sqlconn, which each method opens and closes
' itself. Save runs the header and then the detail procedures in one transaction, and
' SimpleButton4 removes a row.
Imports System.Data.SqlClient
Public Class CSCHSTK3
    ''' <summary>
    ''' Only the pallet number is required before a row is added; the other boxes may be blank and
    ''' are copied as they are.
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
    ''' Renumbers the item column 1, 2, 3... in current row order and puts "0" in blank OD and ID
    ''' cells, so rows numbered 1 to 4 that lose item 2 read 1, 2, 3. It reads every row, so deleted
    ''' rows must be accepted away before it runs.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For I As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(I)(ItemColName) = I + 1
            If DT.Rows(I)("OD").ToString = "" Then DT.Rows(I)("OD") = "0"
            If DT.Rows(I)("ID").ToString = "" Then DT.Rows(I)("ID") = "0"
        Next
    End Sub
    ''' <summary>
    ''' Returns the largest item number read through Val, so an empty table gives 0 and the next row
    ''' gets 1; with items 1, 2 and 5 it returns 5 and the new row gets 6, leaving a gap until
    ''' RearrangeItem runs.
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
    ''' Looks up the typed number first among finished goods with no OUT_FLAG, then among mother
    ''' coils with no OUT_FLAG, and fills the detail boxes from the first match; blank OD and ID
    ''' show as "0".
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand

            Cmd = sqlconn.CreateCommand

            Cmd.CommandText = "SELECT FG.PACK_NO,FG.MAT_CODE,FG.SIZE,FG.OD,FG.ID,FG.REMARK,M.MAT_SPEC FROM CS_FINISH_GOODS FG,CS_MATERIAL M " & _
            "WHERE FG.OUT_FLAG is null AND FG.MAT_CODE = M.MAT_CODE AND FG.PACK_NO = @PACK_NO"
            Cmd.Parameters.AddWithValue("@PACK_NO", TbxPackNo.Text.Trim)

            Dim DR As SqlClient.SqlDataReader
            DR = Cmd.ExecuteReader
            ' Only the first row read is used if the number matches several rows.
            If DR.Read Then
                TbxSpec.Text = DR("MAT_SPEC").ToString
                TbxMatCode.Text = DR("MAT_CODE").ToString
                TbxSize.Text = DR("SIZE").ToString
                TbxOd.Text = IIf(DR("OD").ToString = "", "0", DR("OD").ToString)
                TbxId.Text = IIf(DR("ID").ToString = "", "0", DR("ID").ToString)
                Tbxremark1.Text = DR("REMARK").ToString
            Else
                ' The first reader must be closed before the same connection can run the second
                ' query.
                DR.Close()
                Cmd.CommandText = " SELECT mc.out_flag , MC.MAT_NO ,MC.MAT_CODE ,MC.SIZE ,MC.OD ,MC.ID,MC.REMARK ,M.MAT_SPEC FROM CS_MOTHER_COIL MC,CS_MATERIAL M  " & _
                    "where(mc.OUT_FLAG Is null) AND mc.MAT_CODE = M.MAT_CODE AND MC.MAT_NO=@MAT_NO"
                ' The @PACK_NO parameter from the first query stays on the command; the second
                ' query just does not refer to it.
                Cmd.Parameters.AddWithValue("@MAT_NO", TbxPackNo.Text.Trim)
                Dim DR2 As SqlClient.SqlDataReader
                DR2 = Cmd.ExecuteReader
                If DR2.Read Then
                    If DR2("OUT_FLAG").ToString <> "*" Then
                        TbxSpec.Text = DR2("MAT_SPEC").ToString
                        TbxMatCode.Text = DR2("MAT_CODE").ToString
                        TbxSize.Text = DR2("SIZE").ToString
                        TbxOd.Text = IIf(DR2("OD").ToString = "", "0", DR2("OD").ToString)
                        TbxId.Text = IIf(DR2("ID").ToString = "", "0", DR2("ID").ToString)
                        Tbxremark1.Text = DR2("REMARK").ToString
                    Else
                        MsgBox("This Pallete No. Not Found")
                    End If
                Else
                    ' When neither table has the number, every detail box is cleared, including
                    ' the pallet number itself, so RowValidated will refuse to add a row from
                    ' stale values.
                    MsgBox("This Pallete No. Not Found")
                    TbxId.Text = ""
                    TbxMatCode.Text = ""
                    TbxOd.Text = ""
                    TbxPackNo.Text = ""
                    Tbxremark1.Text = ""
                    TbxSize.Text = ""
                    TbxSpec.Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, leaving sqlconn closed for the next handler.
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads an existing document from finished goods and mother coil items whose OUT_NO equals
    ''' the process box, then reads its out date.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String)
        Try
            sqlconn.Open()

            Dim Cmd As SqlClient.SqlCommand
            Dim Da As SqlClient.SqlDataAdapter
            Da = New SqlClient.SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            ' The second half of the union renames MAT_NO to PACK_NO so both kinds of stock fit
            ' the same grid columns; UNION also drops rows that are identical in every column.
            Da.SelectCommand.CommandText = "select FG.PACK_NO,FG.MAT_CODE,FG.SIZE,FG.OD,FG.ID,FG.REMARK,M.MAT_SPEC  " & _
                "FROM CS_FINISH_GOODS FG,CS_MATERIAL M  " & _
                "where FG.MAT_CODE = M.MAT_CODE AND FG.OUT_NO = @PACK_NO  " & _
                "union  " & _
                "select MI.MAT_NO PACK_NO,MC.MAT_CODE,MC.SIZE,MC.OD,MC.ID,MC.REMARK,M.MAT_SPEC  " & _
                "FROM CS_MOTHER_COIL MC ,CS_MOTHER_COIL_ITEM MI,CS_MATERIAL M   " & _
                "where MI.MAT_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND MI.OUT_NO = @PACK_NO"

            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO", TbxProcessNo.Text.Trim)
            ' Clearing the data set first makes the fill replace the grid instead of appending to
            ' the rows already shown.
            DataSet1.Clear()
            Da.Fill(DataTable1)
            RearrangeItem(DataTable1, "ITEM")

            Cmd = sqlconn.CreateCommand

            ' Style 103 formats the date as day/month/year text; when such a date is found, Save
            ' is disabled for this process number.
            Cmd.CommandText = "SELECT convert(varchar(30),OUT_DATE,103) OUT_DATE FROM CS_MOTHER_COIL_ITEM  WHERE OUT_NO = @PROCESS_NO " & _
                " UNION SELECT convert(varchar(30),OUT_DATE,103) OUT_DATE FROM CS_FINISH_GOODS  WHERE OUT_NO = @PROCESS_NO "

            Cmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
            Dim DR As SqlClient.SqlDataReader
            DR = Cmd.ExecuteReader
            If DR.Read Then
                TbxDate.Text = DR("OUT_DATE").ToString
                BtnSave.Enabled = False
            End If

            ' No rows means the number is unknown, so the form is reset, which also re-enables
            ' Save.
            If DataTable1.Rows.Count < 1 Then
                MsgBox("This Pallete No. Not Found.")
                ' The Return below skips the Close after the Try block, so the connection is
                ' closed here first.
                sqlconn.Close()
                Me.BtnSave.Enabled = True
                ClearControl()
                TbxProcessNo.Focus()
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sqlconn.Close()
    End Sub

    Private Sub CSSD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        MainMenu1.NavCSCHSTK3.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets every input, sets today's date through DateFunction, re-enables Save and empties the
    ''' grid, ready for a new document.
    ''' </summary>
    Private Sub ClearControl()
        BtnSave.Enabled = True
        TbxId.Text = ""
        TbxMatCode.Text = ""
        TbxOd.Text = ""
        TbxPackNo.Text = ""
        TbxProcessNo.Text = ""
        TbxRemark.Text = ""
        Tbxremark1.Text = ""
        TbxSize.Text = ""
        TbxSpec.Text = ""
        TbxDate.Text = DateFunction.THDateNow()
        DataSet1.Clear()
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is sent when the grid is empty; the user is sent back to the pack box instead.
        If DataTable1.Rows.Count > 0 Then
            Try
                sqlconn.Open()
                Dim Tran As SqlTransaction = sqlconn.BeginTransaction
                Dim Cmd As SqlClient.SqlCommand

                Cmd = sqlconn.CreateCommand
                Cmd.Connection = sqlconn
                Cmd.Transaction = Tran
                Cmd.CommandType = CommandType.StoredProcedure
                Cmd.CommandText = "[CS_ADJUST_OUT_HEADER]"

                ' Blank text is sent as a database null rather than an empty string.
                Cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                Cmd.Parameters.AddWithValue("@P_ADJ_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                Cmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
                Cmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                ' The header procedure returns a process number through this output parameter. It
                ' is written back into the box, so the detail calls and any later cancel use that
                ' same number.
                Cmd.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                Cmd.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
                Cmd.ExecuteNonQuery()
                TbxProcessNo.Text = Cmd.Parameters("@P_OUT_PROCESS_NO").Value

                Dim Cmd2 As SqlClient.SqlCommand = sqlconn.CreateCommand
                Cmd2.Connection = sqlconn
                Cmd2.Transaction = Tran
                Cmd2.CommandType = CommandType.StoredProcedure
                Cmd2.CommandText = "[CS_ADJUST_OUT_DETAIL]"
                Cmd2.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                Cmd2.Parameters.AddWithValue("@P_OUT_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))

                ' One command is reused for every row, with only the pack number changed before
                ' each call.
                Cmd2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                Cmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                For I As Integer = 0 To DataTable1.Rows.Count - 1
                    Cmd2.Parameters("@P_PACK_NO").Value = DataTable1.Rows(I)("PACK_NO")
                    Cmd2.ExecuteNonQuery()
                Next
                ' Commit is reached only after the header and every detail call succeed; an
                ' exception goes to the message box without a commit.
                Tran.Commit()

                MsgBox("Data Save Completed.")
                Return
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

    Private Sub SimpleButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' Adds the pallet shown in the detail boxes as a new grid row, refusing a pallet number
        ' already present in the grid.
        If RowValidated() Then
            ' Check Dup.
            For Each DR As DataRow In DataTable1.Rows
                If DR("PACK_NO") = TbxPackNo.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Return
                End If
            Next
            Try
                Dim DR As DataRow = DataTable1.NewRow
                DR("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                DR("PACK_NO") = TbxPackNo.Text.Trim
                DR("MAT_CODE") = TbxMatCode.Text.Trim
                DR("MAT_SPEC") = TbxSpec.Text.Trim
                DR("SIZE") = TbxSize.Text.Trim
                DR("OD") = TbxOd.Text.Trim
                DR("ID") = TbxId.Text.Trim
                DR("REMARK") = Tbxremark1.Text.Trim

                DataTable1.Rows.Add(DR)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Removes the focused grid row. When a process number is set, the row is first cancelled in
    ''' the database through CS_ADJUST_OUT_CANCEL; otherwise it is only dropped from the grid.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        'Process
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If GridView2.GetFocusedRowCellValue("PACK_NO").ToString <> "" Then

                If TbxProcessNo.Text.Trim <> "" Then
                    'Save Down
                    Try
                        sqlconn.Open()
                        Dim Tran As SqlTransaction = sqlconn.BeginTransaction
                        Dim Cmd As SqlClient.SqlCommand

                        Cmd = sqlconn.CreateCommand
                        Cmd.Connection = sqlconn
                        Cmd.Transaction = Tran
                        Cmd.CommandType = CommandType.StoredProcedure
                        Cmd.CommandText = "[CS_ADJUST_OUT_CANCEL]"

                        Cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                        Cmd.Parameters.AddWithValue("@P_PACK_NO", GridView2.GetFocusedRowCellValue("PACK_NO").ToString)
                        Cmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                        Cmd.ExecuteNonQuery()

                        Tran.Commit()
                        MsgBox("Data Save Completed.")
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        ' On a failed cancel this Return keeps the row in the grid, so the grid
                        ' still matches the database.
                        Return
                    Finally
                        sqlconn.Close()
                    End Try
                End If
                ' The focused row handle is mapped to its DataTable index, which can differ from
                ' the handle when the grid is sorted or filtered.
                DataTable1.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle)).Delete()
                ' AcceptChanges removes the deleted row for good; a row left in Deleted state
                ' would throw when RearrangeItem reads its cells.
                DataTable1.AcceptChanges()
                RearrangeItem(DataTable1, "ITEM")
            End If
        End If
    End Sub

    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ' An empty box does not reload, so leaving it blank keeps the current grid.
        If Me.TbxProcessNo.Text <> "" Then
            LoadTable(TbxProcessNo.Text)
        End If
    End Sub

    Private Sub TbxPackNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPackNo.Leave
        ' A blank pack box skips the lookup, so the detail boxes keep their values.
        If Me.TbxPackNo.Text = "" Then Return
        LoadDetail()
    End Sub

    Private Sub CSSD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set here before any handler opens sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        TbxDate.Text = DateFunction.THDateNow()
        ReportViewerMini1.InitReport(New CSCHSTK3_Report)
    End Sub

    Private Sub GridControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl2.Click
        ' Copies the focused grid row back into the detail boxes, only while the grid itself has
        ' focus and holds rows.
        If GridControl2.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                TbxPackNo.Text = GridView2.GetFocusedRowCellValue("PACK_NO").ToString
                TbxMatCode.Text = GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
                TbxSpec.Text = GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
                TbxSize.Text = GridView2.GetFocusedRowCellValue("SIZE").ToString
                TbxOd.Text = GridView2.GetFocusedRowCellValue("OD").ToString
                TbxId.Text = GridView2.GetFocusedRowCellValue("ID").ToString
                Tbxremark1.Text = GridView2.GetFocusedRowCellValue("REMARK").ToString
            End If
        End If
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is run for the current process number, passed as its InNo parameter.
            ReportViewerMini1.AddParameterWithValue("InNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is reset before the message box shows, so the error is not displayed
            ' under a wait cursor.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
