' Maintains process records in CS_PROCESS. A key typed into TbxPROCESS triggers a lookup that
' fills the detail fields, switches the save button between ADD and UPDATE, and switches the
' delete button between DELETE and RE-USE. Adds, updates, deletes and re-uses run stored
' procedures with the login user, and each button handler reloads the key afterwards so the
' buttons match the row's new state. All methods share one sqlconn, opening it and closing it in
' Finally, so no call may start while another holds it open. At load and after every lookup,
' CheckLevel disables the controls the login level has no right to.
Imports System.Data.SqlClient
Public Class RF007

  ''' <summary>
  ''' Resets only the detail fields to add mode and leaves the key untouched, so the key handlers
  ''' can clear stale values before a lookup. BtnClear empties the key separately.
  ''' </summary>
  Private Sub ClearControl()
    TbxProcessName.Text = ""

    TbxUserID.Text = ""
    TbxUpdateTime.Text = ""
    BtnSave.Text = "ADD"

    ChkCancelled.Checked = False
    BtnDelete.Visible = False
  End Sub

  Private Sub LoadDetail()
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
      sqlcmd.CommandText = " select PROCESS, PROCESS_NAME, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG  from CS_PROCESS where PROCESS = @PROCESS "
      sqlcmd.Parameters.AddWithValue("@PROCESS", TbxPROCESS.Text.Trim())
      Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
      If sdr.Read = True Then
        TbxPROCESS.Text = sdr.Item("PROCESS").ToString
        TbxProcessName.Text = sdr.Item("PROCESS_NAME").ToString
        TbxUserID.Text = sdr.Item("USER_ID").ToString
        TbxUpdateTime.Text = sdr.Item("UPDATE_TIME").ToString

        ' Only "*" counts as cancelled. NULL becomes "" through ToString, so it leaves the box
        ' unchecked.
        ChkCancelled.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", True, False)

        BtnSave.Text = "UPDATE"

        ' A cancelled row offers RE-USE instead of DELETE. BtnDelete_Click chooses its action by
        ' comparing against this exact text.
        If ChkCancelled.Checked = True Then
          BtnDelete.Text = "RE-USE"
        Else
          BtnDelete.Text = "DELETE"
        End If

        BtnDelete.Visible = True
      Else
        ' No row matches the key, so the form stays ready to add it as a new record.
        BtnSave.Text = "ADD"
        BtnDelete.Visible = False
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()

      ' CheckLevel opens sqlconn itself, so it must run after the Close above. Calling it inside
      ' the Try would fail on an already open connection.
      CheckLevel()
    End Try
  End Sub

  Private Function ValidateSave() As Boolean
    If TbxPROCESS.Text.Trim() = "" Then
      MsgBox("Please Fill [Process] Before Save.")
      TbxPROCESS.Focus()
      Return False
    ElseIf TbxProcessName.Text.Trim() = "" Then
      MsgBox("Please Fill [Process Name] Before Save.")
      TbxProcessName.Focus()
      Return False
    End If

    Return True
  End Function

  Private Sub SaveData()
    ' Sends "U" when TbxPROCESS reports the key already exists and "A" otherwise, so one button
    ' both adds and updates.
    Dim ACTION As String = IIf(TbxPROCESS.IsDataExist = True, "U", "A")
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
      sqlcmd.CommandType = CommandType.StoredProcedure
      sqlcmd.CommandText = "[RF007_PROC001]"
      sqlcmd.Parameters.AddWithValue("@p_ACTION", ACTION)
      sqlcmd.Parameters.AddWithValue("@p_process", TbxPROCESS.Text.Trim())
      ' Validation checks the trimmed text, so a name of only spaces does not reach this point.
      sqlcmd.Parameters.AddWithValue("@p_process_name", IIf(TbxProcessName.Text.Trim() = "", DBNull.Value, TbxProcessName.Text.Trim()))
      sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
      sqlcmd.ExecuteNonQuery()

      MsgBox("Save Data Completed.")
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  Private Sub DeleteData()
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
      sqlcmd.CommandType = CommandType.StoredProcedure
      sqlcmd.CommandText = "[RF007_PROC002]"
      sqlcmd.Parameters.AddWithValue("@p_process", TbxPROCESS.Text.Trim())
      sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
      sqlcmd.ExecuteNonQuery()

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
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
      sqlcmd.CommandType = CommandType.StoredProcedure
      sqlcmd.CommandText = "[RF007_PROC003]"
      sqlcmd.Parameters.AddWithValue("@p_process", TbxPROCESS.Text.Trim())
      sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
      sqlcmd.ExecuteNonQuery()

      MsgBox("Recover Data Completed.")
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  Sub CheckLevel()

    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
    Dim SQL As String

    SQL = "SELECT * FROM [CSN_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
    sqlcmd.CommandText = SQL
    ' A missing login level is sent as an empty string rather than NULL.
    sqlcmd.Parameters.AddWithValue("@LEVEL", If(Configuration.LoginLevel Is Nothing, "", Configuration.LoginLevel.ToString))

    Try

      sqlconn.Open()

      Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
      ' Permissions only ever disable controls and never re-enable them. If no level row matches
      ' or the query fails, everything is restricted.
      If sdr.Read = True Then
        'ADD,DELETE,EDIT,[READ],[PRINT],[SAVE]

        If sdr.Item("READ").ToString <> "*" Then TbxPROCESS.Enabled = False
        If sdr.Item("ADD").ToString <> "*" Then BtnSave.Enabled = False
        ' ADD and EDIT both gate the same button, so lacking either right disables saving in both
        ' modes.
        If sdr.Item("EDIT").ToString <> "*" Then BtnSave.Enabled = False
        ' In a single-line If, the statement after the colon also belongs to Then. Both delete
        ' controls are disabled only when the DELETE right is missing.
        If sdr.Item("DELETE").ToString <> "*" Then ChkCancelled.Enabled = False : BtnDelete.Enabled = False

      Else
        TbxPROCESS.Enabled = False : BtnSave.Enabled = False : ChkCancelled.Enabled = False : BtnDelete.Enabled = False
      End If

    Catch ex As Exception
      TbxPROCESS.Enabled = False : BtnSave.Enabled = False : ChkCancelled.Enabled = False : BtnDelete.Enabled = False
      MessageBox.Show(ex.Message)
    Finally
      sqlconn.Close()

    End Try
  End Sub

  Private Sub RF007_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' Re-enables the menu entry for this form once the form has closed.
    My.Forms.MainMenu1.NavRF007.Enabled = True
  End Sub

  Private Sub RF007_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ' The connection string must be set before InitControl receives sqlconn.
    sqlconn.ConnectionString = Configuration.GetSqlConnString
    TbxPROCESS.InitControl(sqlconn, "PROCESS", "CS_PROCESS")
    ClearControl()
    CheckLevel()
  End Sub

  Private Sub TbxPROCESS_KeyChange(ByVal key As String) Handles TbxPROCESS.KeyChange
    ClearControl()
    ' A blank key stops after clearing, so no lookup runs and the form stays in add mode.
    If TbxPROCESS.Text.Trim = "" Then
      Exit Sub
    End If
    LoadDetail()
  End Sub

  ''' <summary>
  ''' Leaving the box repeats the same clear-and-lookup as a key change, so a lookup can run twice
  ''' for one entry.
  ''' </summary>
  Private Sub TbxPROCESS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPROCESS.Leave
    ClearControl()
    If TbxPROCESS.Text.Trim = "" Then
      Exit Sub
    End If
    LoadDetail()
  End Sub

  Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
    If ValidateSave() = True Then
      SaveData()
      ' The reload turns a just-added row into UPDATE mode and refreshes the user and time fields.
      LoadDetail()
    End If
  End Sub

  Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
    ClearControl()
    TbxPROCESS.Text = ""
    TbxPROCESS.Focus()
  End Sub

  Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
    If BtnDelete.Text = "RE-USE" Then
      ' Re-use runs without a confirmation, unlike delete.
      ReUseData()
      LoadDetail()
    Else
      If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
        DeleteData()
        ' Clearing first means the fields afterwards show only what the reload finds for the key.
        ClearControl()
        LoadDetail()
      End If
    End If
  End Sub

End Class
