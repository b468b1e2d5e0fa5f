' Saves a subcontract receipt: each row of DataTable1 is written with the CSP01_SUBCON_DETAIL
' procedure, then each row of DataTable2 is removed with CSP01_SUBCON_DELETE, with both on one
' transaction over the shared sqlconn. The receipt number returned by the detail procedure is
' carried in TbxInNo and reused by later rows and by the delete step. Commit and the table reload
' happen only if every call succeeds. The Leave handlers run a cascade from material spec to
' material code to size, where each step empties the lists below it before refilling them.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors.Filtering.Templates
Imports FenvoRix.ClassConnectionSqlDB
Imports FenvoRix.ClassConstant
Imports FenvoRix.ModuleRoutine
Imports FenvoRix.ModuleControlForm
Imports System.Data.SqlClient
Imports FenvoRix.ClassSqlClient
Imports FenvoRix.ClassSqlClientCriteria
Partial Public Class CSP01_SUBCON
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(sender As System.Object, e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Exit Sub 'validate textbox not pass
        End If
        ' The detail loop overwrites TbxInNo with each returned number, so the old value is kept
        ' here and restored if the save fails.
        Dim strPrevInNo As String = TbxInNo.Text
        Dim saved As Boolean = False
        Try
            Dim sqlcmdMAT As SqlCommand
            Dim sqlcmdRPT_D As SqlCommand

            Dim strsize As String = CboSize.Text
            ' The size is expected as thickness X width X length, e.g. "0.5X120X2400" gives "0.5",
            ' "120", "2400". Only uppercase X splits it, and a size with fewer than two X
            ' separators makes split(2) throw, which the Catch reports.
            Dim split = strsize.Split(New Char() {"X"c})

            sqlconn.Open()
            ' Both commands join this transaction, so the detail inserts and the deletes are
            ' committed together or not at all.
            Dim tr As SqlTransaction = sqlconn.BeginTransaction
            '********************
            ' CSP01_SUBCON_DETAIL
            '********************
            sqlcmdRPT_D = sqlconn.CreateCommand
            sqlcmdRPT_D.Connection = sqlconn
            sqlcmdRPT_D.Transaction = tr
            sqlcmdRPT_D.CommandType = CommandType.StoredProcedure
            sqlcmdRPT_D.CommandText = "[CSP01_SUBCON_DETAIL]"
            sqlcmdRPT_D.Parameters.AddWithValue("@p_inputdate", ThDate2DBDate(TbxInputDate.Text.Trim))
            ' A blank receipt number is sent as DBNull and the procedure's output number is used
            ' from then on.
            sqlcmdRPT_D.Parameters.AddWithValue("@p_in_no", IIf(TbxInNo.Text.Trim() = "", DBNull.Value, TbxInNo.Text.Trim))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_lot_no", CboLotNo.Text.Trim)
            sqlcmdRPT_D.Parameters.AddWithValue("@p_order_no", IIf(TbxOrderNo.Text.Trim = "", DBNull.Value, TbxOrderNo.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_contract_no", IIf(TbxContractNo.Text.Trim = "", DBNull.Value, TbxContractNo.Text))
            ' These two values are fixed for every row saved from this form.
            sqlcmdRPT_D.Parameters.AddWithValue("@p_lc_no", "SUBCON")
            sqlcmdRPT_D.Parameters.AddWithValue("@p_maker_code", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_wl_date", IIf(TbxWLDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxWLDate.Text)))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_mat_code", IIf(CboMatCode.Text.Trim = "", DBNull.Value, CboMatCode.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_size_T", split(0))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_size_W", split(1))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_size_L", split(2))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_vssl_name", IIf(TbxVSSL.Text.Trim = "", DBNull.Value, TbxVSSL.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_cert_no", IIf(TbxCerti.Text.Trim = "", DBNull.Value, TbxCerti.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_cert_date", IIf(TbxCertiDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxCertiDate.Text)))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_unit_price_thb", IIf(TbxPriceBath.Text.Trim = "", DBNull.Value, TbxPriceBath.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_unit_price_usd", IIf(TbxPriceUSD.Text.Trim = "", DBNull.Value, TbxPriceUSD.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_jis_no", IIf(TbxJISNo.Text.Trim = "", DBNull.Value, TbxJISNo.Text))
            sqlcmdRPT_D.Parameters.AddWithValue("@p_import_type", 2)
            sqlcmdRPT_D.Parameters.AddWithValue("@p_cust_code", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text))

            ' Output parameters: the material number and the receipt number the procedure assigns,
            ' up to 255 characters each.
            sqlcmdRPT_D.Parameters.Add("@p_OUT_MAT_NO", SqlDbType.VarChar, 255)
            sqlcmdRPT_D.Parameters.Item("@p_OUT_MAT_NO").Direction = ParameterDirection.Output
            sqlcmdRPT_D.Parameters.Add("@p_OUT_IN_NO", SqlDbType.VarChar, 255) 'output for REPORT DETAIL
            sqlcmdRPT_D.Parameters.Item("@p_OUT_IN_NO").Direction = ParameterDirection.Output
            sqlcmdRPT_D.Parameters.AddWithValue("@p_user_id", LoginUser)

            ' The per-row parameters are added once without values and refilled on each loop pass,
            ' so the same command is executed once per grid row.
            sqlcmdRPT_D.Parameters.Add("@p_coil_no01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_heat_no01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_od01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_id01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_hrb01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_in_qty01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_in_wt01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_grade01", SqlDbType.VarChar)
            sqlcmdRPT_D.Parameters.Add("@p_consign_flag", SqlDbType.VarChar)

            ' An empty DataTable1 executes nothing here, and TbxInNo keeps whatever the user
            ' typed.
            For Each datarow1 As DataRow In DataTable1.Rows
                sqlcmdRPT_D.Parameters("@p_coil_no01").Value = datarow1.Item("COIL_NO")
                sqlcmdRPT_D.Parameters("@p_mat_no01").Value = datarow1.Item("MAT_NO")
                sqlcmdRPT_D.Parameters("@p_heat_no01").Value = datarow1.Item("HEAT_NO")
                sqlcmdRPT_D.Parameters("@p_od01").Value = datarow1.Item("OD")
                sqlcmdRPT_D.Parameters("@p_id01").Value = datarow1.Item("ID")
                sqlcmdRPT_D.Parameters("@p_hrb01").Value = datarow1.Item("HRB")
                sqlcmdRPT_D.Parameters("@p_in_qty01").Value = datarow1.Item("IN_QTY")
                sqlcmdRPT_D.Parameters("@p_in_wt01").Value = datarow1.Item("IN_WT")
                sqlcmdRPT_D.Parameters("@p_grade01").Value = datarow1.Item("GRADE")
                sqlcmdRPT_D.Parameters("@p_consign_flag").Value = datarow1.Item("CONSIGN_FLAG")
                sqlcmdRPT_D.ExecuteNonQuery()
                ' The returned receipt number is fed back into @p_in_no, so rows 2 onward attach
                ' to the receipt created or used by row 1 instead of each getting a new one.
                TbxInNo.Text = sqlcmdRPT_D.Parameters("@p_OUT_IN_NO").Value
                sqlcmdRPT_D.Parameters("@p_in_no").Value = sqlcmdRPT_D.Parameters("@p_OUT_IN_NO").Value
            Next

            '*************** **
            'CSP01_SUBCON_DELETE
            '*************** **
            sqlcmdMAT = sqlconn.CreateCommand
            sqlcmdMAT.Connection = sqlconn
            sqlcmdMAT.Transaction = tr
            sqlcmdMAT.CommandType = CommandType.StoredProcedure
            sqlcmdMAT.CommandText = "[CSP01_SUBCON_DELETE]"
            ' Takes the receipt number left in TbxInNo by the detail loop, so deletes target the
            ' same receipt just saved.
            sqlcmdMAT.Parameters.AddWithValue("@p_in_no", TbxInNo.Text.Trim)
            sqlcmdMAT.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
            sqlcmdMAT.Parameters.AddWithValue("@p_user_id", LoginUser)

            ' Each row of DataTable2 triggers one delete call for its MAT_NO under that receipt
            ' number.
            For Each datarow2 As DataRow In DataTable2.Rows
                sqlcmdMAT.Parameters("@p_mat_no01").Value = datarow2.Item("MAT_NO")
                sqlcmdMAT.ExecuteNonQuery()
            Next

            ' Reached only when every detail and delete call ran without an exception.
            tr.Commit()
            saved = True
            MsgBox("Data Save Completed.")


        Catch ex As Exception
            ' Puts back the number shown before the save, since any number returned during this
            ' attempt belongs to work that was not committed.
            TbxInNo.Text = strPrevInNo
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the connection is never left open for the next
            ' save.
            sqlconn.Close()
        End Try
        ' Reloads only after a successful save, from the receipt number now in the textbox, so
        ' unsaved rows are kept when the save fails.
        If saved Then
            LoadTable(TbxInNo.Text.Trim, CboLotNo.Text.Trim) 'RefreshData
        End If
    End Sub

    Private Sub BtnClear_Click(sender As System.Object, e As System.EventArgs) Handles BtnClear.Click
        ' ClearControl is followed by clearing the receipt number, the lot number and the lot
        ' list, so the next entry starts with no receipt selected.
        ClearControl()
        TbxInNo.Text = "" 'clear inno
        CboLotNo.Text = "" 'clear lotno
        CboLotNo.Properties.Items.Clear() 'clear combo items
        TbxInNo.Focus()

    End Sub
    Private Sub BtnView_Click(sender As System.Object, e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is filtered by the contract number typed on the form, with PoNo always
            ' passed as 0.
            ReportViewerMini1.AddParameterWithValue("contractNo", TbxContractNo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("PoNo", 0)

            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is reset before the message box so it does not stay as a wait cursor
            ' while the error is shown.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub TbxMatSpec_Leave(sender As Object, e As System.EventArgs) Handles TbxMatSpec.Leave
        ' Material code and size depend on the spec, so both lists are emptied before any lookup
        ' and stay empty when the spec is blank.
        CboMatCode.Text = ""
        CboMatCode.Properties.Items.Clear()
        CboSize.Text = ""
        CboSize.Properties.Items.Clear()
        If TbxMatSpec.Text.Trim = "" Then
            TbxMatSpec.Text = ""
            Exit Sub
        End If
        ' Fills the material code choices for the trimmed spec; size stays empty until a code is
        ' chosen.
        GenMatCode(TbxMatSpec.Text.Trim)

    End Sub

    Private Sub CboMatCode_Leave(sender As System.Object, e As System.EventArgs) Handles CboMatCode.Leave
        ' Size choices depend on the material code, so they are cleared first and refilled only
        ' for a non-blank code.
        CboSize.Text = ""
        CboSize.Properties.Items.Clear()

        If CboMatCode.Text.Trim = "" Then
            Exit Sub
        End If

        GenMatSize(CboMatCode.Text.Trim)
    End Sub

End Class
