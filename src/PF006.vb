Imports System.Data.SqlClient
Public Class PF006
    ''' <summary>
    ''' Resets every detail field to empty or unchecked before a lookup, so values from a previous
    ''' D/O never linger. It also re-enables BtnSave, and only the CheckLevel calls inside
    ''' LoadDetail turn it off again.
    ''' </summary>
    Private Sub ClearControl()
        TbxDOType.Text = ""
        ChkDOFlag.Checked = False
        ChkInvFlag.Checked = False
        ChkConsignFlag.Checked = False
        TbxDODate.Text = ""
        TbxOutDate.Text = ""
        TbxCustCode.Text = ""
        TbxContractNo.Text = ""
        TbxOrderNo.Text = ""
        TbxCredit.Text = ""
        TbxDueDate.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxSaleman.Text = ""
        TbxRemark.Text = ""
        TbxSendRem.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
        BtnSave.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads the D/O named in TbxDO_NO into the form, reading from the regular or the internal D/O
    ''' table as chosen by RdoDOType. CheckLevel opens and closes the same sqlconn, so it is called
    ''' before the connection is opened here and again after it is closed.
    ''' </summary>
    Private Sub LoadDetail()
        CheckLevel()
        ' A level without the READ right has TbxDO_NO disabled by CheckLevel, and nothing is
        ' looked up.
        If Not TbxDO_NO.Enabled Then Exit Sub
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand

            ' Both queries return the same column names, so the reader code below serves both. The
            ' internal table has no VAT, INV_FLAG or SEND_REM columns, so those come back NULL and
            ' REMARK1 is aliased to REMARK. The *= join still returns the D/O when no customer row
            ' matches, leaving CREDIT, name and addresses empty. Style 103 formats dates as
            ' dd/mm/yyyy, and style 113 gives the update time with seconds.
            If RdoDOType.SelectedIndex = 0 Then
                cmd.CommandText = " " _
                                               & "SELECT D.DO_NO, D.VAT_NO  " _
                                               & ", D.DO_FLAG, D.INV_FLAG, D.CONSIGN_FLAG  " _
                                               & ", D.DO_TYPE  " _
                                               & ", CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE  " _
                                               & ", D.CONTRACT_NO, D.ORDER_NO, C.CREDIT  " _
                                               & ", CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE  " _
                                               & ", C.CUST_NAME, C.ADDRESS1, C.ADDRESS2  " _
                                               & ", D.SALEMAN, D.REMARKS REMARK, D.SEND_REM  " _
                                               & ", D.USER_ID, CONVERT(VARCHAR(30),D.UPDATE_TIME,113) UPDATE_TIME  " _
                                               & ", D.CANCEL_FLAG  " _
                                               & "FROM CS_CUSTOMER C, CS_DO D  " _
                                               & "WHERE D.CUST_CODE *= C.CUST_CODE  " _
                                               & "AND D.DO_NO = @DO_NO " _
                                               & ""
            Else
                cmd.CommandText = " " _
                                             & "SELECT D.DO_NO  " _
                                             & ", D.DO_FLAG, NULL INV_FLAG, D.CONSIGN_FLAG  " _
                                             & ", D.DO_TYPE  " _
                                             & ", CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE  " _
                                             & ", D.CONTRACT_NO, D.ORDER_NO, C.CREDIT  " _
                                             & ", CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE  " _
                                             & ", C.CUST_NAME, C.ADDRESS1, C.ADDRESS2  " _
                                             & ", D.SALEMAN, D.REMARK1 REMARK, NULL SEND_REM  " _
                                             & ", D.USER_ID, CONVERT(VARCHAR(30),D.UPDATE_TIME,113) UPDATE_TIME  " _
                                             & ", D.CANCEL_FLAG  " _
                                             & "FROM CS_CUSTOMER C, CS_Internal_DO D  " _
                                             & "WHERE D.CUST_CODE *= C.CUST_CODE  " _
                                             & "AND D.DO_NO = @DO_NO " _
                                             & ""
            End If

            cmd.Parameters.AddWithValue("@DO_NO", TbxDO_NO.Text.Trim)
            Dim rd As SqlDataReader
            rd = cmd.ExecuteReader
            ' At most one row is read for the number. When no row is found, every field stays
            ' cleared and saving is disabled.
            If rd.Read = True Then
                TbxDO_NO.Text = rd.Item("DO_NO").ToString
                TbxDOType.Text = rd.Item("DO_TYPE").ToString
                ' A flag is set only when its column holds "*". A NULL reads as "", so for
                ' internal D/Os ChkInvFlag is always unchecked.
                ChkDOFlag.Checked = IIf(rd.Item("DO_FLAG").ToString = "*", True, False)
                ChkInvFlag.Checked = IIf(rd.Item("INV_FLAG").ToString = "*", True, False)
                ChkConsignFlag.Checked = IIf(rd.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxDODate.Text = rd.Item("DO_DATE").ToString
                TbxOutDate.Text = rd.Item("OUT_DATE").ToString
                TbxCustCode.Text = rd.Item("CUST_CODE").ToString
                TbxContractNo.Text = rd.Item("CONTRACT_NO").ToString
                TbxOrderNo.Text = rd.Item("ORDER_NO").ToString
                TbxCredit.Text = rd.Item("CREDIT").ToString
                TbxDueDate.Text = rd.Item("DUE_DATE").ToString
                TbxCustName.Text = rd.Item("CUST_NAME").ToString
                TbxAddress1.Text = rd.Item("ADDRESS1").ToString
                TbxAddress2.Text = rd.Item("ADDRESS2").ToString
                TbxSaleman.Text = rd.Item("SALEMAN").ToString
                TbxRemark.Text = rd.Item("REMARK").ToString
                TbxSendRem.Text = rd.Item("SEND_REM").ToString
                TbxUserID.Text = rd.Item("USER_ID").ToString
                TbxUpdateTime.Text = rd.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(rd.Item("CANCEL_FLAG").ToString = "*", True, False)
                ' Saving is enabled here for any found row. The CheckLevel call in Finally then
                ' turns it off again if the level lacks the ADD or EDIT right.
                BtnSave.Enabled = True
            Else
                BtnSave.Enabled = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

            CheckLevel()
        End Try
    End Sub
    ''' <summary>
    ''' The only check before saving is that a D/O number is present.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxDO_NO.Text = "" Then
            MsgBox("Please Fill [D/O No.] Before Save.")
            TbxDO_NO.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Sends the editable fields to the stored procedure, which does the actual write. Errors are
    ''' shown in a message box and not rethrown, so BtnSave_Click goes on to reload in every case.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PF006_PROC001]"

            ' "1" marks a regular D/O and "2" an internal one, matching the table choice in
            ' LoadDetail and RdoDOType_SelectedIndexChanged.
            cmd.Parameters.AddWithValue("@p_TYPE", IIf(RdoDOType.SelectedIndex = 0, "1", "2"))

            cmd.Parameters.AddWithValue("@p_DO_NO", TbxDO_NO.Text.Trim)
            ' Empty text is sent as DBNull. A filled date box is converted from the on-screen date
            ' format by DateFunction.ThDate2DBDate before it is sent.
            cmd.Parameters.AddWithValue("@p_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_CONTRACT_NO", IIf(TbxContractNo.Text.Trim = "", DBNull.Value, TbxContractNo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_ORDER_NO", IIf(TbxOrderNo.Text.Trim = "", DBNull.Value, TbxOrderNo.Text))
            cmd.Parameters.AddWithValue("@p_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDueDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_REMARKS", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            cmd.Parameters.AddWithValue("@p_SEND_REM", IIf(TbxSendRem.Text.Trim = "", DBNull.Value, TbxSendRem.Text.Trim))

            ' The stored record takes the logged-in user, not the user ID shown on screen.
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub PF006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the form's menu entry once the form closes.
        MainMenu.NavPF006.Enabled = True
    End Sub
    ''' <summary>
    ''' Applies the logged-in user's rights from the CS_USER_LEVEL row matching their level. Each
    ''' right is one column: READ gates the D/O number box, ADD and EDIT together gate saving, and
    ''' DELETE gates the cancelled checkbox.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmd As SqlClient.SqlCommand
        cmd = sqlconn.CreateCommand
        Dim SqlString As String
        SqlString = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "

        cmd.CommandText = SqlString
        ' Concatenating with "" turns a Nothing level into an empty string, so the parameter
        ' always has a value. That empty value then matches no row.
        cmd.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel & "")

        Try
            sqlconn.Open()
            Dim rd As SqlClient.SqlDataReader
            rd = cmd.ExecuteReader
            If rd.Read = True Then
                ' A right is granted only by "*". If the level has no row, or the query fails,
                ' every right is disabled. These checks only ever disable controls.
                If rd("READ").ToString <> "*" Then
                    TbxDO_NO.Enabled = False
                End If
                If rd("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If rd("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If rd("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                End If
            Else
                TbxDO_NO.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
            End If

        Catch ex As Exception
            TbxDO_NO.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
    Private Sub PF006_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before any lookup, because InitControl receives the
        ' same connection.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        ' Binds the number box's lookup to the regular D/O table, the same table used when
        ' RdoDOType index is 0.
        TbxDO_NO.InitControl(sqlconn, "DO_NO", "CS_DO")
        ClearControl()
    End Sub



    ''' <summary>
    ''' Every key change clears the form first. It then reloads only when a number is present, so a
    ''' blanked box leaves an empty form.
    ''' </summary>
    Private Sub TbxDO_NO_KeyChange(ByVal key As String) Handles TbxDO_NO.KeyChange
        ClearControl()

        If TbxDO_NO.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Leaving the box repeats the key-change lookup, so a number typed or pasted without a
    ''' KeyChange still gets loaded.
    ''' </summary>
    Private Sub TbxDO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDO_NO.Leave
        ClearControl()
        If TbxDO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Switching the D/O kind rebinds the number lookup to the matching table. It then clears both
    ''' the details and the number, since a number from one table means nothing in the other.
    ''' </summary>
    Private Sub RdoDOType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoDOType.SelectedIndexChanged
        If RdoDOType.SelectedIndex = 0 Then
            TbxDO_NO.InitControl(sqlconn, "DO_NO", "CS_DO")
        Else
            TbxDO_NO.InitControl(sqlconn, "DO_NO", "CS_Internal_DO")
        End If
        ClearControl()
        TbxDO_NO.Text = ""
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not ValidateSave() Then Exit Sub

        SaveData()
        ' Reloading after the save shows the stored values, including the new update time, and
        ' re-applies the user's rights to the buttons.
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Resets the whole form, including the number, and returns focus so the next D/O can be
    ''' entered.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDO_NO.Text = ""
        TbxDO_NO.Focus()
    End Sub
End Class
