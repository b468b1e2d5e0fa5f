Public Class RF004
    ''' <summary>
    ''' Resets the detail fields to an empty "new record" state in ADD mode. The code box is not
    ''' cleared here, because the KeyChange and Leave handlers call this first and then still need
    ''' the code to look the record up. BtnClear_Click clears the code box separately.
    ''' </summary>
    Private Sub ClearControl()
        TbxMakerName.Text = ""
        TbxRemark.Text = ""
        TbxStatus.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""

        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the CS_MAKER row for the trimmed code. On a hit, it fills the fields, switches BtnSave
    ''' to UPDATE and shows BtnDelete. On a miss, it stays in ADD mode. On an error, it shows the
    ''' message and leaves the fields as they were.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim SqlCmd As SqlClient.SqlCommand
            SqlCmd = sqlconn.CreateCommand
            ' UPDATE_TIME is turned into text on the server with CONVERT style 113, so the box
            ' shows the server's string rather than a client-formatted date.
            SqlCmd.CommandText = " select MAKER_CODE, MAKER_NAME, REMARKS, STATUS, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                                 " from CS_MAKER " & _
                                 " where MAKER_CODE = @MAKER_CODE "
            SqlCmd.Parameters.AddWithValue("@MAKER_CODE", TbxMAKER_CODE.Text.Trim)
            Dim sdr As SqlClient.SqlDataReader
            sdr = SqlCmd.ExecuteReader

            If sdr.Read Then
                ' The typed code is replaced with the value stored in the row.
                TbxMAKER_CODE.Text = sdr.Item("MAKER_CODE").ToString()
                TbxMakerName.Text = sdr.Item("MAKER_NAME").ToString()
                TbxRemark.Text = sdr.Item("REMARKS").ToString()
                TbxStatus.Text = sdr.Item("STATUS").ToString()

                TbxUserID.Text = sdr.Item("USER_ID").ToString()
                TbxUpdateTime.Text = sdr.Item("UPDATE_TIME").ToString
                ' Only "*" counts as cancelled; any other value, including NULL (which ToString
                ' turns into ""), leaves the box unchecked.
                ChkCancelled.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString() = "*", True, False)

                BtnSave.Text = "UPDATE"
                ' This caption also serves as state: BtnDelete_Click compares it with "RE-USE" to
                ' choose between restoring and deleting.
                If ChkCancelled.Checked = True Then
                    BtnDelete.Text = "RE-USE"
                Else
                    BtnDelete.Text = "DELETE"
                End If
                BtnDelete.Visible = True
            Else
                BtnSave.Text = "ADD"
                BtnDelete.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection must be closed before CheckLevel runs, because CheckLevel opens the
            ' same shared connection and opening an already open SqlConnection throws.
            sqlconn.Close()
            CheckLevel()
        End Try
    End Sub
    Private Function ValidateSave() As Boolean
        ' Only the code is required; blank name, status and remarks are sent as NULL by SaveData.
        If TbxMAKER_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Maker Code] Before Save.")
            TbxMAKER_CODE.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub SaveData()
        ' The IsDataExist result chooses the procedure action, "U" when true and "A" otherwise.
        Dim SaveFlag As String = IIf(TbxMAKER_CODE.IsDataExist(), "U", "A")

        Try
            sqlconn.Open()

            Dim SqlCmd As SqlClient.SqlCommand
            SqlCmd = sqlconn.CreateCommand
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[RF004_PROC001]"
            SqlCmd.Parameters.AddWithValue("@p_ACTION", SaveFlag)
            SqlCmd.Parameters.AddWithValue("@p_maker_code", TbxMAKER_CODE.Text.Trim)
            ' A blank trimmed value becomes DBNull, so the procedure receives NULL rather than an
            ' empty string.
            SqlCmd.Parameters.AddWithValue("@p_maker_name", IIf(TbxMakerName.Text.Trim = "", DBNull.Value, TbxMakerName.Text.Trim))
            SqlCmd.Parameters.AddWithValue("@p_status", IIf(TbxStatus.Text.Trim = "", DBNull.Value, TbxStatus.Text.Trim))
            SqlCmd.Parameters.AddWithValue("@p_remarks", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))

            SqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' The success message appears only when the call does not throw; any error goes to the
            ' Catch message box instead.
            SqlCmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Calls the second procedure with the code and the login user. The confirmation prompt is
    ''' asked by BtnDelete_Click, not here.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim SqlCmd As SqlClient.SqlCommand
            SqlCmd = sqlconn.CreateCommand
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[RF004_PROC002]"
            SqlCmd.Parameters.AddWithValue("@p_maker_code", TbxMAKER_CODE.Text.Trim)
            SqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            SqlCmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Calls the third procedure with the code and user; no confirmation is asked for this action.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim SqlCmd As SqlClient.SqlCommand
            SqlCmd = sqlconn.CreateCommand
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "[RF004_PROC003]"
            SqlCmd.Parameters.AddWithValue("@p_maker_code", TbxMAKER_CODE.Text.Trim)
            SqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            SqlCmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub RF004_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry so the form can be opened again.
        MainMenu1.NavRF004.Enabled = True
    End Sub
    ''' <summary>
    ''' Permissions can only switch controls off; nothing here turns them back on, so a disabled
    ''' control stays disabled for the life of the form. A right counts as granted only when its
    ''' column holds "*". If no row matches the level or the query fails, every right is disabled.
    ''' </summary>
    Public Sub CheckLevel()
        Dim SqlCmd = sqlconn.CreateCommand
        Dim strSQL As String
        strSQL = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] " & _
                 "WHERE [LEVEL] = @LEVEL "
        SqlCmd.CommandText = strSQL
        ' Concatenating with "" turns LoginLevel into a string, so a Nothing value is sent as "".
        SqlCmd.Parameters.AddWithValue("@LEVEL", "" & LoginLevel)

        Try
            sqlconn.Open()
            Dim sdr As SqlClient.SqlDataReader
            sdr = SqlCmd.ExecuteReader

            If sdr.Read Then
                If sdr.Item("READ").ToString() <> "*" Then
                    TbxMAKER_CODE.Enabled = False
                End If

                ' ADD and EDIT both gate the same BtnSave, so lacking either right blocks saving
                ' in both ADD and UPDATE mode.
                If sdr.Item("ADD").ToString() <> "*" Then
                    BtnSave.Enabled = False
                End If

                If sdr.Item("EDIT").ToString() <> "*" Then
                    BtnSave.Enabled = False
                End If

                ' DELETE gates both delete and re-use, because both actions go through BtnDelete.
                If sdr.Item("DELETE").ToString() <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxMAKER_CODE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxMAKER_CODE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub RF004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl receives the connection.
        sqlconn.ConnectionString = GetSqlConnString()
        TbxMAKER_CODE.InitControl(sqlconn, "MAKER_CODE", "CS_MAKER")

        ' Starts in ADD mode, then applies the user's rights.
        ClearControl()
        CheckLevel()
    End Sub
    Private Sub TbxMAKER_CODE_KeyChange(ByVal key As String) Handles TbxMAKER_CODE.KeyChange
        ' Clearing first means values from a previously loaded code do not survive when the new
        ' lookup misses or fails.
        ClearControl()
        If TbxMAKER_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
    Private Sub TbxMAKER_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAKER_CODE.Leave
        ' Leaving the box repeats the same clear-and-load as KeyChange.
        ClearControl()
        If TbxMAKER_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = True Then
            SaveData()
            ' Reloads so the form shows the stored row, including its user and update time, and
            ' switches to UPDATE mode after an add.
            LoadDetail()
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' BtnClear also empties the code box, unlike ClearControl alone.
        TbxMAKER_CODE.Text = ""

        TbxMAKER_CODE.Focus()
    End Sub
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' For example, after LoadDetail reads a row whose CANCEL_FLAG is "*", the caption is
        ' "RE-USE". A click then restores the row without asking and reloads it.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' Clearing and reloading covers both outcomes of the procedure. If the row is still
            ' there, for example marked cancelled, it shows again with its new caption. If the row
            ' is gone, LoadDetail leaves the form in ADD mode.
            ClearControl()
            LoadDetail()
        End If
    End Sub
End Class
