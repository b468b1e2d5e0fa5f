' Fetches rows for the entered year, month, invoice number, spec and thickness into DataTable1
' through a stored procedure, and writes the price typed in TbxPriceBath to unit_price_thb of the
' mother coils matching those rows. The load event sets the connection string on sqlconn, which
' every query here then shares, and prepares the spec lookup control. BtnGetData calls LOADDATA;
' BtnUpdate updates each loaded row, then calls LOADDATA again to refresh the grid.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask

Public Class CSCHSTK9

    Private Sub CSCHSTK9_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form turns the menu entry back on.
        MainMenu1.NavBarItem9.Enabled = True
    End Sub

    Private Sub CSCHSTK9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Try
            Dim Strsqlst, Strsqlst2, param1 As Object
            Strsqlst = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%' order by MAT_SPEC"
            Strsqlst2 = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY order by MAT_SPEC"
            param1 = New DevExpress.XtraEditors.Mask.MaskProperties
            ' GTbxSpec gets both spec queries and sqlconn, so the connection string must already
            ' be set above.
            GTbxSpec.InitControl(sqlconn, "MAT_SPEC", Strsqlst, Strsqlst2, param1, True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Function ValidatedSave() As Boolean

    End Function


    Sub LOADDATA()
        Try
            Dim SDAM As New SqlDataAdapter
            SDAM.SelectCommand = sqlconn.CreateCommand
            ' The table is cleared before any parameter is read, so a bad input leaves the grid
            ' empty rather than showing old rows.
            DataTable1.Clear()
            SDAM.SelectCommand = sqlconn.CreateCommand
            SDAM.SelectCommand.CommandType = CommandType.StoredProcedure
            SDAM.SelectCommand.CommandText = "[CSCHSTK9]"
            SDAM.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            SDAM.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
            SDAM.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxInvoiceNo.Text.Trim)
            SDAM.SelectCommand.Parameters.AddWithValue("@SPEC", GTbxSpec.Text.Trim)
            ' An empty or non-numeric thickness makes ToDecimal throw. The Catch below shows the
            ' message, and no query runs.
            SDAM.SelectCommand.Parameters.AddWithValue("@T", Convert.ToDecimal(TbxThick.Text.Trim))
            SDAM.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData.Click
        LOADDATA()
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        Dim r As DataRow
        Dim SDAM As SqlDataAdapter
        For Each r In DataTable1.Rows
            SDAM = New SqlDataAdapter
            SDAM.SelectCommand = sqlconn.CreateCommand
            SDAM.SelectCommand.CommandText = _
            "Update cs_mother_coil SET unit_price_thb= @PRICE WHERE mat_no = @MAT_NO"
            SDAM.SelectCommand.Parameters.AddWithValue("@PRICE", TbxPriceBath.Text)
            ' The coil is matched on mat_no using the row's PALLETE_NO value.
            SDAM.SelectCommand.Parameters.AddWithValue("@MAT_NO", r.Item("PALLETE_NO"))
            SDAM.Fill(DataTable1)
        Next
        ' Reloads DataTable1 so the grid shows the rows after every update has run.
        LOADDATA()
    End Sub
End Class
