' Edits, reorders, saves, cancels, clears and prints one cutting plan whose detail rows live in
' DataTable_Detail and are shown through GridView1. The text boxes feed the focused row, the move
' buttons change row order and renumber ITEM, and Save then sends the whole table to the database
' in that order. Save runs three stored procedures inside one transaction on the form's shared
' sqlconn: it deletes each row's book plan, writes the header, then writes every detail row.
' Cancel and View identify the plan by the same three keys (machine, plan date and shift) that
' Save uses.
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Partial Public Class CS_PLAN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when RowValidated returns True. It writes the edit panel's values back into the
    ''' row that currently has focus in the grid.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() Then
            ' The DevExpress invalid row handle is checked, so nothing happens when no grid row
            ' has focus.
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' The grid row handle is mapped to a data source index, so the row written is the
                ' DataTable row that is actually shown, not the row at the same visual position.
                Dim dw As Object = DataTable_Detail.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                ' Every field uses the same rule: trimmed blank text is stored as DBNull and
                ' anything else is stored as the trimmed text.
                dw("ORDER_SHEET_NO") = IIf(TbxOrderSheetNo.Text.Trim() = "", DBNull.Value, TbxOrderSheetNo.Text.Trim())
                dw("JOB_NO") = IIf(CboJobNo.Text.Trim() = "", DBNull.Value, CboJobNo.Text.Trim())
                dw("CUST_CODE") = IIf(TbxCustCode.Text.Trim() = "", DBNull.Value, TbxCustCode.Text.Trim())
                dw("PALLETE_NO") = IIf(TbxPalleteNo.Text.Trim() = "", DBNull.Value, TbxPalleteNo.Text.Trim())
                dw("PO_NO") = IIf(TbxPoNo.Text.Trim() = "", DBNull.Value, TbxPoNo.Text.Trim())
                dw("MAKER_CODE") = IIf(TbxMaker.Text.Trim() = "", DBNull.Value, TbxMaker.Text.Trim())
                dw("WEIGHT") = IIf(TbxMatWeight.Text.Trim() = "", DBNull.Value, TbxMatWeight.Text.Trim())
                dw("MAT_SIZE") = IIf(TbxMatSize.Text.Trim() = "", DBNull.Value, TbxMatSize.Text.Trim())
                dw("MAT_SPEC") = IIf(TbxMatSpec.Text.Trim() = "", DBNull.Value, TbxMatSpec.Text.Trim())
                dw("QTY") = IIf(TbxMatRemainQty.Text.Trim() = "", DBNull.Value, TbxMatRemainQty.Text.Trim())
                dw("CUT_SIZE") = IIf(TbxSize.Text.Trim() = "", DBNull.Value, TbxSize.Text.Trim())
                ' DELIVERY is kept as the entered text. BtnSave_Click converts it with
                ' ThDate2DBDate only when the row is sent to the database.
                dw("DELIVERY") = IIf(TbxDeliveryDate.Text.Trim() = "", DBNull.Value, TbxDeliveryDate.Text.Trim())
                dw("SHIFT_TEXT") = IIf(TbxShift.Text.Trim() = "", DBNull.Value, TbxShift.Text.Trim())
                dw("REMARK") = IIf(TbxRemark.Text.Trim() = "", DBNull.Value, TbxRemark.Text.Trim())
                dw("PLAN_HOURS") = IIf(TbxPlanHours.Text.Trim() = "", DBNull.Value, TbxPlanHours.Text.Trim())
                dw("TARGET") = IIf(TbxTarget.Text.Trim() = "", DBNull.Value, TbxTarget.Text.Trim())
                'Special
                dw("BOOK_PLAN_NO") = IIf(TbxOrderSheetNoSpecial.Text.Trim() = "", DBNull.Value, TbxOrderSheetNoSpecial.Text.Trim())
                ' These two book plan values play two roles at save time. They are the key for
                ' deleting the book plan, and they replace ORDER_SHEET_NO and JOB_NO when the
                ' order sheet is blank.
                dw("BOOK_JOB_NO") = IIf(TbxJobNoSpecial.Text.Trim() = "", DBNull.Value, TbxJobNoSpecial.Text.Trim())
                ' The update button is hidden as soon as the edit has been applied to the row.
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs only when ValidatedSave returns True. If any step throws, Commit is never reached and
    ''' the message is shown. Closing the connection in Finally then discards the uncommitted
    ''' transaction, so the delete, header and detail steps take effect together or not at all.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Dim Success As Boolean = False
            Try
                ' sqlconn is shared by the form's handlers and must be closed on entry. If Open
                ' fails, the exception is caught and its message is shown.
                sqlconn.Open()
                Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction()

                'Delete Book Plann
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                sqlComm.Connection = sqlconn
                sqlComm.Transaction = sqltrans
                sqlComm.CommandType = CommandType.StoredProcedure
                sqlComm.CommandText = "[CS_PLANNING_DELETE_BOOK_PLAN]"
                ' The parameters are created once, and only their values are reset for each row,
                ' so one command is reused for the whole loop.
                sqlComm.Parameters.Add("@p_BOOK_PLAN_NO", SqlDbType.VarChar)
                sqlComm.Parameters.Add("@p_BOOK_JOB_NO", SqlDbType.Int)
                sqlComm.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                ' A book plan delete is issued for every detail row, including rows whose
                ' BOOK_PLAN_NO is DBNull.
                For Each dw As DataRow In DataTable_Detail.Rows
                    sqlComm.Parameters("@p_BOOK_PLAN_NO").Value = dw("BOOK_PLAN_NO")
                    sqlComm.Parameters("@p_BOOK_JOB_NO").Value = dw("BOOK_JOB_NO")
                    Dim qq As Integer = sqlComm.ExecuteNonQuery()
                Next

                Dim sqlComm2 As SqlCommand = sqlconn.CreateCommand
                sqlComm2.Connection = sqlconn
                sqlComm2.Transaction = sqltrans
                sqlComm2.CommandType = CommandType.StoredProcedure
                ' The header is written once per save, keyed by machine, plan date and shift.
                sqlComm2.CommandText = "[CS_PLANNING_HEADER]"
                sqlComm2.Parameters.AddWithValue("@P_MC_CODE", IIf(CboCutMachine.Text.Trim() = "", DBNull.Value, CboCutMachine.Text.Trim()))
                ' IIf evaluates both branches, so ThDate2DBDate is called with the text even when
                ' it is blank.
                sqlComm2.Parameters.AddWithValue("@P_PLAN_DATE", IIf(TbxPlanDate.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPlanDate.Text.Trim())))
                sqlComm2.Parameters.AddWithValue("@P_SHIFT", IIf(CboShift.Text.Trim() = "", DBNull.Value, CboShift.Text.Trim()))
                sqlComm2.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                Dim qq2 As Integer = sqlComm2.ExecuteNonQuery()

                Dim sqlComm3 As SqlCommand = sqlconn.CreateCommand
                sqlComm3.Connection = sqlconn
                sqlComm3.Transaction = sqltrans
                sqlComm3.CommandType = CommandType.StoredProcedure
                sqlComm3.CommandText = "[CS_PLANNING_DETAIL]"

                sqlComm3.Parameters.Add("@P_ORDER_SHEET_NO", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_JOB_NO", SqlDbType.Int)
                sqlComm3.Parameters.AddWithValue("@P_MC_CODE", IIf(CboCutMachine.Text.Trim() = "", DBNull.Value, CboCutMachine.Text.Trim()))
                sqlComm3.Parameters.AddWithValue("@P_PLAN_DATE", IIf(TbxPlanDate.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPlanDate.Text.Trim())))
                sqlComm3.Parameters.AddWithValue("@P_SHIFT", IIf(CboShift.Text.Trim() = "", DBNull.Value, CboShift.Text.Trim()))
                sqlComm3.Parameters.AddWithValue("@P_PD_INCHARGE", IIf(CboPDIncharge.Text.Trim() = "", DBNull.Value, CboPDIncharge.Text.Trim()))
                sqlComm3.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_PALLETE_NO", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_PO_NO", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_WEIGHT", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_MAT_SIZE", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_CUT_SIZE", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_DELIVERY", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_REMARK", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_SHIFT_TEXT", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_PLAN_HOURS", SqlDbType.VarChar)
                sqlComm3.Parameters.Add("@P_TARGET", SqlDbType.VarChar)
                sqlComm3.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                ' Rows are sent in the table's current order, so the order set with the move
                ' buttons and the ITEM numbers reach the database as shown.
                For Each dw As DataRow In DataTable_Detail.Rows
                    ' A DBNull order sheet gives "" from ToString, which switches both key values
                    ' to the book plan columns. For example, a row with ORDER_SHEET_NO null,
                    ' BOOK_PLAN_NO P1 and BOOK_JOB_NO 3 is sent as order sheet P1, job 3.
                    sqlComm3.Parameters("@P_ORDER_SHEET_NO").Value = IIf(dw("ORDER_SHEET_NO").ToString() = "", dw("BOOK_PLAN_NO"), dw("ORDER_SHEET_NO"))
                    sqlComm3.Parameters("@P_JOB_NO").Value = IIf(dw("ORDER_SHEET_NO").ToString() = "", dw("BOOK_JOB_NO"), dw("JOB_NO"))
                    sqlComm3.Parameters("@P_ITEM").Value = dw("ITEM")
                    sqlComm3.Parameters("@P_CUST_CODE").Value = dw("CUST_CODE")
                    sqlComm3.Parameters("@P_PALLETE_NO").Value = dw("PALLETE_NO")
                    sqlComm3.Parameters("@P_PO_NO").Value = dw("PO_NO")
                    sqlComm3.Parameters("@P_WEIGHT").Value = dw("WEIGHT")
                    sqlComm3.Parameters("@P_MAT_SIZE").Value = dw("MAT_SIZE")
                    sqlComm3.Parameters("@P_MAT_SPEC").Value = dw("MAT_SPEC")
                    sqlComm3.Parameters("@P_QTY").Value = dw("QTY")
                    sqlComm3.Parameters("@P_CUT_SIZE").Value = dw("CUT_SIZE")
                    ' A blank DELIVERY passes its own value through unchanged, usually DBNull. Any
                    ' other value is converted from the entered date text. As with IIf elsewhere,
                    ' the conversion call is made in both cases.
                    sqlComm3.Parameters("@P_DELIVERY").Value = IIf(dw("DELIVERY").ToString() = "", dw("DELIVERY"), DateFunction.ThDate2DBDate(dw("DELIVERY").ToString()))
                    sqlComm3.Parameters("@P_REMARK").Value = dw("REMARK")
                    sqlComm3.Parameters("@P_SHIFT_TEXT").Value = dw("SHIFT_TEXT")
                    sqlComm3.Parameters("@P_PLAN_HOURS").Value = dw("PLAN_HOURS")
                    sqlComm3.Parameters("@P_TARGET").Value = dw("TARGET")
                    Dim qq3 As Integer = sqlComm3.ExecuteNonQuery()
                Next

                ' Commit runs only after every delete, the header and every detail call have
                ' succeeded.
                sqltrans.Commit()
                Success = True
                MsgBox("Data Save Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation first. Unlike Save, it runs a single procedure with no explicit
    ''' transaction and passes blank keys as empty strings rather than DBNull.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                sqlComm.CommandType = CommandType.StoredProcedure
                sqlComm.CommandText = "[CS_PLANNING_CANCEL]"

                sqlComm.Parameters.AddWithValue("@p_MC_CODE", CboCutMachine.Text.Trim())
                sqlComm.Parameters.AddWithValue("@p_PLAN_DATE", DateFunction.ThDate2DBDate(TbxPlanDate.Text.Trim()))
                sqlComm.Parameters.AddWithValue("@p_SHIFT", CboShift.Text.Trim())
                sqlComm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                Dim qq As Integer = sqlComm.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ' The form is cleared only after the cancel succeeds. CboCutMachine is reset
                ' explicitly, just as BtnClear_Click does.
                ClearControl()
                CboCutMachine.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        CboCutMachine.Text = ""
    End Sub
    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' A new report instance is loaded on each click, and it takes the same three keys used for
        ' save and cancel.
        Me.ReportViewerMini1.InitReport(New JOB_PLANNING_report())
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.ReportViewerMini1.AddParameterWithValue("MC_CODE", CboCutMachine.Text.Trim())
            Me.ReportViewerMini1.AddParameterWithValue("PLAN_DATE", DateFunction.ThDate2DBDate(TbxPlanDate.Text.Trim()))
            Me.ReportViewerMini1.AddParameterWithValue("SHIFT", CboShift.Text.Trim())
            Me.ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is restored before the message box opens, so the wait cursor is not shown
            ' while the error is displayed. Finally restores it again on every path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Moves the focused row up one place. Its values are first copied into a new row, which is
    ''' then inserted at the target index in place of the removed original.
    ''' </summary>
    Private Sub BtnMoveUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMoveUp.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim dw1D As DataRow = DataTable_Detail.NewRow()
            Dim dw As DataRow = DataTable_Detail.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            dw1D.ItemArray = dw.ItemArray
            Dim _index As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            ' Index 0 maps to itself, so the top row does not move. Index 3 maps to 2.
            Dim _newindex As Integer = IIf(_index = 0, 0, _index - 1)
            If _index <> _newindex Then
                DataTable_Detail.Rows.Remove(dw)
                DataTable_Detail.Rows.InsertAt(dw1D, _newindex)
                ' Accepting changes right after the remove and insert leaves no pending row states
                ' in the table.
                DataTable_Detail.AcceptChanges()
                ' RearrangeItem is given the table and the ITEM column after every move, because
                ' ITEM is the value Save sends as @P_ITEM.
                RearrangeItem(DataTable_Detail, "ITEM")
                ' Focus moves with the row to its new position.
                GridView1.FocusedRowHandle = _newindex
            End If
        End If
    End Sub
    Private Sub BtnMoveDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMoveDown.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim dw1D As DataRow = DataTable_Detail.NewRow()
            Dim dw As DataRow = DataTable_Detail.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            dw1D.ItemArray = dw.ItemArray
            Dim _index As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            ' The last index maps to itself, so the bottom row does not move. With 5 rows, index 4
            ' stays at 4, while index 1 becomes 2.
            Dim _newindex As Integer = IIf(_index = DataTable_Detail.Rows.Count - 1, DataTable_Detail.Rows.Count - 1, _index + 1)
            If _index <> _newindex Then
                DataTable_Detail.Rows.Remove(dw)
                DataTable_Detail.Rows.InsertAt(dw1D, _newindex)
                DataTable_Detail.AcceptChanges()
                RearrangeItem(DataTable_Detail, "ITEM")
                GridView1.FocusedRowHandle = _newindex
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears only the panel's book plan fields. The focused row keeps its BOOK_PLAN_NO and
    ''' BOOK_JOB_NO until BtnUpdateRow is pressed.
    ''' </summary>
    Private Sub btnClearBookPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBookPlan.Click
        TbxOrderSheetNoSpecial.Text = ""
        TbxJobNoSpecial.Text = ""
    End Sub
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' The search itself is done entirely by SearchOrderSheet.
        SearchOrderSheet()
    End Sub

    Private Sub BtnSearchAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearchAdd.Click

    End Sub
End Class
