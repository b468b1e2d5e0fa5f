' Shows one temporary material record, looked up by the key typed into TbxTempMAT_NO, in read-only
' style fields plus a grid of its coil rows. It also fills a second grid from a stored procedure
' that can be saved to an Excel file. When the key changes or its box loses focus, the form clears
' every field and DataTable2. If the trimmed key is not blank, it then runs LoadDetail followed by
' LoadCoilDetail. All queries share the single connection in sqlconn, and each routine opens it
' and closes it in its own Finally, so they run one after another and never nested.
Imports System.Data.SqlClient

Public Class PF010
    ''' <summary>
    ''' Shared by every query on the form; it stays closed between routines, because an Open on an
    ''' already open connection throws.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetSqlConnString)

    Private Sub ClearControl()
        TbxOrderSheetNo.Text = ""
        TbxJobNo.Text = ""
        ChkSubCon.Checked = False
        TbxMatNo.Text = ""
        TbxInNo.Text = ""
        TbxSize.Text = ""
        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxID.Text = ""
        TbxOD.Text = ""
        TbxT.Text = ""
        TbxW.Text = ""
        TbxL.Text = ""
        TbxCustCode.Text = ""
        TbxInQty.Text = ""
        TbxINWt.Text = ""
        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxPRemainQty.Text = ""
        TbxPRemainWt.Text = ""
        ChkINFlag.Checked = False
        ChkUseFlag.Checked = False
        TbxRemark.Text = ""
        TbxHeatNo.Text = ""
        TbxCoilNo.Text = ""
        TbxCoilDetail.Text = ""
        TbxINDate.Text = ""
        TbxOutOrderSheetNo.Text = ""
        TbxOutJobNo.Text = ""
        TbxOutDate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
        ' The coil table is emptied too, so rows from an earlier key do not stay on screen after a
        ' blank or unmatched key.
        DataTable2.Clear()
    End Sub

    ''' <summary>
    ''' Fills the fields from the first row that PF010_LOAD_DATA returns for the trimmed key; with
    ''' no row, the fields keep the blanks ClearControl left.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "PF010_LOAD_DATA"
            cmd.Parameters.AddWithValue("@TEMP_MAT_NO", TbxTempMAT_NO.Text.Trim)
            Dim sdr As SqlDataReader
            sdr = cmd.ExecuteReader
            ' Only the first row is read; any further rows are ignored.
            If sdr.Read Then
                TbxOrderSheetNo.Text = sdr.Item("ORDER_SHEET_NO").ToString
                TbxJobNo.Text = sdr.Item("JOB_NO").ToString
                ' A flag counts as set only when the column holds "*"; any other value, including
                ' NULL (whose ToString is ""), leaves the box unchecked.
                ChkSubCon.Checked = IIf(sdr.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxMatNo.Text = sdr.Item("MAT_NO").ToString
                TbxInNo.Text = sdr.Item("IN_NO").ToString
                TbxSize.Text = sdr.Item("MAT_SIZE").ToString
                TbxMatCode.Text = sdr.Item("MAT_CODE").ToString
                TbxMatSpec.Text = sdr.Item("MAT_SPEC").ToString
                TbxID.Text = sdr.Item("ID").ToString
                TbxOD.Text = sdr.Item("OD").ToString
                TbxT.Text = sdr.Item("T").ToString
                TbxW.Text = sdr.Item("W").ToString
                TbxL.Text = sdr.Item("L").ToString
                TbxCustCode.Text = sdr.Item("CUST_CODE").ToString
                TbxInQty.Text = sdr.Item("IN_QTY").ToString
                TbxINWt.Text = sdr.Item("IN_WT").ToString
                TbxRemainQty.Text = sdr.Item("REMAIN_QTY").ToString
                TbxRemainWt.Text = sdr.Item("REMAIN_WT").ToString
                TbxPRemainQty.Text = sdr.Item("P_REMAIN_QTY").ToString
                TbxPRemainWt.Text = sdr.Item("P_REMAIN_WT").ToString
                ChkINFlag.Checked = IIf(sdr.Item("IN_FLAG").ToString = "*", True, False)
                ChkUseFlag.Checked = IIf(sdr.Item("USE_FLAG").ToString = "*", True, False)
                TbxRemark.Text = sdr.Item("REMARK").ToString
                TbxHeatNo.Text = sdr.Item("HEAT_NO").ToString
                TbxCoilNo.Text = sdr.Item("COIL_NO").ToString
                TbxCoilDetail.Text = sdr.Item("COIL_DETAIL").ToString
                TbxINDate.Text = sdr.Item("IN_DATE").ToString
                TbxOutOrderSheetNo.Text = sdr.Item("OUT_NO").ToString
                TbxOutJobNo.Text = sdr.Item("OUT_JOB_NO").ToString
                TbxOutDate.Text = sdr.Item("OUT_DATE").ToString
                TbxUserID.Text = sdr.Item("USER_ID").ToString
                TbxUpdateTime.Text = sdr.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", True, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even after an error, so LoadCoilDetail can open the connection again right
            ' after this.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub LoadCoilDetail()
        Try
            sqlconn.Open()
            Dim cmd As New SqlDataAdapter
            cmd.SelectCommand = sqlconn.CreateCommand
            ' Coil rows are matched on PACK_NO equal to the key, and the join also requires a
            ' CS_TEMP_MATERIAL row with that key. Style 103 turns UPDATE_TIME into dd/mm/yyyy
            ' text.
            cmd.SelectCommand.CommandText = " SELECT C.COIL_NO,C.PACK_NO,C.MAT_CODE,C.PART_CODE,C.SIZE,C.QTY,C.WT,C.COIL_REMARK,C.USER_ID,convert(varchar(10),C.UPDATE_TIME,103) UPDATE_TIME " & _
                                            " FROM CS_TEMP_MATERIAL FG, CS_COIL_DETAIL C " & _
                                            " WHERE FG.TEMP_MAT_NO = C.PACK_NO " & _
                                            " AND FG.TEMP_MAT_NO = @PACK_NO "

            cmd.SelectCommand.Parameters.AddWithValue("@PACK_NO", TbxTempMAT_NO.Text.Trim)
            ' Fill appends to existing rows, so the table is cleared first to hold only this key's
            ' coils.
            DataTable2.Clear()
            cmd.Fill(DataTable2)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PF010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry for this form once it is closed.
        MainMenu1.NavPF010.Enabled = True
    End Sub

    Private Sub PF010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxTempMAT_NO.InitControl(sqlconn, "TEMP_MAT_NO", "CS_TEMP_MATERIAL")
        ClearControl()
    End Sub

    Private Sub TbxTempMAT_NO_KeyChange(ByVal key As String) Handles TbxTempMAT_NO.KeyChange
        ClearControl()

        ' A blank key stops after the clear, leaving the form empty.
        If TbxTempMAT_NO.Text.Trim = "" Then Exit Sub

        LoadDetail()
        LoadCoilDetail()
    End Sub

    Private Sub TbxTempMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTempMAT_NO.Leave
        ' Runs the same clear-then-load sequence as KeyChange, so leaving the box reloads the
        ' record even when it is already shown.
        ClearControl()

        If TbxTempMAT_NO.Text.Trim = "" Then Exit Sub

        LoadDetail()
        LoadCoilDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxTempMAT_NO.Text = ""
        TbxTempMAT_NO.Focus()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Try
            sqlconn.Open()
            Dim cmd As New SqlDataAdapter
            cmd.SelectCommand = sqlconn.CreateCommand
            cmd.SelectCommand.CommandType = CommandType.StoredProcedure
            cmd.SelectCommand.CommandText = "[PF010_EXCEL_SELECT]"
            ' Cleared first so a refresh replaces the rows rather than adding to them.
            DataTable1.Clear()
            cmd.Fill(DataTable1)

            ' Expands every group so all loaded rows are visible.
            GridView1.ExpandAllGroups()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExportToExcel.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes whatever the grid currently holds, so it is empty unless Refresh has filled
            ' DataTable1 first.
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MessageBox.Show("Export Completed.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class
