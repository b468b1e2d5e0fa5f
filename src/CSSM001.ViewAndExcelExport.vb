' Runs a sales report screen. Load sets the shared connection and sets up the lookup boxes. View
' checks that both dates are filled, then calls a stored procedure with the filter boxes and loads
' the result into DataTable1. Excel writes the grid to the chosen file, and Clear empties the
' inputs and data. Load must run before View, because View and the lookup boxes all use the same
' sqlconn.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports Utility
Imports FenvoRix.Configuration

Partial Public Class CSSM001
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every filter box, including the two required dates, and clears the dataset's rows.
    ''' After this, View is blocked until both dates are entered again.
    ''' </summary>
    Private Sub ClearControl()

        TbxBDate.Text = ""
        TbxEndDate.Text = ""
        TbxCustCode.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxCommodity.Text = ""
        TbxSUPPLIER_PO.Text = ""
        TbxConsignment.Text = ""
        DataSet1.Clear()

    End Sub

    Private Sub CSSM001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on once the form is closed.
        My.Forms.MainMenu1.NavCSSM001.Enabled = True
    End Sub

    Private Sub CSSM001_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The connection string is set before the InitControl calls below, because they receive
        ' this same connection object.
        sqlconn.ConnectionString = CStr(GetSqlConnString())

        Dim sqlFxID_MatSpec, mprop_MatSpec As Object
        Dim sqlSrch_MatSpec As Object = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%'"
        sqlFxID_MatSpec = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY"
        mprop_MatSpec = New MaskProperties
        TbxMatSpec.InitControl(sqlconn, "MAT_SPEC", CStr(sqlSrch_MatSpec), CStr(sqlFxID_MatSpec), CType(mprop_MatSpec, MaskProperties), True)

        TbxCustCode.InitControl(sqlconn, "CUST_CODE", "CS_CUSTOMER")

        TbxCommodity.InitControl(sqlconn, "COMMODITY_NAME", "CS_COMMODITY")

    End Sub

    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnView.Click

        ' Begin date is checked before end date, so when both are blank only the begin-date error
        ' shows and focus goes to that box.
        If TbxBDate.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT BEGIN DATE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxBDate.Focus()
            Exit Sub
        ElseIf TbxEndDate.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT END DATE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxEndDate.Focus()
            Exit Sub
        End If

        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[CS_SALE_REPORT_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDate.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEndDate.Text.Trim))
            ' An empty optional filter is sent as the text "0", not as an empty string or DBNull.
            ' For example, a blank customer box passes @CUST_CODE = "0".
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", IIf(TbxCustCode.Text.Trim = "", "0", TbxCustCode.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@SUPPLIER_PO", IIf(TbxSUPPLIER_PO.Text.Trim = "", "0", TbxSUPPLIER_PO.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", IIf(TbxMatSpec.Text.Trim = "", "0", TbxMatSpec.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@COMMODITY", IIf(TbxCommodity.Text.Trim = "", "0", TbxCommodity.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@CONSIGNMENT", IIf(TbxConsignment.Text.Trim = "", "0", TbxConsignment.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@SIZE", IIf(TbxMatSize.Text.Trim = "", "0", TbxMatSize.Text.Trim))

            ' Fill adds rows to the rows already in the table, so clearing first stops an earlier
            ' result from mixing with this one.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnExcel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExcel.Click

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            Try

                ' Turning off AutoWidth lets columns keep their own widths in the export instead
                ' of being squeezed to fit the page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BtnClearClosePO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearClosePO.Click

        ClearControl()

    End Sub

End Class
