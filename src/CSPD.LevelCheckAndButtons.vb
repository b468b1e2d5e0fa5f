' Runs a direct-delivery entry form: staged lines are edited in DataTable1 through GridView2 and
' the editor boxes, saved as one header plus numbered details, and read back into DataTable2
' through GridView1, where they can be cancelled whole or row by row. The process number in
' TbxProcessNo is the key between the modes. A blank number means new entry with the buttons
' enabled, and a loaded or just-saved number locks them. Each database action opens the shared
' sqlconn and closes it in Finally, so sqlconn must be closed before any handler starts.
' CheckLevel can then disable controls further by user level.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

Partial Public Class CSPD
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each right is granted only when its column holds "*". This method only disables controls and
    ''' never enables them, and if no row matches the level or the query fails, every right is disabled.
    ''' </summary>
    Public Sub CheckLevel()

        ' The level is concatenated into a string before binding, so the parameter always goes as
        ' text.
        Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
        Dim strQuery As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcmd.CommandText = strQuery
        sqlcmd.Parameters.AddWithValue("@LEVEL", CStr(Configuration.LoginLevel & ""))

        Try
            sqlconn.Open()
            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader

            ' Only the first matching row is read, so if several rows share a level, the first
            ' returned decides the rights.
            If dr.Read() Then
                If (dr("READ").ToString() <> "*") Then
                    TbxProcessNo.Enabled = False
                End If

                ' ADD and EDIT both guard BtnSave, so saving needs both to hold "*"; for example
                ' ADD "*" with EDIT "" still disables it.
                If dr("ADD").ToString() <> "*" Then
                    BtnSave.Enabled = False
                End If

                If dr("EDIT").ToString() <> "*" Then
                    BtnSave.Enabled = False
                End If

                If dr("DELETE").ToString() <> "*" Then
                    BtnCancel.Enabled = False
                End If
            Else
                TbxProcessNo.Enabled = False
                BtnSave.Enabled = False
                BtnCancel.Enabled = False
            End If

        Catch ex As Exception
            TbxProcessNo.Enabled = False
            BtnSave.Enabled = False
            BtnCancel.Enabled = False
            MessageBox.Show(ex.Message)

        Finally
            ' Closing the connection here also ends the open reader, which is never closed on its
            ' own.
            sqlconn.Close()
        End Try

    End Sub

    Private Sub CSPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string is set before the search boxes get sqlconn, so they receive a
        ' configured connection.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())

        Me.TextBoxSearchPFRF1.InitControl(Me.sqlconn, "MAT_NO", "CS_MOTHER_COIL")
        Me.TextBoxSearchPFRF2.InitControl(Me.sqlconn, "COIL_NO", "CS_MOTHER_COIL")

        Me.ReportViewerMini1.InitReport(New CSPDR001_Report)

        TbxDate.Text = DateFunction.THDateNow()

    End Sub

    Private Sub GridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView2.Click

        ' Clicks only act while the grid holds focus, so clicks that do not focus the grid do not
        ' overwrite the editors.
        If GridControl2.IsFocused = True Then

            If (DataTable1.Rows.Count > 0) Then
                ' Copies the focused row into the editors so BtnUpdateRow can write the edited
                ' values back to the same row.
                TextBoxSearchPFRF1.Text = GridView2.GetFocusedRowCellValue("MAT_NO").ToString
                TextBoxSearchPFRF2.Text = GridView2.GetFocusedRowCellValue("HEAT_NO").ToString
                TbxMatCode.Text = GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
                TbxSpec.Text = GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
                TbxSize.Text = GridView2.GetFocusedRowCellValue("MAT_SIZE").ToString
                TbxCustCode.Text = GridView2.GetFocusedRowCellValue("CUST_CODE").ToString
                TbxCommodity.Text = GridView2.GetFocusedRowCellValue("COMMODITY").ToString

                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If

        End If

    End Sub


    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click

        If RowValidated() Then

            ' A valid focused row is needed because GetDataSourceRowIndex maps the view's handle,
            ' which shifts with sorting or filtering, to the row's index in DataTable1.
            If GridView2.FocusedRowHandle <> GridControl.InvalidRowHandle Then

                With DataTable1.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle))
                    !MAT_NO = IIf(TextBoxSearchPFRF1.Text.Trim = "", DBNull.Value, Me.TextBoxSearchPFRF1.Text.Trim)
                    !HEAT_NO = IIf(TextBoxSearchPFRF2.Text.Trim = "", DBNull.Value, Me.TextBoxSearchPFRF2.Text.Trim)
                    !MAT_CODE = IIf(TbxMatCode.Text.Trim = "", DBNull.Value, Me.TbxMatCode.Text.Trim)
                    !MAT_SPEC = IIf(TbxSpec.Text.Trim = "", DBNull.Value, Me.TbxSpec.Text.Trim)
                    !MAT_SIZE = IIf(TbxSize.Text.Trim = "", DBNull.Value, Me.TbxSize.Text.Trim)
                    !QTY = IIf(TbxQty.Text.Trim = "", DBNull.Value, Me.TbxQty.Text.Trim)

                    !WT = IIf(tbxWt.Text.Trim = "", DBNull.Value, Me.tbxWt.Text.Trim)

                    !CUST_CODE = IIf(TbxCustCode.Text.Trim = "", DBNull.Value, Me.TbxCustCode.Text.Trim)
                    !COMMODITY = IIf(TbxCommodity.Text.Trim = "", DBNull.Value, Me.TbxCommodity.Text.Trim)

                End With

                ' After the write, the update button hides and the edit state goes back to adding
                ' a new line.
                BtnUpdateRow.Visible = False
                SimpleButton6.Visible = True
                SimpleButton4.Visible = False

                ClearTable()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads the lines of a saved process number into DataTable2, joining finished goods to mother
    ''' coils on MAT_NO, and the number is matched against IN_NO.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String)
        Try

            Dim cmd As SqlDataAdapter = New SqlDataAdapter()
            cmd.SelectCommand = sqlconn.CreateCommand()

            ' The adapter opens and closes sqlconn itself when it is closed, so no explicit Open
            ' is needed here.
            cmd.SelectCommand.CommandText = "select " & _
                         "FG.ORDER_NO" & _
                         " PO_NO,FG.REMAIN_WT,FG.REMAIN_QTY,M.COIL_NO,FG.COMMODITY, FG.PACK_NO" & _
                         ", FG.MAT_NO, FG.MAT_CODE" & _
                         " ,FG.SIZE,FG.CUST_CODE  from CS_FINISH_GOODS FG" & _
                         " , CS_MOTHER_COIL M " & _
                         " where FG.MAT_NO=M.MAT_NO" & _
                         " AND FG.IN_NO = @PO_NO "

            cmd.SelectCommand.Parameters.AddWithValue("@PO_NO", PONo)

            DataSet1.Clear()
            cmd.Fill(DataTable2)

            ' RearrangeItem runs after every fill of DataTable2, with the column name ITEM.
            Call RearrangeItem(DataTable2, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click


        ' The save needs at least one staged line, and the message asks for a Mat Code when
        ' DataTable1 is empty.
        If DataTable1.Rows.Count > 0 Then
            ' The typed number is kept so it can be restored if the save fails after the header
            ' replaced it.
            Dim strProcessNo As String = Me.TbxProcessNo.Text
            Try
                sqlconn.Open()

                Dim tran As SqlTransaction
                ' The header and every detail call share one transaction, so the commit at the end
                ' publishes them together.
                tran = sqlconn.BeginTransaction()

                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = tran
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CS_DIRECT_DELI_HEADER]"

                cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, Me.TbxProcessNo.Text.Trim))
                cmd.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                ' The procedure returns the process number through this output parameter, and the
                ' details are then keyed to that number.
                cmd.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                cmd.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
                cmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
                cmd.ExecuteNonQuery()

                ' The returned number goes back into the text box before the details are built,
                ' because cmd1 reads it from there.
                Me.TbxProcessNo.Text = CStr(cmd.Parameters("@P_OUT_PROCESS_NO").Value)

                Dim cmd1 As SqlClient.SqlCommand
                cmd1 = sqlconn.CreateCommand()

                cmd1.Connection = sqlconn
                cmd1.Transaction = tran
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.CommandText = "[CS_DIRECT_DELI_DETAIL]"
                cmd1.Parameters.AddWithValue("@P_PROCESS_NO", Me.TbxProcessNo.Text.Trim)
                cmd1.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                ' These parameters are created once, and only their values change inside the loop
                ' below.
                cmd1.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                cmd1.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                cmd1.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                cmd1.Parameters.Add("@P_PO_NO", SqlDbType.VarChar)
                cmd1.Parameters.Add("@P_COMMODITY", SqlDbType.VarChar)
                cmd1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                For i As Integer = 0 To DataTable1.Rows.Count - 1
                    ' Items are numbered by position in DataTable1 starting at 1; three rows send
                    ' "1", "2" and "3".
                    cmd1.Parameters("@P_ITEM").Value = (i + 1).ToString
                    cmd1.Parameters("@P_MAT_NO").Value = DataTable1.Rows(i).Item("MAT_NO")
                    cmd1.Parameters("@P_CUST_CODE").Value = DataTable1.Rows(i).Item("CUST_CODE")
                    cmd1.Parameters("@P_COMMODITY").Value = DataTable1.Rows(i).Item("COMMODITY")
                    cmd1.Parameters("@P_PO_NO").Value = DataTable1.Rows(i).Item("PO_NO")
                    cmd1.ExecuteNonQuery()
                Next

                ' The commit is reached only after every detail row ran without an exception.
                tran.Commit()
                MsgBox("Data Save Completed.")


            Catch ex As Exception
                MsgBox(ex.Message)
                ' On failure the original number is restored and the handler exits before the
                ' reload and the button lock.
                Me.TbxProcessNo.Text = strProcessNo
                Exit Sub

            Finally
                sqlconn.Close()
            End Try

            ' The saved lines are reloaded with the number the header returned, and the editing
            ' buttons are then locked.
            Call LoadTable(TbxProcessNo.Text)

            BtnSave.Enabled = False
            SimpleButton6.Enabled = False
            BtnUpdateRow.Enabled = False
            SimpleButton4.Enabled = False

            ClearTable()


        Else
            MsgBox("Please Fill [Mat Code] before Save.")
            TbxMatCode.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Resets the form to new-entry mode: no process number, today's date, no loaded data and every
    ''' editing button enabled.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearTable()
        TbxProcessNo.Text = ""
        TbxDate.Text = DateFunction.THDateNow()

        DataSet1.Clear()
        SimpleButton6.Enabled = True
        BtnUpdateRow.Enabled = True
        SimpleButton4.Enabled = True
        BtnSave.Enabled = True

    End Sub

    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave

        ' Leaving a blank process number resets the form to new entry, the same reset as BtnClear
        ' apart from the date.
        If TbxProcessNo.Text.Trim = "" Then
            ClearTable()
            TbxProcessNo.Text = ""
            DataSet1.Clear()
            SimpleButton6.Enabled = True
            BtnUpdateRow.Enabled = True
            SimpleButton4.Enabled = True
            BtnSave.Enabled = True
            TextBoxSearchPFRF1.Focus()
        Else
            Try
                Dim cmd As SqlDataAdapter = New SqlDataAdapter()
                cmd.SelectCommand = sqlconn.CreateCommand()

                ' Same lookup as LoadTable, but also returns IN_DATE as text in CONVERT style 103,
                ' so it can go straight into TbxDate.
                cmd.SelectCommand.CommandText = "select " & _
                             "FG.REMAIN_WT,FG.REMAIN_QTY,M.COIL_NO,FG.COMMODITY, FG.PACK_NO" & _
                             ", FG.MAT_NO, FG.MAT_CODE" & _
                             " ,FG.SIZE,FG.CUST_CODE" & _
                             ", CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE " & _
                             " from CS_FINISH_GOODS FG" & _
                             " , CS_MOTHER_COIL M " & _
                             " where FG.MAT_NO=M.MAT_NO" & _
                             " AND FG.IN_NO = @PO_NO "

                cmd.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxProcessNo.Text)

                DataSet1.Clear()
                cmd.Fill(DataTable2)

                Call RearrangeItem(DataTable2, "ITEM")

                ' With no lines for the number, the box gets focus again and the editing buttons
                ' keep their current state.
                If DataTable2.Rows.Count = 0 Then
                    MsgBox("This [Process No.] not Found.")
                    TbxProcessNo.Focus()
                    Exit Sub
                Else
                    ' The date is taken from the first line only, since all lines of one process
                    ' number are read here as sharing it.
                    TbxDate.Text = DataTable2.Rows(0).Item("IN_DATE").ToString

                    ' A loaded document is read-only in this form, so saving and line editing are
                    ' disabled.
                    BtnSave.Enabled = False
                    SimpleButton6.Enabled = False
                    BtnUpdateRow.Enabled = False
                    SimpleButton4.Enabled = False

                    Call ClearTable()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Shows the report filtered by the current process number, passed as INNo, with a wait cursor
    ''' while it renders.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnView.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            ReportViewerMini1.AddParameterWithValue("INNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default

            MsgBox(ex.Message)
        Finally
            ' The cursor is reset here too, so it returns to default on both success and failure.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancel.Click


        ' With no process number there is nothing to cancel, so focus just moves to the first
        ' search box.
        If TbxProcessNo.Text.Trim = "" Then
            TextBoxSearchPFRF1.Focus()
        Else
            Try
                sqlconn.Open()

                Dim tran As SqlTransaction
                tran = sqlconn.BeginTransaction()

                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = tran
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CS_DIRECT_DELI_CANCEL]"

                cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, Me.TbxProcessNo.Text.Trim))
                cmd.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                Dim i As Integer
                ' Each loaded line in DataTable2 is cancelled by its PACK_NO and MAT_NO under the
                ' one process number, all in one transaction.
                For i = 0 To DataTable2.Rows.Count - 1

                    cmd.Parameters("@P_PACK_NO").Value = DataTable2.Rows(i).Item("PACK_NO")
                    cmd.Parameters("@P_MAT_NO").Value = DataTable2.Rows(i).Item("MAT_NO")
                    cmd.ExecuteNonQuery()
                Next

                tran.Commit()
                MsgBox("Data Cancel Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                sqlconn.Close()
            End Try

            ' These steps run whether or not the cancel succeeded, so the form always returns to
            ' new-entry mode afterwards.
            Call ClearTable()
            TbxProcessNo.Text = ""
            DataSet1.Clear()

            SimpleButton6.Enabled = True
            BtnUpdateRow.Enabled = True
            SimpleButton4.Enabled = True
            BtnSave.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Choosing a coil clears the MAT_NO box first, then loads details only when the coil box holds
    ''' non-blank text.
    ''' </summary>
    Private Sub TextBoxSearchPFRF2_KeyChange(ByVal key As String) Handles TextBoxSearchPFRF2.KeyChange

        TextBoxSearchPFRF1.Text = ""
        If TextBoxSearchPFRF2.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()

    End Sub

    ''' <summary>
    ''' Leaving the coil box follows the same steps as KeyChange, so typing a value and tabbing away
    ''' also loads details.
    ''' </summary>
    Private Sub TextBoxSearchPFRF2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSearchPFRF2.Leave

        TextBoxSearchPFRF1.Text = ""
        If TextBoxSearchPFRF2.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()

    End Sub

    ''' <summary>
    ''' Cancels only the focused line of a loaded process number, as one procedure call with no
    ''' transaction.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click

        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then

            If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then

                If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    With DataTable2.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

                        sqlconn.Open()
                        Try
                            Dim sqlcmd As SqlClient.SqlCommand
                            sqlcmd = sqlconn.CreateCommand()
                            With sqlcmd
                                .CommandType = CommandType.StoredProcedure
                                .CommandText = "CS_DIRECT_DELI_CANCEL"
                                .Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, Me.TbxProcessNo.Text.Trim))
                                ' The pack and material numbers come from the DataTable2 row
                                ' mapped from the focused handle, as text.
                                .Parameters.AddWithValue("@P_PACK_NO", DataTable2.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("PACK_NO").ToString)
                                .Parameters.AddWithValue("@P_MAT_NO", DataTable2.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("MAT_NO").ToString)
                                .Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                                .ExecuteNonQuery()
                            End With

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        Finally
                            sqlconn.Close()

                        End Try
                    End With

                End If

                ' The lines are reloaded from the database after the prompt, whatever answer the
                ' user gave, so GridView1 shows the current state.
                LoadTable(TbxProcessNo.Text)

            End If
        End If
    End Sub

End Class
