' Lets a user load, edit, save, cancel and print a delivery-order document whose header sits in
' text boxes and whose items sit in DataTable1 behind GridView1. Leaving the D/O number box reads
' the header and items from the database, and leaving the customer code box fills customer details
' and delivery places. Selecting a grid row copies its cells into the item editor boxes, and the
' update button writes them back to the same DataTable1 row. Saving sends the header and then
' every item row through stored procedures in one transaction. Every handler shares the form's
' sqlconn, opening it and closing it in a Finally so the next handler can open it again.
Imports System.Data.SqlClient

Partial Public Class CSSMDO2_OT
    Inherits System.Windows.Forms.Form

    Private Sub GridView1_Click(sender As Object, e As System.EventArgs) Handles GridView1.Click

        ' Runs only when the grid itself has focus, so clicks reaching the view some other way do
        ' not overwrite the editor boxes.
        If GridControl1.IsFocused Then
            ' An empty table leaves no row to read, so the update button is hidden instead.
            If DataTable1.Rows.Count > 0 Then
                Me.GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString()
                Me.GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString()
                Me.GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString()

                Me.GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString()
                Me.GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString()

                Me.GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                Me.GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString

                Me.GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString
                Me.GTbxCommodity.Text = GridView1.GetFocusedRowCellValue("COMMODITY").ToString


                ' Spec is loaded before material code and size, and the dependent combo lists are
                ' rebuilt from the values just copied, matching the cascade in the Leave handlers
                ' below.
                GenMatCodeCbo(Me.GTbxSpec.Text.Trim())
                GenSizeCbo(Me.GTbxMatCode.Text.Trim())
                Me.BtnUpdateRow.Visible = True
            Else
                Me.BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Does the same copying as GridView1_Click, so keyboard navigation and clicking keep the
        ' editor boxes in step with the focused row.
        If GridControl1.IsFocused Then
            ' InvalidRowHandle is the grid's invalid row handle, meaning no row is focused. In that case
            ' the update button is hidden so it cannot write to a missing row.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Me.GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString()
                Me.GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString()
                Me.GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString()

                Me.GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString()
                Me.GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString()

                Me.GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                Me.GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString

                Me.GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString
                Me.GTbxCommodity.Text = GridView1.GetFocusedRowCellValue("COMMODITY").ToString

                GenMatCodeCbo(Me.GTbxSpec.Text.Trim())
                GenSizeCbo(Me.GTbxMatCode.Text.Trim())
                Me.BtnUpdateRow.Visible = True
            Else
                Me.BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes only the in-memory DataTable1 row; nothing reaches the database until BtnSave_Click
    ''' sends every row.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(sender As Object, e As System.EventArgs) Handles BtnUpdateRow.Click
        If Me.ValidateRow Then
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' GetDataSourceRowIndex maps the view's row handle to the DataTable1 index. The
                ' two differ once the grid is sorted, filtered or grouped, so indexing Rows with
                ' the handle directly could overwrite the wrong row.
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    .Item("PALLETE_NO") = GlobalFunction.ParamText(Me.GTbxPalleteNo.Text)
                    .Item("MAT_NO") = GlobalFunction.ParamText(Me.GTbxMatNo.Text)
                    .Item("MAT_SPEC") = GlobalFunction.ParamText(Me.GTbxSpec.Text.Trim())
                    .Item("MAT_CODE") = GlobalFunction.ParamText(Me.GTbxMatCode.Text)
                    .Item("SIZE") = GlobalFunction.ParamText(Me.GTbxSize.Text.Trim())

                    .Item("QTY") = GlobalFunction.ParamText(Me.GTbxQty.Text.Trim)
                    .Item("WT") = GlobalFunction.ParamText(Me.GTbxWt.Text.Trim)

                    .Item("CUST_DATA") = GlobalFunction.ParamText(Me.GTbxCustData.Text.Trim())
                    .Item("COMMODITY") = GlobalFunction.ParamText(Me.GTbxCommodity.Text.Trim())

                End With
                ' Hidden after writing so the button reappears only when a row is focused or
                ' clicked again.
                Me.BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Material code and size depend on spec, so both are emptied and their lists cleared on every
    ''' exit from the spec box, even when the spec did not change.
    ''' </summary>
    Private Sub GTbxSpec_Leave(sender As Object, e As System.EventArgs) Handles GTbxSpec.Leave
        Me.GTbxMatCode.Text = ""
        Me.GTbxMatCode.Properties.Items.Clear()
        Me.GTbxSize.Text = ""
        Me.GTbxSize.Properties.Items.Clear()
        ' Input made only of spaces is reduced to an empty string, and no material list is built
        ' for it.
        If Me.GTbxSpec.Text.Trim() = "" Then
            Me.GTbxSpec.Text = ""
        Else
            GenMatCodeCbo(Me.GTbxSpec.Text.Trim())
        End If
    End Sub
    ''' <summary>
    ''' Same cascade one level down: size depends on material code.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(sender As Object, e As System.EventArgs) Handles GTbxMatCode.Leave
        Me.GTbxSize.Text = ""
        Me.GTbxSize.Properties.Items.Clear()
        If Me.GTbxMatCode.Text.Trim() = "" Then
            Me.GTbxMatCode.Text = ""
        Else
            GenSizeCbo(Me.GTbxMatCode.Text.Trim)
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing touches the database unless ValidatedSave passes.
        If ValidatedSave() Then
            Try
                sqlconn.Open()
                Dim vSQLTran As SqlTransaction
                Dim sqlCmdHD As SqlCommand
                Dim sqlCmdDT As SqlCommand
                Dim vDONO As String


                ' Header and items share this transaction. If any call throws, Commit is never
                ' reached, and closing the connection in Finally rolls back the pending
                ' transaction, so no partial document is left.
                vSQLTran = sqlconn.BeginTransaction()


                sqlCmdHD = sqlconn.CreateCommand
                sqlCmdHD.Connection = sqlconn
                sqlCmdHD.Transaction = vSQLTran
                sqlCmdHD.CommandType = CommandType.StoredProcedure

                sqlCmdHD.CommandText = "[CS_DO_OLD_STOCK_SUBCON_HEADER]"
                With sqlCmdHD
                    .Parameters.AddWithValue("@P_DO_NO", GlobalFunction.ParamText(Me.TbxDONo.Text))
                    .Parameters.AddWithValue("@P_DO_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(Me.TbxDODate.Text)))
                    .Parameters.AddWithValue("@P_DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(Me.TbxDueDate.Text)))
                    .Parameters.AddWithValue("@P_DELIVERY_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(Me.TbxDeliveryDate.Text)))
                    .Parameters.AddWithValue("@P_CUST_PO_NO", GlobalFunction.ParamText(Me.TbxCustPoRefNo.Text))
                    .Parameters.AddWithValue("@P_CUST_CODE", GlobalFunction.ParamText(Me.TbxCustCode.Text))
                    .Parameters.AddWithValue("@P_DELI_CODE", GlobalFunction.ParamText(CStr(Me.LueDeliveryPlace.GetColumnValue("DELI_PLACE_CODE"))))
                    .Parameters.AddWithValue("@P_REMARK", GlobalFunction.ParamText(Me.TbxRemark.Text))
                    .Parameters.AddWithValue("@P_DELIVERY", GlobalFunction.ParamText(Me.CboDelivery.Text))
                    .Parameters.AddWithValue("@P_SCRAP_WT", GlobalFunction.ParamText(Me.TbxScrapWt.Text))
                    .Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    ' Variable-length output parameters need an explicit size for SqlClient to
                    ' accept them; 255 characters is the room given for the returned D/O number.
                    .Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
                    .Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()
                End With

                ' The header procedure returns the D/O number to use, and each detail row below is
                ' keyed on it rather than on the text box value.
                vDONO = CType(sqlCmdHD.Parameters("@P_OUT_DO_NO").Value, String)

                sqlCmdDT = sqlconn.CreateCommand
                sqlCmdDT.Connection = sqlconn
                sqlCmdDT.Transaction = vSQLTran
                sqlCmdDT.CommandType = CommandType.StoredProcedure

                sqlCmdDT.CommandText = "[CS_DO_OLD_STOCK_SUBCON_DETAIL]"
                With sqlCmdDT
                    .Parameters.AddWithValue("@P_DO_NO", vDONO)
                    .Parameters.AddWithValue("@P_DO_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(Me.TbxDODate.Text.Trim)))
                    .Parameters.AddWithValue("@P_CUST_CODE", GlobalFunction.ParamText(Me.TbxCustCode.Text))

                    ' Item parameters are declared once without values and refilled for each row,
                    ' so one command object is executed repeatedly.
                    .Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                    .Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                    .Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                    .Parameters.Add("@P_SPEC", SqlDbType.VarChar)
                    .Parameters.Add("@p_size_T", SqlDbType.VarChar)
                    .Parameters.Add("@p_size_W", SqlDbType.VarChar)
                    .Parameters.Add("@p_size_L", SqlDbType.VarChar)
                    .Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
                    .Parameters.Add("@P_QTY", SqlDbType.VarChar)
                    .Parameters.Add("@P_WT", SqlDbType.VarChar)
                    .Parameters.Add("@P_ST_AREA", SqlDbType.VarChar)
                    .Parameters.Add("@P_CUST_DATA", SqlDbType.VarChar)
                    .Parameters.Add("@P_COMMODITY", SqlDbType.VarChar)

                    .Parameters.AddWithValue("@P_USER_ID", LoginUser)

                End With

                ' One ExecuteNonQuery per row of DataTable1, all inside the header's transaction;
                ' an empty table commits a header with no items.
                For Each vRow As DataRow In DataTable1.Rows


                    sqlCmdDT.Parameters("@P_ITEM").Value = vRow.Item("ITEM")

                    sqlCmdDT.Parameters("@P_PACK_NO").Value = vRow.Item("PALLETE_NO")

                    sqlCmdDT.Parameters("@P_MAT_NO").Value = vRow.Item("MAT_NO")

                    sqlCmdDT.Parameters("@P_SPEC").Value = vRow.Item("MAT_SPEC")

                    ' The SIZE text is split into thickness, width and length. The first two are
                    ' converted to strings and the length is passed as returned.
                    sqlCmdDT.Parameters("@p_size_T").Value = GlobalFunction.GetThick(CStr(vRow.Item("SIZE"))).ToString()
                    sqlCmdDT.Parameters("@p_size_W").Value = GlobalFunction.GetWidth(CStr(vRow.Item("SIZE"))).ToString()
                    sqlCmdDT.Parameters("@p_size_L").Value = GlobalFunction.GetLength(CStr(vRow.Item("SIZE")))


                    sqlCmdDT.Parameters("@P_MAT_CODE").Value = vRow.Item("MAT_CODE")

                    sqlCmdDT.Parameters("@P_QTY").Value = vRow.Item("QTY")

                    sqlCmdDT.Parameters("@P_WT").Value = vRow.Item("WT")

                    ' Every item is saved with the fixed area code A01, whatever the row holds.
                    sqlCmdDT.Parameters("@P_ST_AREA").Value = "A01"

                    sqlCmdDT.Parameters("@P_CUST_DATA").Value = vRow.Item("CUST_DATA")

                    sqlCmdDT.Parameters("@P_COMMODITY").Value = vRow.Item("COMMODITY")


                    sqlCmdDT.ExecuteNonQuery()
                Next


                vSQLTran.Commit()

                ' The box is updated only after Commit, so a failed save leaves the previous D/O
                ' number on screen.
                Me.TbxDONo.Text = vDONO

                MsgBox("Data Save Completed.")
                ' Enabled only after a successful save or load, so cancelling always targets a D/O
                ' number that came from the database.
                Me.BtnCancel.Enabled = True

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Nothing is sent unless the user answers Yes.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sqlCmd As SqlCommand
                sqlCmd = sqlconn.CreateCommand
                sqlCmd.CommandType = CommandType.StoredProcedure

                ' The whole D/O number in TbxDONo is cancelled by the procedure in one call; no
                ' transaction is used here.
                sqlCmd.CommandText = "[CS_DO_OLD_STOCK_SUBCON_CANCEL]"

                sqlCmd.Parameters.AddWithValue("@p_DO_NO", Me.TbxDONo.Text.Trim())
                sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                sqlCmd.ExecuteNonQuery()

                MsgBox("Data Cancelled.")

                ' The form is cleared only after a successful cancel; on error the data stays for
                ' another attempt.
                Me.ClearControl()
                Me.TbxDONo.Text = ""
                Me.TbxDONo.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Me.ClearControl()
        Me.TbxDONo.Text = ""
        Me.TbxDONo.Focus()
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ' ClearControl runs before the lookup, so every exit from this box wipes the form, even if
        ' the number is unchanged.
        Me.ClearControl()

        If Me.TbxDONo.Text.Trim() = "" Then
            Me.TbxDONo.Text = ""
            Exit Sub
        End If

        Dim vFlag As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            ' Only documents of type '5' with CONSIGN_FLAG '*' that are not cancelled are found.
            ' Style 103 makes the dates dd/mm/yyyy text, e.g. 5 March 2024 becomes 05/03/2024.
            sqlCmd.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE, convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE, REMARKS, CONTRACT_NO CUST_PO_NO, CUST_CODE, SCRAP_WT, DELI_PLACE_CODE, SEND_REM " _
            & " from CS_DO where DO_TYPE = '5' AND DO_NO = @DO_NO AND CONSIGN_FLAG = '*' and CANCEL_FLAG IS NULL "

            sqlCmd.Parameters.AddWithValue("@DO_NO", Me.TbxDONo.Text.Trim())

            Dim rdCmd As SqlDataReader
            rdCmd = sqlCmd.ExecuteReader()

            If rdCmd.Read() Then
                Me.TbxDONo.Text = rdCmd("DO_NO").ToString
                Me.TbxDODate.Text = rdCmd("DO_DATE").ToString
                Me.TbxDueDate.Text = rdCmd("DUE_DATE").ToString
                Me.TbxRemark.Text = rdCmd("REMARKS").ToString
                ' The contract number goes into both PO boxes: TbxCustPoNo drives
                ' LoadCustPoNoDetail below, and TbxCustPoRefNo is what BtnSave_Click sends.
                Me.TbxCustPoNo.Text = rdCmd("CUST_PO_NO").ToString
                Me.TbxCustPoRefNo.Text = rdCmd("CUST_PO_NO").ToString
                Me.TbxCustCode.Text = rdCmd("CUST_CODE").ToString
                Me.TbxScrapWt.EditValue = rdCmd("SCRAP_WT").ToString
                Me.TbxDeliveryDate.Text = rdCmd("OUT_DATE").ToString
                Me.CboDelivery.Text = rdCmd("SEND_REM").ToString
                Me.LueDeliveryPlace.EditValue = rdCmd("DELI_PLACE_CODE").ToString

                Me.BtnCancel.Enabled = True
                vFlag = True

            Else
                MsgBox("This [D/O No.] not Found.")
                ' Exit Sub inside Try still runs Finally, so the connection is closed. The later
                ' loads are skipped, leaving the form as ClearControl left it.
                Exit Sub

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs whenever the header query did not return early, including after an exception, while
        ' the item load below needs vFlag.
        Call LoadCustCode()

        If vFlag Then
            Call LoadCustPoNoDetail(Me.TbxCustPoNo.Text.Trim)

            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' Inner joins mean an item without a matching material or finished-goods pack row
                ' is not loaded. Pallet number and part code are aliased to the grid's PALLETE_NO
                ' and COMMODITY columns.
                da.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, FG.MAT_NO, M.MAT_SPEC, FG.MAT_CODE " _
                       & "       , DO.SIZE, DO.DO_QTY QTY, DO.DO_WT WT, DO.CUST_DATA, FG.PART_CODE COMMODITY" _
                       & " from CS_DO_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " _
                       & " WHERE M.MAT_CODE = DO.MAT_CODE " _
                       & "   AND FG.PACK_NO = DO.PACK_NO " _
                       & "   AND DO.DO_NO = @DO_NO " _
                       & " ORDER BY ITEM "

                da.SelectCommand.Parameters.AddWithValue("@DO_NO", Me.TbxDONo.Text.Trim())

                ' sqlconn is closed here, and Fill opens a closed connection itself and closes it
                ' again afterwards.
                da.Fill(DataTable1)

                ' Called after sorting by ITEM, so RearrangeItem sees the rows in item order.
                Call RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Passing the same number as both bounds limits the report to the current document.
            Me.ReportViewerMini1.AddParameterWithValue("doNoFrom", Me.TbxDONo.Text.Trim)
            Me.ReportViewerMini1.AddParameterWithValue("doNoTo", Me.TbxDONo.Text.Trim)

            Me.ReportViewerMini1.ViewReport()

        Catch ex As Exception
            ' The cursor is reset before the message box so the wait cursor is not shown during
            ' the error dialog; Finally resets it again on both paths.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        ' Customer details are blanked first, so a failed or empty lookup never leaves the
        ' previous customer's data visible.
        Me.TbxCustName.Text = ""
        Me.TbxPaymentTerm.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""

        If Me.TbxCustCode.Text.Trim() = "" Then
            Me.TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " _
            & " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "

            sqlCmd.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim())

            Dim rdCmd As SqlDataReader
            rdCmd = sqlCmd.ExecuteReader()

            If rdCmd.Read() Then
                Me.TbxCustCode.Text = rdCmd("CUST_CODE").ToString
                Me.TbxCustName.Text = rdCmd("CUST_NAME").ToString
                Me.TbxPaymentTerm.Text = rdCmd("CREDIT").ToString
                Me.TbxAddress1.Text = rdCmd("ADDRESS1").ToString
                Me.TbxAddress2.Text = rdCmd("ADDRESS2").ToString
            Else
                ' Focus returns to the code box, but the delivery-place load below still runs and
                ' finds no places for an unknown code.
                MsgBox("This Customer not Found.")
                Me.TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'Load Deliver Place
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Display and value members are both the place code, so the lookup shows and stores
            ' the code; BtnSave_Click reads DELI_PLACE_CODE from the selected row.
            da.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim())
            Dim dt As New DataTable()
            ' As in the item load, Fill opens and closes the closed sqlconn itself.
            da.Fill(dt)

            Me.LueDeliveryPlace.Properties.DataSource = dt
            Me.LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
            Me.LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
