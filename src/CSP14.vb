' Consignment stock transfer, after its sibling CSP12: a consigned F/G D/O is looked up with its lines;
' SAVE posts it with the delivery date (CSP12_PROC001), DELETE undoes the posting (CSP12_PROC002).
Public Class CSP14

    ''' <summary>
    ''' One connection is shared by the D/O lookup and Post. Each use opens it and closes it in a
    ''' Finally, so these calls must not overlap.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection
    ''' <summary>
    ''' Holds the D/O lines in Table1, which Load adds before binding the grid. ClearControl empties
    ''' it so a new lookup never shows rows left over from the previous D/O.
    ''' </summary>
    Private DataSet1 As New DataSet("NewDataSet")

    ''' <summary>
    ''' Disables both buttons so nothing can be posted until a lookup finds a D/O. TbxDONo is left
    ''' untouched, which lets the Leave handler reset everything and still read the number typed.
    ''' </summary>
    Private Sub ClearControl()
        For Each t As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {TbxDODate, TbxDeliveryDate, TbxContractNo, TbxDueDate, TbxTerm, TbxSaleman, TbxCustomer, TbxOrderNo}
            t.Text = ""
        Next
        ChkConsigment.Checked = False
        DataSet1.Clear()
        BtnSave.Enabled = False
        BtnDelete.Enabled = False
    End Sub

    Private Sub CSP14_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavCSP14.Enabled = True
    End Sub

    Private Sub CSP14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ' The table must exist before the grid is bound, and before the Leave handler fills it by
        ' name.
        DataSet1.Tables.Add("Table1")
        GridControl1.DataSource = DataSet1
        ClearControl()
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ClearControl()
        ' With a blank number the form stays cleared and both buttons stay disabled.
        If TbxDONo.Text.Trim = "" Then Exit Sub
        ' Stays Nothing unless a header row is read. It receives DO_FLAG, which decides at the end
        ' which button is enabled.
        Dim posted As String = Nothing
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Only uncancelled D/Os with CONSIGN_FLAG '*' match, so the check box is simply ticked
            ' when a row is found. The customer join is an outer join, so a D/O without a customer
            ' still comes back with empty customer fields. Dates come back as text using style
            ' 103.
            sql.CommandText = " SELECT D.DO_FLAG, CONVERT(VARCHAR,D.DO_DATE,103) DO_DATE, D.CONTRACT_NO, D.ORDER_NO, C.CREDIT " & _
                              " , CONVERT(VARCHAR(30),D.DUE_DATE,103) DUE_DATE, C.CUST_NAME, C.SALEMAN, D.CONSIGN_FLAG " & _
                              " , CONVERT(VARCHAR(30),D.OUT_DATE,103) OUT_DATE " & _
                              " FROM CS_DO D, CS_CUSTOMER C " & _
                              " WHERE D.CUST_CODE *= C.CUST_CODE AND D.CANCEL_FLAG IS NULL AND D.CONSIGN_FLAG = '*' AND D.DO_NO = @DO_NO "
            sql.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
            If rd.Read Then
                TbxDODate.Text = rd("DO_DATE").ToString
                TbxContractNo.Text = rd("CONTRACT_NO").ToString
                TbxOrderNo.Text = rd("ORDER_NO").ToString
                TbxTerm.Text = rd("CREDIT").ToString
                TbxDueDate.Text = rd("DUE_DATE").ToString
                TbxCustomer.Text = rd("CUST_NAME").ToString
                TbxSaleman.Text = rd("SALEMAN").ToString
                ChkConsigment.Checked = True
                ' Fills the date shown from OUT_DATE; when it is empty the user must type one
                ' before SAVE.
                TbxDeliveryDate.Text = rd("OUT_DATE").ToString
                posted = rd("DO_FLAG").ToString
            Else
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On an error the lines are not loaded and both buttons stay disabled.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        Try
            Dim da As New SqlClient.SqlDataAdapter(" SELECT DI.PACK_NO, DI.MAT_CODE, DI.SIZE, DI.DO_QTY, DI.DO_WT FROM CS_DO_ITEM DI " & _
                                                   " WHERE DI.CANCEL_FLAG IS NULL AND DI.DO_NO = @DO_NO ORDER BY DI.ITEM ", sqlconn)
            da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            ' The connection is closed here, so Fill opens it and closes it again by itself.
            da.Fill(DataSet1.Tables("Table1"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' For example, DO_FLAG '*' turns Save off and Delete on. Any other value, including a NULL
        ' read as "", turns Save on and Delete off. This runs even if loading the lines failed.
        BtnSave.Enabled = (posted <> "*")
        BtnDelete.Enabled = (posted = "*")
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    ''' <summary>
    ''' Both Save and Delete call this with a procedure name and send the same four parameters. On
    ''' any error it shows the message and returns False, so the caller leaves the buttons
    ''' unchanged.
    ''' </summary>
    Private Function Post(ByVal proc As String) As Boolean
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = proc
            sql.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
            ' A blank delivery date is sent as a database NULL; otherwise the text is passed
            ' through DateFunction.ThDate2DBDate.
            sql.Parameters.AddWithValue("@p_out_date", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            sql.Parameters.AddWithValue("@p_do_type", "1")
            sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
            sql.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try
    End Function

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Only Save demands a delivery date; Delete posts whatever the field holds.
        If TbxDeliveryDate.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Date] before Save.")
            TbxDeliveryDate.Focus()
            Exit Sub
        End If
        If Post("[CSP12_PROC001]") Then
            MsgBox("Data Save Completed.")
            ' The buttons are swapped to match the posted state without reading the D/O again.
            BtnSave.Enabled = False
            BtnDelete.Enabled = True
        End If
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        If Post("[CSP12_PROC002]") Then
            MsgBox("Data Deleted.")
            ' After a delete the whole form, including the number, is reset, so a fresh lookup is
            ' needed before posting again.
            ClearControl()
            TbxDONo.Text = ""
        End If
    End Sub
End Class
