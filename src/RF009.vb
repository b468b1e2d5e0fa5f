' Maintains warehouse code rows in CS_WAREHOUSE_CODE through a form. Entering or leaving the code
' box clears the details and loads the matching row, and the button labels switch between add and
' update mode and between delete and re-use. Save checks the required fields, calls a stored
' procedure and then reloads the row. The delete button either re-uses a cancelled row or deletes
' after a confirmation, and then reloads. Each database method opens sqlconn and closes it in
' Finally, so these calls run one after another and never nest.
Imports System.Data.SqlClient

Public Class RF009
    ''' <summary>
    ''' Resets the detail fields and puts the buttons back in add mode, but leaves the code box text
    ''' alone so that callers can reload with it.
    ''' </summary>
    Private Sub ClearControl()
        TbxWHName.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Style 113 turns UPDATE_TIME into display text; the trimmed parameter means "A01 "
            ' finds the row "A01".
            cmd.CommandText = " select WH_CODE, WH_NAME, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG, CANCEL_DATE  from CS_WAREHOUSE_CODE where WH_CODE = @WH_CODE "
            cmd.Parameters.AddWithValue("@WH_CODE", TbxWH_CODE.Text.Trim())
            Dim oReader As SqlDataReader
            oReader = cmd.ExecuteReader()
            If oReader.Read Then
                ' Replaces the typed code with the stored value of the row found.
                TbxWH_CODE.Text = oReader("WH_CODE").ToString
                TbxWHName.Text = oReader("WH_NAME").ToString
                TbxUserID.Text = oReader("USER_ID").ToString
                TbxUpdateTime.Text = oReader("UPDATE_TIME").ToString
                ' Only "*" marks a cancelled row; any other value counts as active, including
                ' NULL, which ToString turns into "".
                ChkCancelled.Checked = IIf(oReader("CANCEL_FLAG").ToString = "*", True, False)
                ' The button texts set here are what BtnDelete_Click reads later to choose between
                ' re-use and delete.
                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked Then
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
            ' The error is shown, and Finally still closes the connection so the next Open does
            ' not fail.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first empty field and focuses it, so at most one message is shown.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxWH_CODE.Text.Trim() = "" Then
            MsgBox("Please Fill [WH Code] Before Save.")
            TbxWH_CODE.Focus()
            Return False
        End If

        If TbxWHName.Text.Trim() = "" Then
            MsgBox("Please Fill [WH Name] Before Save.")
            TbxWHName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveData()
        ' The code control's IsDataExist gives "U" when it is true and "A" otherwise.
        Dim oAction As String = IIf(TbxWH_CODE.IsDataExist, "U", "A")
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF009_PROC001]"
            cmd.Parameters.AddWithValue("@p_ACTION", oAction)
            cmd.Parameters.AddWithValue("@p_wh_code", TbxWH_CODE.Text.Trim())
            ' ValidateSave rejects a whitespace-only name, so a blank name does not arrive
            ' here as NULL.
            cmd.Parameters.AddWithValue("@p_wh_name", IIf(TbxWHName.Text.Trim() = "", DBNull.Value, TbxWHName.Text.Trim))
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only the code and the user are sent; LoadDetail afterwards shows whatever state the
    ''' procedure leaves the row in.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF009_PROC002]"
            cmd.Parameters.AddWithValue("@p_wh_code", TbxWH_CODE.Text.Trim())
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF009_PROC003]"
            cmd.Parameters.AddWithValue("@p_wh_code", TbxWH_CODE.Text.Trim())
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF009_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry for this form once it closes.
        MainMenu1.NavRF009.Enabled = True
    End Sub

    ''' <summary>
    ''' A right is kept only when its column holds "*". This method only disables controls and never
    ''' enables them, so it belongs after ClearControl at load.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmd As SqlCommand = sqlconn.CreateCommand
        Dim strsql As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = strsql
        ' LoginLevel is sent as text; with an unknown level no row is read and the Else branch
        ' applies.
        cmd.Parameters.AddWithValue("@LEVEL", Convert.ToString(LoginLevel))
        Try
            sqlconn.Open()
            Dim oReader As SqlDataReader
            oReader = cmd.ExecuteReader()
            ' If no row matches the level or the query fails, every right is disabled.
            If oReader.Read Then
                If oReader("READ").ToString <> "*" Then
                    TbxWH_CODE.Enabled = False
                End If
                ' ADD and EDIT both control BtnSave, so lacking either one disables saving.
                If oReader("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If oReader("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If oReader("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxWH_CODE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxWH_CODE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF009_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set first, because InitControl is handed sqlconn and
        ' CheckLevel opens it.
        sqlconn.ConnectionString = GetSqlConnString()
        TbxWH_CODE.InitControl(sqlconn, "WH_CODE", "CS_WAREHOUSE_CODE")
        ClearControl()
        CheckLevel()
    End Sub

    Private Sub TbxWH_CODE_KeyChange(ByVal key As String) Handles TbxWH_CODE.KeyChange
        ClearControl()
        ' An empty code skips the query and leaves the form in add mode.
        If TbxWH_CODE.Text.Trim() = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub TbxWH_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWH_CODE.Leave
        ClearControl()
        If TbxWH_CODE.Text.Trim() = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = False Then
            Exit Sub
        End If
        SaveData()
        ' The reload runs even when the save failed, so the form shows the row as stored.
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl keeps the code text, so it is cleared here as well.
        TbxWH_CODE.Text = ""
        TbxWH_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The label set by LoadDetail picks the branch; re-use needs no confirmation.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
            Exit Sub
        End If
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
            DeleteData()
            ' The code box still holds the code, so LoadDetail reloads the row as the procedure
            ' left it.
            ClearControl()
            LoadDetail()
        End If
    End Sub
End Class
