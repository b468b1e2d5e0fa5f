''' <summary>
''' Maintains one row of the CS_MACHINE_CODE table from a Windows form, keyed by the code typed in
''' TbxMC_CODE. Leaving that box or changing its key clears the fields and runs LoadDetail.
''' LoadDetail fills the fields from the row and sets the buttons to UPDATE plus DELETE or RE-USE,
''' or to ADD when no row matches. Save, delete and re-use each call a stored procedure and then
''' reload the record. All database work shares the form's single sqlconn, which each method opens
''' and closes itself. CheckLevel disables what the login level may not use, both on load and after
''' every reload.
''' </summary>
Public Class RF001

    ''' <summary>
    ''' Resets every detail field and puts the buttons in new-record mode. The MC code box itself is
    ''' left alone, so callers that want it blank clear it separately, as BtnClear_Click does.
    ''' </summary>
    Private Sub ClearControl()
        ChkCancelled.Checked = False
        TbxMCName.Text = ""
        TbxInstallDate.Text = ""
        TbxMaker.Text = ""
        TbxKW.Text = ""
        TbxVersion.Text = ""
        TbxWeight.Text = ""
        TbxMenuDate.Text = ""
        TbxMCLine.Text = ""
        ChkDefalutReport.Checked = False
        TbxProcess.Text = ""
        TbxRemark.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""

        BtnSave.Text = "ADD"
        BtnDelete.Visible = False
    End Sub
    Private Sub LoadDetail()

        Try
            ' The shared connection must be closed before this point, which holds because every
            ' method here closes it in Finally.
            sqlconn.Open()
            Dim sqlcommand = sqlconn.CreateCommand
            ' Dates come back as ready-made text: style 103 gives day/month/year for the two
            ' machine dates, and style 113 gives day, month name, year and time for UPDATE_TIME.
            sqlcommand.CommandText = _
                " SELECT MC_CODE, MC_NAME, MAKER, MODEL, convert(varchar(30),MFG_DATE,103) MFG_DATE " & _
                " 	, convert(varchar(30),INSTALL_DATE,103) INSTALL_DATE " & _
                " 	, KW, REPORT_FLAG, MC_WT, MC_LINE, PROCESS, REMARKS, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                " FROM CS_MACHINE_CODE WHERE MC_CODE = @MC_CODE "
            ' The code is trimmed before lookup, and the row's own MC_CODE is then written back
            ' into the box, so stray spaces vanish once a match loads.
            sqlcommand.Parameters.AddWithValue("@MC_CODE", TbxMC_CODE.Text.Trim)

            Dim datareader = sqlcommand.ExecuteReader
            If (datareader.Read) Then
                TbxMC_CODE.Text = datareader("MC_CODE").ToString
                TbxMCName.Text = datareader("MC_NAME").ToString
                TbxInstallDate.Text = datareader("INSTALL_DATE").ToString
                TbxMaker.Text = datareader("MAKER").ToString
                TbxKW.Text = datareader("KW").ToString
                TbxVersion.Text = datareader("MODEL").ToString
                TbxWeight.Text = datareader("MC_WT").ToString
                TbxMenuDate.Text = datareader("MFG_DATE").ToString
                TbxMCLine.Text = datareader("MC_LINE").ToString
                ' Flags are stored as "*" when set. Any other value, including NULL, whose
                ' ToString is an empty string, leaves the box unchecked.
                ChkDefalutReport.Checked = IIf(datareader("REPORT_FLAG").ToString = "*", True, False)
                TbxProcess.Text = datareader("PROCESS").ToString
                TbxRemark.Text = datareader("REMARKS").ToString
                TbxUserID.Text = datareader("USER_ID").ToString
                TbxUpdateTime.Text = datareader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(datareader("CANCEL_FLAG").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"
                ' A cancelled record offers RE-USE instead of DELETE. BtnDelete_Click tests this
                ' exact caption to pick the procedure, so the two strings must stay in step.
                If ChkCancelled.Checked = True Then
                    BtnDelete.Text = "RE-USE"
                Else
                    BtnDelete.Text = "DELETE"
                End If
                BtnDelete.Visible = True
            Else
                ' No match leaves the form in new-record mode with the delete button hidden.
                BtnSave.Text = "ADD"
                BtnDelete.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed before CheckLevel runs because CheckLevel opens the same
            ' connection, and opening one that is already open throws. CheckLevel also runs after
            ' a failed load.
            sqlconn.Close()
            CheckLevel()
        End Try

    End Sub
    ''' <summary>
    ''' Only the MC code is required; every other field may be blank and is then sent as NULL.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxMC_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [MC Code] Before Save.")
            TbxMC_CODE.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub SaveData()

        ' Chooses update ("U") or add ("A") from the code box's own existence check rather than
        ' from the button caption.
        Dim action As String = IIf(TbxMC_CODE.IsDataExist, "U", "A")

        Try
            sqlconn.Open()
            Dim sqlcommand = sqlconn.CreateCommand
            sqlcommand.CommandType = CommandType.StoredProcedure
            sqlcommand.CommandText = "[RF001_PROC001]"

            sqlcommand.Parameters.AddWithValue("@p_ACTION", action)

            sqlcommand.Parameters.AddWithValue("@p_mc_code", TbxMC_CODE.Text.Trim)
            ' A blank field is sent as DBNull, so the procedure receives NULL rather than an empty
            ' string.
            sqlcommand.Parameters.AddWithValue("@p_mc_name", IIf(TbxMCName.Text.Trim = "", System.DBNull.Value, TbxMCName.Text.Trim))
            ' IIf evaluates both branches, so ThDate2DBDate runs even on a blank box and its
            ' result is discarded. An exception from it would still end the save through the Catch
            ' below.
            sqlcommand.Parameters.AddWithValue("@p_install_date", IIf(TbxInstallDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxInstallDate.Text)))
            sqlcommand.Parameters.AddWithValue("@p_maker", IIf(TbxMaker.Text.Trim = "", System.DBNull.Value, TbxMaker.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_kw", IIf(TbxKW.Text.Trim = "", System.DBNull.Value, TbxKW.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_model", IIf(TbxVersion.Text.Trim = "", System.DBNull.Value, TbxVersion.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_mc_wt", IIf(TbxWeight.Text.Trim = "", System.DBNull.Value, TbxWeight.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_mfg_date", IIf(TbxMenuDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxMenuDate.Text)))
            sqlcommand.Parameters.AddWithValue("@p_mc_line", IIf(TbxMCLine.Text.Trim = "", System.DBNull.Value, TbxMCLine.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_remarks", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text.Trim))
            sqlcommand.Parameters.AddWithValue("@p_process", IIf(TbxProcess.Text.Trim = "", System.DBNull.Value, TbxProcess.Text.Trim))
            ' Writes "*" only when checked, the same marker LoadDetail tests for.
            sqlcommand.Parameters.AddWithValue("@p_report_flag", IIf(ChkDefalutReport.Checked, "*", System.DBNull.Value))

            ' The logged-in user is passed with every save, delete and re-use.
            sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' This form has no fields for the remaining procedure parameters, so each of them is
            ' supplied as NULL on every save.
            sqlcommand.Parameters.AddWithValue("@p_thick_min", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_thick_max", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_width_min", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_width_max", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_cutsize_width_min", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_cutsize_width_max", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_cutsize_length_min", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_cutsize_length_max", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_uncoiler_coil_id", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_uncoiler_coil_od", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_recoiler_coil_id", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_recoiler_coil_od", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_wtperpack", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_htperpack", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_tolerance", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_cap_weight", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t015", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t027", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t030", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t040", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t050", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t060", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t070", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t080", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t090", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t100", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t120", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t140", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t160", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t180", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t200", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t230", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t260", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t280", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t300", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t320", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t360", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t400", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t450", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t500", System.DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@p_t600", System.DBNull.Value)
            sqlcommand.ExecuteNonQuery()

            ' The success message shows only when the call returned without an exception. A
            ' failure shows its own message instead, and BtnSave_Click still reloads the record
            ' afterwards.
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Sends only the code and the user. Confirmation is asked by BtnDelete_Click before this is
    ''' called.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlcommand = sqlconn.CreateCommand
            sqlcommand.CommandType = CommandType.StoredProcedure
            sqlcommand.CommandText = "[RF001_PROC002]"
            sqlcommand.Parameters.AddWithValue("@p_mc_code", TbxMC_CODE.Text.Trim)
            sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcommand.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs only when the button reads RE-USE, which LoadDetail sets for a row whose CANCEL_FLAG is
    ''' "*".
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim sqlcommand = sqlconn.CreateCommand
            sqlcommand.CommandType = CommandType.StoredProcedure
            sqlcommand.CommandText = "[RF001_PROC003]"
            sqlcommand.Parameters.AddWithValue("@p_mc_code", TbxMC_CODE.Text.Trim)
            sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcommand.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns the menu entry for this form back on when the form closes.
    ''' </summary>
    Private Sub RF001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRF001.Enabled = True
    End Sub
    ''' <summary>
    ''' Rights come from the CS_USER_LEVEL row of the login level, where "*" grants a right.
    ''' Controls are only ever switched off here, never on, so a right denied once stays denied
    ''' while the form is open.
    ''' </summary>
    Public Sub CheckLevel()
        Dim sqlcmd As SqlClient.SqlCommand
        sqlcmd = Me.sqlconn.CreateCommand
        Dim strSQL As String
        strSQL = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "

        sqlcmd.CommandText = strSQL
        ' Appending an empty string turns a Nothing level into "", so the parameter always carries
        ' a value.
        sqlcmd.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel & "")
        Try
            sqlconn.Open()
            Dim datareader = sqlcmd.ExecuteReader
            ' If no row matches the level or the query fails, every right is disabled.
            If (datareader.Read) Then
                ' Without READ the code box is disabled, so no other record can be looked up.
                If datareader("READ").ToString <> "*" Then
                    TbxMC_CODE.Enabled = False
                End If
                ' ADD and EDIT both govern the one save button, so lacking either right disables
                ' saving in both add and update mode.
                If datareader("ADD").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If
                If datareader("EDIT").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If
                ' Without DELETE, both the delete/re-use button and the cancelled box are
                ' disabled.
                If datareader("DELETE").ToString <> "*" Then
                    Me.ChkCancelled.Enabled = False
                    Me.BtnDelete.Enabled = False
                End If
            Else
                TbxMC_CODE.Enabled = False
                Me.BtnSave.Enabled = False
                Me.ChkCancelled.Enabled = False
                Me.BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxMC_CODE.Enabled = False
            Me.BtnSave.Enabled = False
            Me.ChkCancelled.Enabled = False
            Me.BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF001_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl hands sqlconn to the code box and
        ' before CheckLevel opens it.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        TbxMC_CODE.InitControl(sqlconn, "MC_CODE", "CS_MACHINE_CODE")
        ClearControl()
        CheckLevel()
    End Sub
    Private Sub TbxMC_CODE_KeyChange(ByVal key As String) Handles TbxMC_CODE.KeyChange
        ' Old details are cleared first, so a code with no match leaves a blank form in ADD mode.
        ' An empty code skips the lookup altogether.
        ClearControl()
        If TbxMC_CODE.Text.Trim = "" Then Return
        LoadDetail()
    End Sub

    Private Sub TbxMC_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMC_CODE.Leave
        ' Leaving the box repeats the same clear-and-lookup, so a record loads even when no
        ' KeyChange was raised.
        ClearControl()
        If TbxMC_CODE.Text.Trim = "" Then Return
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            ' The reload shows the row as it now stands, so after a successful insert the caption
            ' switches from ADD to UPDATE.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Blanking the code box here, rather than in ClearControl, is what returns the form to an
        ' empty new entry.
        TbxMC_CODE.Text = ""
        TbxMC_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If Me.BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            ' Only deletion asks for confirmation; re-use runs immediately.
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' Clearing first removes the old values. LoadDetail then shows whatever row is now
                ' found for the code, with the button caption following its CANCEL_FLAG, or ADD
                ' mode if no row is found.
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub
End Class
