' Keeps the detail rows of DataTable1, shown in GridView1, in step with a set of "G" input fields,
' and runs the database calls for closing, unclosing and barcode loading over the shared sqlconn.
' Add, update and delete change only DataTable1. Add switches the buttons into edit mode when the
' pallet number is already in the table, and update switches them back. The close button's caption
' picks a close or unclose stored procedure, then LoadDetail runs. A barcode scan checks that the
' order sheet and job have no NCP yet, fills the customer fields, and refills DataTable1.
Imports DevExpress.XtraReports.UI
Imports FenvoRix.CRUtil
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the fields as a new row only when ValidateRow passes and the pallet number is not
    ''' already in DataTable1.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() Then
            ' Check duplicate
            For i As Integer = 0 To DataTable1.Rows.Count - 1
                Dim sttData As String
                ' An existing DBNull PACK_NO reads as an empty string here, and both sides are
                ' trimmed, so "P1 " matches "P1".
                sttData = DataTable1.Rows(i).Item("PACK_NO").ToString.Trim
                If sttData = GCboPalletNo.Text.Trim Then 'ถ้ากรอกซ้ำ
                    MessageBox.Show("PALLET NO นี้กรอกซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' GetRowHandle maps the table index i to the grid's handle, so the matching
                    ' row is focused even when the grid is sorted or filtered.
                    GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                    ' The duplicate row is loaded into the fields instead of being added, so
                    ' pressing Update after this overwrites that row.
                    GTbxITEM.Text = DataTable1.Rows(i).Item("ITEM").ToString
                    GtbxOSNO.Text = DataTable1.Rows(i).Item("ORDER_SHEET_NO").ToString
                    GLueJobNo.EditValue = DataTable1.Rows(i).Item("JOB_NO").ToString
                    GCboPalletNo.Text = DataTable1.Rows(i).Item("PACK_NO").ToString
                    GTbxCoilNo.Text = DataTable1.Rows(i).Item("COIL_NO").ToString
                    GTbxMatNO.Text = DataTable1.Rows(i).Item("MAT_NO").ToString
                    GtbxOrderNo.Text = DataTable1.Rows(i).Item("ORDER_NO").ToString
                    GTbxHeatNo.Text = DataTable1.Rows(i).Item("HEAT_NO").ToString
                    GTbxMaker.Text = DataTable1.Rows(i).Item("MAKER_CODE").ToString
                    GtbxMatCode.Text = DataTable1.Rows(i).Item("MAT_CODE").ToString
                    GTbxMatSpec.Text = DataTable1.Rows(i).Item("MAT_SPEC").ToString
                    GTbxSize.Text = DataTable1.Rows(i).Item("SIZE").ToString
                    GTbxQTY.Text = DataTable1.Rows(i).Item("QTY").ToString
                    GTbxWT.Text = DataTable1.Rows(i).Item("WT").ToString
                    GTbxDetail.Text = DataTable1.Rows(i).Item("DETAIL").ToString
                    CboStatus.Text = DataTable1.Rows(i).Item("STATUS").ToString
                    cboProblem.Text = DataTable1.Rows(i).Item("PROBLEM").ToString
                    CboCauseby.Text = DataTable1.Rows(i).Item("CAUSE_BY").ToString

                    BtnUpdateRow.Visible = True
                    BtnAdd.Visible = False
                    BtnDelete.Visible = True
                    ' Leaving here skips ClearGData, so the loaded values stay in the fields.
                    Exit Sub
                End If
            Next

            Try
                Dim nr As DataRow = DataTable1.NewRow
                ' ITEM is one more than FindMaxItem's result for the ITEM column, so the new row
                ' numbers after the rest.
                nr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                ' A blank field is stored as DBNull rather than as an empty string. Every column
                ' below follows the same pattern.
                nr("ORDER_SHEET_NO") = IIf(GtbxOSNO.Text.Trim = "", System.DBNull.Value, GtbxOSNO.Text.Trim)
                ' JOB_NO is compared untrimmed, because EditValue is an object rather than text.
                nr("JOB_NO") = IIf(GLueJobNo.EditValue = "", System.DBNull.Value, GLueJobNo.EditValue)
                nr("PACK_NO") = IIf(GCboPalletNo.Text.Trim = "", System.DBNull.Value, GCboPalletNo.Text.Trim)
                nr("COIL_NO") = IIf(GTbxCoilNo.Text.Trim = "", System.DBNull.Value, GTbxCoilNo.Text.Trim)
                nr("MAT_NO") = IIf(GTbxMatNO.Text.Trim = "", System.DBNull.Value, GTbxMatNO.Text.Trim)
                nr("ORDER_NO") = IIf(GtbxOrderNo.Text.Trim = "", System.DBNull.Value, GtbxOrderNo.Text.Trim)
                nr("HEAT_NO") = IIf(GTbxHeatNo.Text.Trim = "", System.DBNull.Value, GTbxHeatNo.Text.Trim)
                nr("MAKER_CODE") = IIf(GTbxMaker.Text.Trim = "", System.DBNull.Value, GTbxMaker.Text.Trim)
                nr("MAT_CODE") = IIf(GtbxMatCode.Text.Trim = "", System.DBNull.Value, GtbxMatCode.Text.Trim)
                nr("MAT_SPEC") = IIf(GTbxMatSpec.Text.Trim = "", System.DBNull.Value, GTbxMatSpec.Text.Trim)
                nr("SIZE") = IIf(GTbxSize.Text.Trim = "", System.DBNull.Value, GTbxSize.Text.Trim)
                nr("QTY") = IIf(GTbxQTY.Text.Trim = "", System.DBNull.Value, GTbxQTY.Text.Trim)
                nr("WT") = IIf(GTbxWT.Text.Trim = "", System.DBNull.Value, GTbxWT.Text.Trim)
                nr("DETAIL") = IIf(GTbxDetail.Text.Trim = "", System.DBNull.Value, GTbxDetail.Text.Trim)
                nr("STATUS") = IIf(CboStatus.Text.Trim = "", System.DBNull.Value, CboStatus.Text.Trim)
                nr("PROBLEM") = IIf(cboProblem.Text.Trim = "", System.DBNull.Value, cboProblem.Text.Trim)
                nr("CAUSE_BY") = IIf(CboCauseby.Text.Trim = "", System.DBNull.Value, CboCauseby.Text.Trim)
                DataTable1.Rows.Add(nr)
                GCboPalletNo.Focus()
            Catch ex As Exception
                ' On failure the message is shown, but ClearGData below still runs, so the typed
                ' values are cleared.
                MsgBox(ex.Message)
            End Try
            ClearGData()
        End If
        ' This runs after the pallet focus above, so the order sheet field ends up focused whether
        ' or not the row was added.
        GtbxOSNO.Focus()
    End Sub

    ''' <summary>
    ''' Writes the fields back into the focused row. Unlike Add, blank fields go in as empty strings
    ''' rather than DBNull, and most values are not trimmed. ITEM is taken from its text box, and
    ''' PACK_NO is not checked for duplicates. This handler also sets the detail close date and
    ''' flag, which Add leaves unset.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If ValidateRow() Then
            ' InvalidRowHandle is the DevExpress handle for "no focused row". Without a focused row,
            ' nothing is written.
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' GetDataSourceRowIndex turns the grid handle into the DataTable1 index, because
                ' grid order can differ from table order.
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    .Item("ITEM") = GTbxITEM.Text
                    .Item("ORDER_SHEET_NO") = GtbxOSNO.Text
                    .Item("JOB_NO") = GLueJobNo.EditValue
                    .Item("PACK_NO") = GCboPalletNo.Text
                    .Item("COIL_NO") = GTbxCoilNo.Text
                    .Item("MAT_NO") = GTbxMatNO.Text
                    .Item("ORDER_NO") = GtbxOrderNo.Text
                    .Item("HEAT_NO") = GTbxHeatNo.Text
                    .Item("MAKER_CODE") = GTbxMaker.Text
                    .Item("MAT_CODE") = GtbxMatCode.Text
                    .Item("MAT_SPEC") = GTbxMatSpec.Text
                    .Item("SIZE") = GTbxSize.Text
                    .Item("QTY") = GTbxQTY.Text
                    .Item("WT") = GTbxWT.Text
                    .Item("DETAIL") = GTbxDetail.Text
                    .Item("STATUS") = CboStatus.Text.Trim
                    .Item("PROBLEM") = cboProblem.Text.Trim
                    .Item("CAUSE_BY") = CboCauseby.Text.Trim
                    .Item("DETAIL_CLOSE_DATE") = TbxDetailCloseDate.Text.Trim
                    ' A checked box stores "*". An unchecked one stores DBNull.
                    .Item("DETAIL_CLOSE_FLAG") = IIf(ChkDetailCloseFlag.Checked, "*", System.DBNull.Value)
                End With
                ' Switches the buttons back to add mode once the row is written.
                BtnUpdateRow.Visible = False
                BtnAdd.Visible = True
                BtnDelete.Visible = False
                GCboPalletNo.Enabled = True
                ClearGData()
            End If
            ' Focus moves even when no row was focused and nothing was written.
            GTbxITEM.Focus()
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' Deletion needs a focused row. Every selected row is then removed, not just the focused
        ' one.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim isDel As Boolean = False
            If MessageBox.Show("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                ' Rows are collected first and removed afterwards. Removing while reading would
                ' shift the table indexes that the remaining selected handles map to.
                Dim al As New ArrayList
                Dim aryIndex() As Integer = GridView1.GetSelectedRows
                For i As Integer = 0 To aryIndex.Length - 1
                    Dim drow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(aryIndex(i)))
                    al.Add(drow)
                Next
                For Each drow As DataRow In al
                    DataTable1.Rows.Remove(drow)
                Next
                GridView1.RefreshData()
                ClearGData()
                GCboPalletNo.Enabled = True
            End If
            ' RearrangeItem runs whenever a row was focused, including when the user answers No.
            RearrangeItem(DataTable1, "ITEM")
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' The two caption checks are separate Ifs. LoadDetail at the end runs after either one,
        ' after a failure, and when the caption matches neither.
        If BtnClose.Text.Trim = "CLOSE" Then
            If tbxCloseDate.Text = "" Then
                MsgBox("Please input Close Date")
                Exit Sub
            End If
            Try
                sqlconn.Open()

                Dim sqlTran As SqlTransaction
                ' The procedure runs inside a transaction. Commit is reached only after
                ' ExecuteNonQuery succeeds, and Finally always closes the connection.
                sqlTran = sqlconn.BeginTransaction
                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand()
                sqlCmd.Connection = sqlconn
                sqlCmd.Transaction = sqlTran

                sqlCmd.CommandType = CommandType.StoredProcedure
                sqlCmd.CommandText = "CSNCP1_CLOSE"

                sqlCmd.Parameters.AddWithValue("@p_NCP_NO", TbxNCPNO.Text.Trim)
                ' The close date text goes through DateFunction.ThDate2DBDate. The DBNull branch
                ' cannot be taken, because an empty date returned earlier.
                sqlCmd.Parameters.AddWithValue("@p_CLOSE_DATE", IIf(tbxCloseDate.Text = "", System.DBNull.Value, DateFunction.ThDate2DBDate(tbxCloseDate.Text.Trim)))

                sqlCmd.Parameters.AddWithValue("@p_USERID", LoginUser)
                sqlCmd.ExecuteNonQuery()
                sqlTran.Commit()
                MsgBox("close เรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        If BtnClose.Text.Trim = "UNCLOSE" Then
            Try
                sqlconn.Open()

                Dim sqlTran As SqlTransaction
                sqlTran = sqlconn.BeginTransaction
                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand()
                sqlCmd.Connection = sqlconn
                sqlCmd.Transaction = sqlTran

                sqlCmd.CommandType = CommandType.StoredProcedure
                ' Unclosing sends only the NCP number and the user, with no date.
                sqlCmd.CommandText = "CSNCP1_UNCLOSE"

                sqlCmd.Parameters.AddWithValue("@p_NCP_NO", TbxNCPNO.Text.Trim)
                sqlCmd.Parameters.AddWithValue("@p_USERID", LoginUser)
                sqlCmd.ExecuteNonQuery()
                sqlTran.Commit()
                MsgBox("ยกเลิกการ close เรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Acts only on Enter. Other keys fall through with nothing done.
    ''' </summary>
    Private Sub TbxBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxBarcode.KeyDown


        Dim sOS As String = ""
        Dim sJobNo As String = ""
        Dim bolState As Boolean = False
        If e.KeyCode = Keys.Enter Then
            ' A scan must be exactly 11 characters: the first 9 are the order sheet number and the
            ' last 2 the job number. For example, "ABC12345607" gives order sheet "ABC123456" and
            ' job "7". CInt drops the leading zero, so the job number matches stored values
            ' written without padding. A scan whose last two characters are not a number is
            ' ignored, as one of another length is.
            If (TbxBarcode.Text.Trim <> "") And (TbxBarcode.Text.Length = 11) AndAlso IsNumeric(TbxBarcode.Text.Substring(9, 2)) Then
                ' The order sheet part is upper-cased before it is used in both queries and the
                ' load.
                sOS = TbxBarcode.Text.Substring(0, 9).ToUpper
                sJobNo = CStr(CInt(TbxBarcode.Text.Substring(9, 2).ToUpper))
                Try
                    sqlconn.Open()

                    Dim cmd As SqlCommand
                    cmd = sqlconn.CreateCommand
                    ' Any item row already tied to an NCP header for this order sheet and job
                    ' blocks the load. The first NCP found is named, and Exit Sub still runs
                    ' Finally, so the connection is closed.
                    cmd.CommandText = "select H.NCP_NO from CS_NCP_HEADER H, CS_NCP_ITEM I " & _
                                      "WHERE H.NCP_NO = I.NCP_NO AND I.ORDER_SHEET_NO = @ORDER_SHEET_NO AND I.JOB_NO = @JOB_NO "
                    cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", sOS)
                    cmd.Parameters.AddWithValue("@JOB_NO", sJobNo)
                    Dim sqlDr As SqlDataReader
                    sqlDr = cmd.ExecuteReader
                    If sqlDr.Read() Then
                        MsgBox("This [Order Sheet No.] has already issue NCP no. " & sqlDr("NCP_NO").ToString)
                        Exit Sub
                    Else 'เช็คแล้วไม่ซ้ำ

                        bolState = True
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                Try
                    sqlconn.Open()

                    Dim cmd As SqlCommand
                    cmd = sqlconn.CreateCommand
                    ' Looks in both uncancelled cutting orders and packing orders. Style 103
                    ' formats the date as dd/mm/yyyy. Packing rows report 'PACKING' as the
                    ' machine.
                    cmd.CommandText = "select CONVERT(VARCHAR(10), ACTUAL_CUT_DATE, 103) ACTUAL_CUT_DATE, OS.CUST_CODE, CT.CUST_NAME, C.CUT_MACHINE " & _
                                        "from CS_CUTTING_ORDER C, CS_ORDER_SHEET OS, CS_CUSTOMER CT " & _
                                        "where C.ORDER_SHEET_NO = OS.ORDER_SHEET_NO AND C.JOB_NO = OS.JOB_NO AND OS.CUST_CODE = CT.CUST_CODE AND C.CANCEL_FLAG is null and C.ORDER_SHEET_NO = @ORDER_SHEET_NO AND C.JOB_NO = @JOB_NO " & vbCrLf & _
                                        " UNION ALL " & vbCrLf & _
                                        " select CONVERT(VARCHAR(10), ACTUAL_PACK_DATE, 103) ACTUAL_CUT_DATE, OS.CUST_CODE, CT.CUST_NAME, 'PACKING' CUT_MACHINE " & _
                                        "from CS_PACKING_ORDER C, CS_ORDER_SHEET OS, CS_CUSTOMER CT " & _
                                        "where C.ORDER_SHEET_NO = OS.ORDER_SHEET_NO AND C.JOB_NO = OS.JOB_NO AND OS.CUST_CODE = CT.CUST_CODE AND C.CANCEL_FLAG is null and C.ORDER_SHEET_NO = @ORDER_SHEET_NO AND C.JOB_NO = @JOB_NO "
                    cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", sOS)
                    cmd.Parameters.AddWithValue("@JOB_NO", sJobNo)
                    Dim sqlDr As SqlDataReader
                    sqlDr = cmd.ExecuteReader
                    ' Only the first row is read. With UNION ALL and no ORDER BY, which branch
                    ' supplies it is not fixed.
                    If sqlDr.Read() Then
                        ' The cutting or packing date becomes the NCP date.
                        TbxNCPDATE.Text = sqlDr("ACTUAL_CUT_DATE").ToString
                        TbxCustCode.Text = sqlDr("CUST_CODE").ToString
                        TbxCustName.Text = sqlDr("CUST_NAME").ToString
                    Else
                        ' No cutting or packing order means no load, and the header fields keep
                        ' their old values.
                        MsgBox("This [Order Sheet No.]not Found.")
                        Exit Sub
                    End If
                    bolState = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

            End If

            ' The grid is reset and reloaded only when the checks above set bolState.
            If bolState = True Then
                ' Resets the type selection to its first entry before the new data arrives.
                CboTYPE.SelectedIndex = "0"
                DataTable1.Clear()
                Try
                    Dim cmd As SqlCommand
                    cmd = sqlconn.CreateCommand
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "[CSNCP1_LOAD_DATA]"
                    cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", sOS)
                    cmd.Parameters.AddWithValue("@JOB_NO", sJobNo)
                    Dim oSDA As New SqlDataAdapter
                    oSDA.SelectCommand = cmd
                    DataTable1.Clear()
                    ' The grid's Tag is set to "LOAD DATA" before the fill runs.
                    GridView1.Tag = "LOAD DATA"
                    ' Fill opens the closed connection itself and closes it again afterwards. The
                    ' Finally Close is then harmless.
                    oSDA.Fill(DataTable1)
                    TbxNCPDATE.Focus()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills in today's date only when the box becomes checked and both the close date and cause-by
    ''' are empty. Unchecking the box leaves any date in place.
    ''' </summary>
    Private Sub ChkDetailCloseFlag_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDetailCloseFlag.CheckedChanged
        If ChkDetailCloseFlag.Checked And TbxDetailCloseDate.Text = "" AndAlso CboCauseby.Text = "" Then
            ' The en-US culture gives a Gregorian year and "/" separators whatever the machine's
            ' own culture is.
            TbxDetailCloseDate.Text = Date.Now.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        End If

    End Sub
End Class
