' Delete D/O detail lines, after its siblings CSP12 (look-up by type) and CANCEL_DO: the D/O of the chosen
' type is looked up with its lines; SAVE takes the focused line off the D/O and puts its pack or coil back
' in stock (CSP28_DEL_ITEM).
Public Class CSP28

    ''' <summary>
    ''' One connection serves the look-up and SAVE. Each opens it and closes it in Finally, so the
    ''' connection is closed again between actions.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection
    ''' <summary>
    ''' Load adds Table1 and binds it to the grid. Clear empties the rows but keeps the table, so
    ''' LoadItems can refill it.
    ''' </summary>
    Private DataSet1 As New DataSet("NewDataSet")

    Private Function Internal() As Boolean
        Return Rdo3InFG.Checked Or Rdo4InMC.Checked
    End Function

    ''' <summary>
    ''' Rdo1FG and no choice fall through to "1". So Rdo1FG and Rdo4InMC share a DO_TYPE code and
    ''' differ only by table, as do Rdo2MC and Rdo3InFG.
    ''' </summary>
    Private Function DoType() As String
        If Rdo2MC.Checked Then Return "2"
        If Rdo3InFG.Checked Then Return "2"
        If Rdo4InMC.Checked Then Return "1"
        If Rdo5SP.Checked Then Return "3"
        Return "1"
    End Function

    ''' <summary>
    ''' TbxDONo is kept so that a leave event can look up the typed number again. SAVE stays off
    ''' until a D/O that is not yet posted is found.
    ''' </summary>
    Private Sub ClearControl()
        For Each t As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {TbxDODate, TbxContractNo, TbxDueDate, TbxTerm, TbxCustCode, TbxCustName, TbxOrderNo}
            t.Text = ""
        Next
        ChkConsigment.Checked = False
        DataSet1.Clear()
        BtnSave.Enabled = False
    End Sub

    Private Sub CSP28_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavCSP28.Enabled = True
    End Sub

    Private Sub CSP28_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
        DataSet1.Tables.Add("Table1")
        GridControl1.DataSource = DataSet1
        ClearControl()
    End Sub

    Private Sub Rdo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdo1FG.CheckedChanged, Rdo2MC.CheckedChanged, Rdo3InFG.CheckedChanged, Rdo4InMC.CheckedChanged, Rdo5SP.CheckedChanged
        ' The loaded D/O belongs to the type and table chosen before, so the number is blanked
        ' too.
        ClearControl()
        TbxDONo.Text = ""
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ClearControl()
        If TbxDONo.Text.Trim = "" Then Exit Sub
        ' The table name is joined into the SQL text because an identifier cannot be a parameter.
        ' Both choices are fixed strings.
        Dim head As String = IIf(Internal(), "CS_INTERNAL_DO", "CS_DO")
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Dates come back as dd/mm/yyyy text (style 103). The *= keeps a D/O with no matching
            ' customer, leaving CREDIT and CUST_NAME empty. Only an uncancelled D/O that matches
            ' both type and number is found.
            sql.CommandText = " SELECT CONVERT(VARCHAR(30),D.DO_DATE,103) DO_DATE, D.CONTRACT_NO, D.ORDER_NO, C.CREDIT " & _
                              " , CONVERT(VARCHAR(30),D.DUE_DATE,103) DUE_DATE, D.CUST_CODE, C.CUST_NAME, D.CONSIGN_FLAG, D.DO_FLAG " & _
                              " FROM " & head & " D, CS_CUSTOMER C " & _
                              " WHERE D.CUST_CODE *= C.CUST_CODE AND D.CANCEL_FLAG IS NULL AND D.DO_TYPE = @DO_TYPE AND D.DO_NO = @DO_NO "
            sql.Parameters.AddWithValue("@DO_TYPE", DoType())
            sql.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
            ' When nothing is found, the form stays cleared with SAVE off and LoadItems is
            ' skipped. Finally still closes the connection.
            If Not rd.Read Then
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                Exit Sub
            End If
            TbxDODate.Text = rd("DO_DATE").ToString
            TbxContractNo.Text = rd("CONTRACT_NO").ToString
            TbxOrderNo.Text = rd("ORDER_NO").ToString
            TbxTerm.Text = rd("CREDIT").ToString
            TbxDueDate.Text = rd("DUE_DATE").ToString
            TbxCustCode.Text = rd("CUST_CODE").ToString
            TbxCustName.Text = rd("CUST_NAME").ToString
            ChkConsigment.Checked = (rd("CONSIGN_FLAG").ToString = "*")
            ' Lines of a posted D/O stay as they are.
            BtnSave.Enabled = (rd("DO_FLAG").ToString <> "*")
        Catch ex As Exception
            ' After an error the lines are not loaded, so the grid stays empty.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        ' This runs after Finally has closed the connection, because the adapter opens and closes
        ' it itself.
        LoadItems()
    End Sub

    ''' <summary>
    ''' Lines are filtered by DO_NO only, with no DO_TYPE, and come back in ITEM order. Cancelled
    ''' lines are left out.
    ''' </summary>
    Private Sub LoadItems()
        DataSet1.Clear()
        Try
            Dim da As New SqlClient.SqlDataAdapter(" SELECT DI.PACK_NO, DI.MAT_CODE, DI.SIZE, DI.DO_QTY, DI.DO_WT FROM " & _
                                                   IIf(Internal(), "CS_INTERNAL_DO_ITEM", "CS_DO_ITEM") & " DI " & _
                                                   " WHERE DI.CANCEL_FLAG IS NULL AND DI.DO_NO = @DO_NO ORDER BY DI.ITEM ", sqlconn)
            da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            da.Fill(DataSet1.Tables("Table1"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' A negative handle means no data row is focused, as with an empty grid.
        If GridView1.FocusedRowHandle < 0 Then
            MsgBox("Please select a line to delete.")
            Exit Sub
        End If
        ' The focused line's PACK_NO is what is sent as @p_item_no, not its ITEM value.
        Dim no As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "pack_no").ToString
        If MessageBox.Show("Do You Want to Delete [" & no & "] from this D/O ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[CSP28_DEL_ITEM]"
            sql.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
            sql.Parameters.AddWithValue("@p_item_no", no)
            ' This is the same table choice as the look-up, passed as 1 or 0.
            sql.Parameters.AddWithValue("@p_internal", IIf(Internal(), 1, 0))
            sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
            sql.ExecuteNonQuery()
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The lines are reloaded even after an error, so the grid shows what the database now
        ' holds.
        LoadItems()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' This is a full reset: unlike a type change, it also puts the focus back on the number.
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub
End Class
