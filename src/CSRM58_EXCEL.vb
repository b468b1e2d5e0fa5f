' Lets the user pick a date range, customer and part code, loads matching rows from a stored
' procedure into DataTable1, and exports the grid to an Excel file. Load binds both lookup boxes
' to the shared sqlconn, which Search then uses for its query. Clear resets the inputs and the
' results, and closing the form re-enables its menu entry.
Imports System.Data.SqlClient

Partial Public Class CSRM58_EXCEL
    Inherits System.Windows.Forms.Form

    Private Sub CSRM58_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Dim openSQL, idSQL As String
        ' openSQL lists customers whose code starts with the typed text, sorted by code, and idSQL
        ' fetches one exact code; both skip rows whose cancel_flag is set.
        openSQL = "select cust_code, cust_name from CS_Customer where cancel_flag is null and cust_code like '@_KEY' + '%' order by cust_code"
        idSQL = "select cust_code, cust_name from CS_Customer where cancel_flag is null and cust_code = @KEY"
        GTbxCustomer.InitControl(sqlconn, "cust_code", openSQL, idSQL, New DevExpress.XtraEditors.Mask.MaskProperties(), True)
        ' The part lookup follows the same prefix and exact-match pattern but has no cancel
        ' filter.
        openSQL = "select part_code, last_size from cs_part_code where part_code like '@_KEY' + '%' order by part_code"
        idSQL = "select part_code, last_size from cs_part_code where part_code = @KEY"
        GTbxPartCode.InitControl(sqlconn, "part_code", openSQL, idSQL, New DevExpress.XtraEditors.Mask.MaskProperties(), True)
    End Sub

    Private Sub CSRM58_EXCEL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSRM58.Enabled = True
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Old results are cleared first because Fill adds rows to what the table already holds.
        DataSet1.Clear()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[CSRM58_EXCEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATE.Text.Trim))
            ' The lookup texts are sent as typed, so an empty box is passed as an empty string.
            da.SelectCommand.Parameters.AddWithValue("@PART_CODE", GTbxPartCode.Text)
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", GTbxCustomer.Text)
            da.Fill(DataTable1)
        Catch ex As Exception
            ' If the query fails, the user sees the message and the grid stays empty because it
            ' was cleared above.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Turning off AutoWidth keeps the grid's own column widths in the exported sheet
                ' instead of squeezing them to the page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxBDATE.Text = ""
        TbxEDATE.Text = ""
        GTbxCustomer.Text = ""
        GTbxPartCode.Text = ""
        DataSet1.Clear()
    End Sub

End Class
