' Cancel a D/O, after its siblings CSSMDO / CSSMDO3 / CSSMDO4 / CSSMTF1 / CSSMTF2: the D/O of the chosen type is
' looked up with its flags, and CANCEL calls the cancel procedure of the screen that makes that type.
Public Class CANCEL_DO

    ''' <summary>
    ''' One connection is shared by the lookup and the cancel. Each handler opens it inside its Try
    ''' and closes it in Finally, so only one call can use it at a time.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection

    ' Per type: the table, its DO_TYPE and the cancel procedure (1 F/G, 2 M/C, 3 internal F/G, 4 internal M/C, 5 special).
    Private Function TypeInfo() As String()
        ' The checks run in order and the first checked button wins. If none of these four is
        ' checked, the last line returns CS_DO with type 1. For example, Rdo4InMC gives table
        ' CS_INTERNAL_DO, DO_TYPE "1" and procedure [CS_IDO2_CANCEL].
        If Rdo2MC.Checked Then Return New String() {"CS_DO", "2", "[CS_DO3_CANCEL]"}
        If Rdo3InFG.Checked Then Return New String() {"CS_INTERNAL_DO", "2", "[CS_IDO_CANCEL]"}
        If Rdo4InMC.Checked Then Return New String() {"CS_INTERNAL_DO", "1", "[CS_IDO2_CANCEL]"}
        If Rdo5SP.Checked Then Return New String() {"CS_DO", "3", "[CS_DO4_CANCEL]"}
        Return New String() {"CS_DO", "1", "[CS_DO_CANCEL]"}
    End Function

    ''' <summary>
    ''' Empties every detail field and flag box and disables BtnCancel, so cancelling stays off
    ''' until a lookup finds a D/O that may be cancelled. TbxDONo is not touched here, so callers
    ''' clear it themselves when they need to.
    ''' </summary>
    Private Sub ClearControl()
        For Each t As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {TbxDOType, TbxDODate, TbxOutDate, TbxCustCode, TbxContractNo, TbxOrderNo, TbxCredit, TbxDueDate, TbxCustName, TbxAddress1, TbxAddress2, TbxSaleman, TbxRemark, TbxSendRem}
            t.Text = ""
        Next
        For Each c As DevExpress.XtraEditors.CheckEdit In New DevExpress.XtraEditors.CheckEdit() {ChkConsigment, ChkDO, ChkINV, ChkService, ChkTransFlag}
            c.Checked = False
        Next
        BtnCancel.Enabled = False
    End Sub

    Private Sub CANCEL_DO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Once this form closes, its menu entry can be used again.
        MainMenu.NavCANCEL_DO.Enabled = True
    End Sub

    Private Sub CANCEL_DO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string is set once here, while the connection itself is only opened
        ' inside the handlers.
        sqlconn.ConnectionString = GetSqlConnString()
        ClearControl()
    End Sub

    Private Sub Rdo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdo1FG.CheckedChanged, Rdo2MC.CheckedChanged, Rdo3InFG.CheckedChanged, Rdo4InMC.CheckedChanged, Rdo5SP.CheckedChanged
        ' A new type changes which table and DO_TYPE the number points to, so the shown D/O and
        ' its number are dropped.
        ClearControl()
        TbxDONo.Text = ""
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ' Clearing first means an empty number, a miss or an error all leave the cancel button
        ' disabled.
        ClearControl()
        If TbxDONo.Text.Trim = "" Then Exit Sub
        Dim info As String() = TypeInfo()
        ' The internal table has no invoice flag or send remark and keeps its remark in REMARK1.
        ' The query therefore puts NULL or an alias in those columns, so the reads below use the
        ' same names for both tables.
        Dim internal As Boolean = (info(0) = "CS_INTERNAL_DO")
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The *= join keeps the D/O row even when no customer matches, which leaves the
            ' customer fields empty. Only rows not yet cancelled that match both the chosen
            ' DO_TYPE and the number are read.
            sql.CommandText = " SELECT D.DO_TYPE, CONVERT(VARCHAR(30),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(30),D.OUT_DATE,103) OUT_DATE " & _
                              " , CONVERT(VARCHAR(30),D.DUE_DATE,103) DUE_DATE, D.CUST_CODE, D.CONTRACT_NO, D.ORDER_NO, D.CONSIGN_FLAG, D.DO_FLAG " & _
                              IIf(internal, " , NULL INV_FLAG, D.REMARK1 REMARKS, NULL SEND_REM ", " , D.INV_FLAG, D.REMARKS, D.SEND_REM ") & _
                              " , C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.SALEMAN, C.CREDIT " & _
                              " FROM " & info(0) & " D, CS_CUSTOMER C " & _
                              " WHERE D.CUST_CODE *= C.CUST_CODE AND D.CANCEL_FLAG IS NULL AND D.DO_TYPE = @DO_TYPE AND D.DO_NO = @DO_NO "
            sql.Parameters.AddWithValue("@DO_TYPE", info(1))
            sql.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
            ' Only the first matching row is shown, and on Exit Sub the Finally block still closes
            ' the connection.
            If Not rd.Read Then
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                Exit Sub
            End If
            TbxDOType.Text = rd("DO_TYPE").ToString
            TbxDODate.Text = rd("DO_DATE").ToString
            TbxOutDate.Text = rd("OUT_DATE").ToString
            TbxDueDate.Text = rd("DUE_DATE").ToString
            TbxCustCode.Text = rd("CUST_CODE").ToString
            TbxContractNo.Text = rd("CONTRACT_NO").ToString
            TbxOrderNo.Text = rd("ORDER_NO").ToString
            TbxCredit.Text = rd("CREDIT").ToString
            TbxCustName.Text = rd("CUST_NAME").ToString
            TbxAddress1.Text = rd("ADDRESS1").ToString
            TbxAddress2.Text = rd("ADDRESS2").ToString
            TbxSaleman.Text = rd("SALEMAN").ToString
            TbxRemark.Text = rd("REMARKS").ToString
            TbxSendRem.Text = rd("SEND_REM").ToString
            ' A flag counts as set only when it is "*", so any other value, NULL included, leaves
            ' the box unchecked. For an internal D/O, INV_FLAG is always NULL, which means only
            ' DO_FLAG can block the cancel.
            ChkConsigment.Checked = (rd("CONSIGN_FLAG").ToString = "*")
            ChkDO.Checked = (rd("DO_FLAG").ToString = "*")
            ChkINV.Checked = (rd("INV_FLAG").ToString = "*")
            ' A posted or invoiced D/O cannot be cancelled here.
            BtnCancel.Enabled = Not (ChkDO.Checked Or ChkINV.Checked)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Any answer other than Yes stops before the database is touched.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            ' The procedure is taken from the type buttons at click time. Changing the type clears
            ' the form and disables this button, so it matches the type of the last lookup.
            sql.CommandText = TypeInfo()(2)
            ' The number is read again from the text box, not from the looked-up row.
            sql.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
            sql.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sql.ExecuteNonQuery()
            MsgBox("Data Cancelled.")
            ' After a successful cancel the form is reset, and the button stays disabled until
            ' another lookup.
            ClearControl()
            TbxDONo.Text = ""
        Catch ex As Exception
            ' Errors, including those raised by the procedure, are only shown, and the form keeps
            ' its values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        ' Focus goes back to the number box, and leaving it runs the lookup again.
        TbxDONo.Focus()
    End Sub
End Class
