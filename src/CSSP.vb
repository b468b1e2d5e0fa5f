Imports System.Data.SqlClient

''' <summary>
''' Stock pricing: lists the mother coils in stock (not out, not cancelled) by spec, thickness and
''' invoice no., with their unit price in THB and stock value (remaining weight x price), and
''' writes one unit price to every listed coil.
''' </summary>
Public Class CSSP

    Private Sub CSSP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSP.Enabled = True
    End Sub

    Private Sub CSSP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Sub LOADDATA()
        Try
            ' Clear first so each search replaces the previous results. An empty box matches all.
            DataTable1.Clear()
            Dim SDAM As New SqlDataAdapter
            SDAM.SelectCommand = sqlconn.CreateCommand
            SDAM.SelectCommand.CommandText = " SELECT M.MAT_NO, M.CONTRACT_NO, MT.MAT_SPEC, M.[SIZE], M.REMAIN_QTY, M.REMAIN_WT, M.UNIT_PRICE_THB " & _
                                             " , CONVERT(DECIMAL(18,2), ISNULL(M.REMAIN_WT, 0) * ISNULL(M.UNIT_PRICE_THB, 0)) STOCK_VALUE " & _
                                             " FROM CS_MOTHER_COIL M LEFT JOIN CS_MATERIAL MT ON MT.MAT_CODE = M.MAT_CODE " & _
                                             " WHERE M.OUT_FLAG IS NULL AND M.CANCEL_FLAG IS NULL " & _
                                             " AND ISNULL(MT.MAT_SPEC, '') LIKE @SPEC AND ISNULL(M.CONTRACT_NO, '') LIKE @INVOICE_NO " & _
                                             " AND (@T = 0 OR M.T = @T) ORDER BY M.MAT_NO "
            SDAM.SelectCommand.Parameters.AddWithValue("@SPEC", TbxSpec.Text.Trim & "%")
            SDAM.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxInvoiceNo.Text.Trim & "%")
            ' An empty thickness means any thickness.
            SDAM.SelectCommand.Parameters.AddWithValue("@T", CDec(Val(TbxThick.Text.Trim)))
            SDAM.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData.Click
        LOADDATA()
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Data not Found.")
        End If
    End Sub

    ''' <summary>
    ''' Writes the price in TbxPriceBath to every row in DataTable1, all in one transaction.
    ''' </summary>
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Get Data before Update.")
            Return
        End If
        If TbxPriceBath.Text.Trim = "" OrElse Not IsNumeric(TbxPriceBath.Text.Trim) Then
            MsgBox("Please Fill [Unit Price (THB)] before Update.")
            TbxPriceBath.Focus()
            Return
        End If

        Try
            sqlconn.Open()
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Transaction = sqlTran
            sqlcmd.CommandText = " UPDATE CS_MOTHER_COIL SET UNIT_PRICE_THB = @PRICE, USER_ID = @USER_ID, UPDATE_TIME = GETDATE() WHERE MAT_NO = @MAT_NO "
            sqlcmd.Parameters.AddWithValue("@PRICE", CDec(TbxPriceBath.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlcmd.Parameters.Add("@MAT_NO", SqlDbType.VarChar, 50)
            For Each r As DataRow In DataTable1.Rows
                sqlcmd.Parameters("@MAT_NO").Value = r.Item("MAT_NO")
                sqlcmd.ExecuteNonQuery()
            Next
            sqlTran.Commit()
            MsgBox("Update Price Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Reloads so the grid shows the prices as stored.
        LOADDATA()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxSpec.Text = ""
        TbxThick.Text = ""
        TbxInvoiceNo.Text = ""
        TbxPriceBath.Text = ""
        DataSet1.Clear()
    End Sub

End Class
