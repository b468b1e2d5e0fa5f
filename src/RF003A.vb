' Maintains one material-specification record, looked up by the value in TbxMAT_SPEC, through a
' form that loads, adds, updates, cancels and restores it. A key change or leaving the key box
' clears the detail fields and calls LoadDetail, which fills them from CS_MATERIAL_SPEC and sets
' the save and delete buttons to match the row. The save and delete buttons call stored procedures
' and then reload, so the button captions always come from the database. All database work shares
' the single sqlconn, and each method opens and closes it within its own call. CheckLevel runs
' after loading and after every detail load to disable controls by the user's level.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class RF003A
    ''' <summary>
    ''' Resets the detail fields to the state for a new record, with the ADD caption and the delete
    ''' button hidden. TbxMAT_SPEC is left as it is so the key the user typed survives for
    ''' LoadDetail.
    ''' </summary>
    Private Sub ClearControl()
        Me.RdoChromate.SelectedIndex = 0
        Me.TbxMillNo.Text = ""
        Me.TbxHardness.Text = ""
        Me.TbxAlloy.Text = ""
        Me.TbxTemper.Text = ""
        Me.TbxSurface.Text = ""
        Me.TbxStandard.Text = ""
        Me.TbxCommodityCode.Text = ""
        Me.TbxHSCode.Text = ""
        Me.TbxDensity.Text = ""
        Me.LueAlloyID.Text = ""
        Me.TbxRemark.Text = ""
        Me.CboAbbrABV.EditValue = Nothing
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        Me.BtnSave.Text = "ADD"
        Me.ChkCancelled.Checked = False
        Me.BtnDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Fills the form from the row whose MAT_SPEC equals the trimmed key. When no row matches, the
    ''' fields stay as ClearControl left them and the form offers ADD.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            Me.sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            cmd.CommandText = " select MAT_SPEC, CHROMATE_CODE, MILL_NO, REMARK " & _
                    " , COMMODITY_CODE, Hardness, ALLOY, TEMPER, SURFACE, STANDARD, HS_CODE, DENSITY, ALLOY_ID " & _
                    " , USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG, ALLOY_ABV " & _
                    " from CS_MATERIAL_SPEC " & _
                    " where MAT_SPEC = @MAT_SPEC "

            cmd.Parameters.AddWithValue("@MAT_SPEC", Me.TbxMAT_SPEC.Text.Trim)

            Dim dr As SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                Me.TbxMAT_SPEC.Text = dr("MAT_SPEC").ToString
                ' Only "C" selects index 0, and any other code, including null, selects 1.
                ' SaveData writes index 1 back as "N".
                Me.RdoChromate.SelectedIndex = IIf(dr("CHROMATE_CODE").ToString = "C", 0, 1)
                Me.TbxMillNo.Text = dr("MILL_NO").ToString
                Me.TbxHardness.Text = dr("Hardness").ToString
                Me.TbxAlloy.Text = dr("ALLOY").ToString
                Me.TbxTemper.Text = dr("TEMPER").ToString
                Me.TbxSurface.Text = dr("SURFACE").ToString
                Me.TbxStandard.Text = dr("STANDARD").ToString
                Me.TbxCommodityCode.Text = dr("COMMODITY_CODE").ToString
                Me.TbxHSCode.Text = dr("HS_CODE").ToString
                Me.TbxDensity.Text = dr("DENSITY").ToString
                Me.LueAlloyID.EditValue = dr("ALLOY_ID").ToString
                Me.TbxRemark.Text = dr("REMARK").ToString
                CboAbbrABV.EditValue = dr("ALLOY_ABV")
                Me.TbxUserID.Text = dr("USER_ID").ToString
                Me.TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                ' A row counts as cancelled only when CANCEL_FLAG holds "*". The caption set just
                ' below is what BtnDelete_Click tests to choose between restoring and deleting.
                Me.ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                Me.BtnSave.Text = "UPDATE"
                If Me.ChkCancelled.Checked Then
                    Me.BtnDelete.Text = "RE-USE"
                Else
                    Me.BtnDelete.Text = "DELETE"
                End If
                Me.BtnDelete.Visible = True
            Else
                Me.BtnSave.Text = "ADD"
                Me.BtnDelete.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection must be closed before CheckLevel runs, because CheckLevel opens the
            ' same sqlconn again. CheckLevel runs on every path, so permissions are reapplied
            ' after the buttons are reset.
            Me.sqlconn.Close()
            Me.CheckLevel()
        End Try
    End Sub
    Private Function ValidateSave() As Boolean
        If Me.TbxMAT_SPEC.Text.Trim = "" Then
            MsgBox("Please Fill [Mat Spec] Before Save.")
            Me.TbxMAT_SPEC.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        ' The action is decided before the connection opens: "U" when the key control reports an
        ' existing row, otherwise "A".
        Dim _Action As String = IIf(Me.TbxMAT_SPEC.IsDataExist, "U", "A")
        Try
            Me.sqlconn.Open()
            Dim cmd As SqlCommand = Me.sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF003A_PROC001]"
            cmd.Parameters.AddWithValue("@p_ACTION", _Action)
            cmd.Parameters.AddWithValue("@p_mat_spec", Me.TbxMAT_SPEC.Text.Trim)
            cmd.Parameters.AddWithValue("@p_chromate_code", IIf(Me.RdoChromate.SelectedIndex = 0, "C", "N"))
            ' Blank or whitespace-only text boxes are sent as DBNull, not as empty strings. The
            ' same applies to each optional field below.
            cmd.Parameters.AddWithValue("@p_mill_no", IIf(Me.TbxMillNo.Text.Trim = "", DBNull.Value, Me.TbxMillNo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_commodity_code", IIf(Me.TbxCommodityCode.Text.Trim = "", DBNull.Value, Me.TbxCommodityCode.Text.Trim))
            cmd.Parameters.AddWithValue("@p_hardness", IIf(Me.TbxHardness.Text.Trim = "", DBNull.Value, Me.TbxHardness.Text.Trim))
            cmd.Parameters.AddWithValue("@p_alloy", IIf(Me.TbxAlloy.Text.Trim = "", DBNull.Value, Me.TbxAlloy.Text.Trim))
            cmd.Parameters.AddWithValue("@p_temper", IIf(Me.TbxTemper.Text.Trim = "", DBNull.Value, Me.TbxTemper.Text.Trim))
            cmd.Parameters.AddWithValue("@p_surface", IIf(Me.TbxSurface.Text.Trim = "", DBNull.Value, Me.TbxSurface.Text.Trim))
            cmd.Parameters.AddWithValue("@p_standard", IIf(Me.TbxStandard.Text.Trim = "", DBNull.Value, Me.TbxStandard.Text.Trim))
            cmd.Parameters.AddWithValue("@p_HS_CODE", IIf(Me.TbxHSCode.Text.Trim = "", DBNull.Value, Me.TbxHSCode.Text.Trim))
            cmd.Parameters.AddWithValue("@p_DENSITY", IIf(Me.TbxDensity.Text.Trim = "", DBNull.Value, Me.TbxDensity.Text.Trim))
            ' Convert.ToString turns a Nothing or DBNull EditValue into "". Choosing the blank
            ' alloy row inserted at load therefore sends DBNull.
            cmd.Parameters.AddWithValue("@p_ALLOY_ID", IIf(Convert.ToString(Me.LueAlloyID.EditValue) = "", DBNull.Value, Convert.ToString(Me.LueAlloyID.EditValue)))
            cmd.Parameters.AddWithValue("@p_remark", IIf(Me.TbxRemark.Text.Trim = "", DBNull.Value, Me.TbxRemark.Text.Trim))
            cmd.Parameters.AddWithValue("@p_ALLOY_ABV", IIf(Convert.ToString(Me.CboAbbrABV.EditValue) = "", DBNull.Value, Convert.ToString(Me.CboAbbrABV.EditValue)))
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the delete procedure for the trimmed key, passing the login user. What happens to the
    ''' row is decided by the procedure, and BtnDelete_Click reloads afterwards to show the result.
    ''' </summary>
    Private Sub DeleteData()
        Try
            Me.sqlconn.Open()
            Dim cmd As SqlCommand = Me.sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF003A_PROC002]"
            cmd.Parameters.AddWithValue("@p_mat_spec", Me.TbxMAT_SPEC.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Restores a cancelled record through its own procedure, using the same parameters as
    ''' DeleteData.
    ''' </summary>
    Private Sub ReUseData()
        Try
            Me.sqlconn.Open()
            Dim cmd As SqlCommand = Me.sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF003A_PROC003]"
            cmd.Parameters.AddWithValue("@p_mat_spec", Me.TbxMAT_SPEC.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    Private Sub RF003A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form when the form closes.
        My.Forms.MainMenu1.NavRF003A.Enabled = True
    End Sub
    ''' <summary>
    ''' This only ever disables controls and never re-enables them. A permission counts only when
    ''' its column holds "*". ADD and EDIT both gate BtnSave, so lacking either one blocks both
    ''' adding and updating. If no row matches the level or the query fails, every right is disabled.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmd As SqlCommand = Me.sqlconn.CreateCommand

        Dim strCmd As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] " & _
            "WHERE [LEVEL] = @LEVEL "

        cmd.CommandText = strCmd
        ' Concatenating with "" turns a Nothing login level into an empty string, so the parameter
        ' always has a value.
        cmd.Parameters.AddWithValue("@LEVEL", "" & Configuration.LoginLevel)
        Try
            Me.sqlconn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader

            If dr.Read() Then
                ' A DBNull column converts to "" and so counts as not granted.
                If Not dr("READ").ToString = "*" Then
                    Me.TbxMAT_SPEC.Enabled = False
                End If

                If Not dr("ADD").ToString = "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If Not dr("EDIT").ToString = "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If Not dr("DELETE").ToString = "*" Then
                    Me.ChkCancelled.Enabled = False
                    Me.BtnDelete.Enabled = False
                End If


            Else
                Me.TbxMAT_SPEC.Enabled = False
                Me.BtnSave.Enabled = False
                Me.ChkCancelled.Enabled = False
                Me.BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            Me.TbxMAT_SPEC.Enabled = False
            Me.BtnSave.Enabled = False
            Me.ChkCancelled.Enabled = False
            Me.BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub
    Private Sub RF003A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before anything below uses sqlconn.
        Me.sqlconn.ConnectionString = Configuration.GetSqlConnString
        Me.TbxMAT_SPEC.InitControl(Me.sqlconn, "MAT_SPEC", "CS_MATERIAL_SPEC")

        Try
            ' Fill opens and closes the connection itself, so no explicit Open is needed here.
            Dim da As New SqlClient.SqlDataAdapter()
            da.SelectCommand = Me.sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select ALLOY_ID, ALLOY from CS_SCRAP_ALLOY order by ALLOY_ID"
            Dim dt As New DataTable
            da.Fill(dt)
            Dim dr As DataRow
            ' A blank row is placed first. Its ALLOY is "" and its ALLOY_ID is left null, so the
            ' lookup offers "no alloy".
            dr = dt.NewRow
            dr("ALLOY") = ""
            dt.Rows.InsertAt(dr, 0)
            Me.LueAlloyID.Properties.DataSource = dt
            Me.LueAlloyID.Properties.DisplayMember = "ALLOY"
            Me.LueAlloyID.Properties.ValueMember = "ALLOY_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim strCmdSearch As String = "select min(commodity_code) commodity_code, commodity_name " _
                & "from CS_commodity " _
                & "where commodity_name like '@_KEY' + '%' " _
                & " group by commodity_name order by commodity_name"
        Dim strCmdFind As String = "select min(commodity_code) commodity_code, commodity_name " _
                & "from cs_commodity " _
                & "where commodity_name = @KEY group by commodity_name order by commodity_name"
        Dim prop As New DevExpress.XtraEditors.Mask.MaskProperties
        ' Gives the commodity box a prefix-search query and an exact-match query over commodity
        ' names. Each returns the lowest code for a name.
        Me.TbxCommodityCode.InitControl(Me.sqlconn, "commodity_name", strCmdSearch, strCmdFind, prop, False)
        ' The form starts in the empty ADD state, and the permission check then disables controls
        ' the level does not grant.
        Me.ClearControl()
        Me.CheckLevel()
    End Sub

    ''' <summary>
    ''' A key change always clears the stale detail first. A blank key stops there, so no lookup
    ''' runs for an empty MAT_SPEC.
    ''' </summary>
    Private Sub TbxMAT_SPEC_KeyChange(ByVal key As String) Handles TbxMAT_SPEC.KeyChange
        Me.ClearControl()
        If Me.TbxMAT_SPEC.Text.Trim = "" Then
            Exit Sub
        End If
        Me.LoadDetail()
    End Sub
    Private Sub TbxMAT_SPEC_Leave( _
        ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_SPEC.Leave

        ' This repeats the KeyChange sequence, so leaving the box also reloads for whatever key it
        ' then holds.
        Me.ClearControl()
        If Me.TbxMAT_SPEC.Text.Trim = "" Then
            Exit Sub
        End If
        Me.LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Saving stops when the key is blank. ValidateSave has already shown a message and moved
        ' focus.
        If Not Me.ValidateSave() Then
            Exit Sub
        End If
        Me.SaveData()
        ' Reloading after the save switches the caption to UPDATE and shows the delete button once
        ' the row exists. This reload also runs when SaveData reported an error.
        Me.LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Me.ClearControl()
        ' ClearControl leaves the key box alone, so it is cleared here to start a fresh entry.
        Me.TbxMAT_SPEC.Text = ""
        Me.TbxMAT_SPEC.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' Restoring runs without a confirmation prompt, while deleting asks for one.
        If Me.BtnDelete.Text = "RE-USE" Then
            Me.ReUseData()
            Me.LoadDetail()
            Exit Sub
        End If
        If Windows.Forms.MessageBox.Show("Do You Want to Delete this Data ?", _
            "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Me.DeleteData()
            ' Clearing before the reload means the form shows only what the database now holds for
            ' this key: the full record with RE-USE if it still exists, or the empty ADD state if
            ' it does not.
            Me.ClearControl()
            Me.LoadDetail()
        End If
    End Sub
End Class
