' A maintenance form for a single row of CS_STOCK_AREA, keyed by the area code typed into
' TbxST_AREA. It shows the row's name, user, update time and cancel flag, and it adds, updates,
' deletes or re-uses the row through stored procedures. Every database step opens and closes the
' shared sqlconn itself, so calls must not overlap. On load, the connection string and key control
' are set up before the fields are reset and the user's rights are applied. Each action ends with
' LoadDetail, which sets the button captions from the stored row and reapplies the rights through
' CheckLevel.
Option Explicit On

Imports System.Data.SqlClient

Public Class RF012

    ''' <summary>
    ''' Puts the detail fields into the "new record" state. It leaves the key box and the enabled
    ''' states untouched, so BtnClear_Click clears the key itself.
    ''' </summary>
    Private Sub ClearControl()
        TbxAreaName.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
    End Sub

    Private Sub LoadDetail()
        Dim sql As String
        Dim dr As SqlDataReader
        Dim cmd As SqlCommand
        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            ' Style 113 formats UPDATE_TIME as day, month name, year and 24-hour time with
            ' milliseconds. The key is trimmed and bound as a parameter rather than joined into
            ' the SQL text.
            sql = " select ST_AREA, AREA_NAME, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG, CANCEL_DATE " & _
            " from CS_STOCK_AREA where ST_AREA = @ST_AREA "
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@ST_AREA", TbxST_AREA.Text.Trim)
            dr = cmd.ExecuteReader
            ' Only the first row is used. A found row switches the form to UPDATE mode. For
            ' example, CANCEL_FLAG "*" ticks the box and sets the caption to RE-USE, while any
            ' other value, including NULL (which gives ""), sets it to DELETE.
            If dr.Read Then
                TbxST_AREA.Text = dr.Item("ST_AREA").ToString
                TbxAreaName.Text = dr.Item("AREA_NAME").ToString
                TbxUserID.Text = dr.Item("USER_ID").ToString
                TbxUpdateTime.Text = dr.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(dr.Item("CANCEL_FLAG").ToString = "*", True, False)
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
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' This runs after Close because CheckLevel opens sqlconn itself. Being in Finally, it
            ' runs even when the lookup fails.
            CheckLevel()
        End Try
    End Sub

    Private Function ValidateSave() As Boolean
        If TbxST_AREA.Text.Trim = "" Then
            MsgBox("Please Fill [ST Area] Before Save.")
            TbxST_AREA.Focus()
            Return False
        End If
        If TbxAreaName.Text.Trim = "" Then
            MsgBox("Please Fill [Area Name] Before Save.")
            TbxAreaName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        ' The action code is "U" when the key control reports existing data, and "A" otherwise.
        Dim action As String = IIf(TbxST_AREA.IsDataExist, "U", "A")
        Dim cmd As SqlCommand

        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF012_PROC001]"
            cmd.Parameters.AddWithValue("@p_ACTION", action)
            cmd.Parameters.AddWithValue("@p_ST_AREA", TbxST_AREA.Text.Trim)
            ' An empty trimmed name is sent here as NULL.
            cmd.Parameters.AddWithValue("@p_AREA_NAME", IIf(TbxAreaName.Text.Trim = "", DBNull.Value, TbxAreaName.Text.Trim))
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub DeleteData()
        Dim cmd As SqlCommand
        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            ' Only the trimmed key and the logged-in user are sent; the procedure decides what
            ' deleting means.
            cmd.CommandText = "[RF012_PROC002]"
            cmd.Parameters.AddWithValue("@p_ST_AREA", TbxST_AREA.Text.Trim)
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
        Dim cmd As SqlCommand
        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            ' Same parameters as the delete procedure; only the procedure name and the message
            ' differ.
            cmd.CommandText = "[RF012_PROC003]"
            cmd.Parameters.AddWithValue("@p_ST_AREA", TbxST_AREA.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF012_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry when this form closes.
        MainMenu1.NavRF012.Enabled = True
    End Sub

    Public Sub CheckLevel()

        Dim cmd As SqlCommand = sqlconn.CreateCommand
        Dim execStmt As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = execStmt
        ' Joining LoginLevel with "" turns Nothing into an empty string, so the parameter never
        ' carries a null.
        cmd.Parameters.AddWithValue("@LEVEL", CStr(LoginLevel & ""))
        Try
            sqlconn.Open()
            Dim result As SqlDataReader = cmd.ExecuteReader()
            ' With no row for the level, or a failed query, every right is disabled.
            If result.Read() Then
                ' A right counts as granted only when its column holds "*". ADD and EDIT both gate
                ' BtnSave, so Save stays enabled only when both are "*". For example, ADD "*" with
                ' EDIT "" disables it.
                If result.Item("READ").ToString <> "*" Then
                    TbxST_AREA.Enabled = False
                End If
                If result.Item("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If result.Item("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If result.Item("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxST_AREA.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            ' A failed query also leaves every right disabled, and the error is shown to the user.
            TbxST_AREA.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message())
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub RF012_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxST_AREA.InitControl(sqlconn, "ST_AREA", "CS_STOCK_AREA")
        ClearControl()
        CheckLevel()
    End Sub

    ''' <summary>
    ''' Typing a new key and leaving the box both reset the form and reload it. A blank key stops
    ''' after the reset.
    ''' </summary>
    Private Sub TbxST_AREA_KeyChange(ByVal key As String) Handles TbxST_AREA.KeyChange
        ClearControl()
        If TbxST_AREA.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxST_AREA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxST_AREA.Leave
        ClearControl()
        If TbxST_AREA.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            ' The form reloads even if saving failed, because SaveData shows the error and returns
            ' normally. This way the captions always match the stored row.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxST_AREA.Text = ""
        TbxST_AREA.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The caption set by LoadDetail decides the action. Re-use runs without confirmation, but
        ' delete asks first.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' After deletion the form is reset and reloaded. A remaining row shows its new
                ' flag; a missing row returns the form to ADD with the delete button hidden.
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub

End Class
