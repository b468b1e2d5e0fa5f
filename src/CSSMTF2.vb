' Drives a transfer-entry form: the user picks a customer, optionally an order sheet and job
' number, then builds a grid of pallets that are checked against unissued finished goods. On save,
' a header record and one detail record per grid row are written through stored procedures inside
' a single transaction, and the generated transfer number is shown. Typing an existing transfer
' number reloads its header and items, after which the transfer can be cancelled. Every database
' step shares the form-wide sqlconn and opens and closes it within its own handler, so no handler
' may call another database routine while the connection is open. DataTable1 inside DataSet1 backs
' the grid and is the single source of the rows that get saved.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing
Imports System.Convert
Imports System.Text.RegularExpressions  'แปลง String เป็น ตัวเลข   นำคำที่ต้องการออกจาก ประโยค
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Public Class CSSMTF2

    ''' <summary>
    ''' Resets the whole form to a new, unsaved entry: header fields, the pallet editors, and every
    ''' row in DataSet1. The update button is hidden and cancel is disabled because nothing is
    ''' selected or saved yet.
    ''' </summary>
    Private Sub ClearControl()

        TbxTransferDate.Text = THDateNow()
        TbxDueDate.Text = ""

        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxRemark.Text = ""

        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        ChkConsignFlag.Checked = False

        CboCustPoNo.Text = ""

        '---------------------------------------------------
        GTbxPalleteNo.Text = ""
        GTbxMatCode.Text = ""
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxCustData.Text = ""

        DataSet1.Clear()

        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False

    End Sub

    ''' <summary>
    ''' Returns the largest numeric value in ItemColName, read through Val so text values count too,
    ''' or 0 for an empty table. BtnAdd adds 1 to it, so with items 1, 2 and 5 the next row gets 6,
    ''' and the first row ever gets 1.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer

        Dim MaxItem As Integer = 0
        Dim I As DataRow

        For Each I In DT.Rows
            If MaxItem < Val(I.Item(ItemColName)) Then
                MaxItem = CInt(Val(I.Item(ItemColName)))
            End If
        Next

        Return MaxItem

    End Function

    ''' <summary>
    ''' Renumbers ItemColName as 1, 2, 3… in the table's current row order. Any
    ''' deleted-but-unaccepted row must be removed first, because writing to a deleted row throws.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)

        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = (I + 1)
        Next

    End Sub

    ''' <summary>
    ''' Fills the job-number dropdown with the jobs of one order sheet, limited to uncancelled jobs
    ''' of type 1, 2 or 6. The query sorts with Convert(int, JOB_NO), so job 10 comes after job 9
    ''' rather than after job 1. It opens sqlconn itself, so it must only be called while the
    ''' connection is closed.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6) and ORDER_SHEET_NO = @ORDER_SHEET_NO order by Convert(int,JOB_NO)"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            CboJobNo.Properties.Items.Clear()
            While sqlrd.Read
                CboJobNo.Properties.Items.Add(sqlrd("JOB_NO").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Checks the save preconditions in order: customer, transfer date, at least one item. It stops
    ''' at the first failure and focuses the field that needs filling.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Transfer To] before Save.")
            TbxCustCode.Focus()
            Return False
        End If

        If TbxTransferDate.Text.Trim = "" Then
            MsgBox("Please Fill [Transfer Date] before Save.")
            TbxTransferDate.Focus()
            Return False
        End If

        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Add Item Before Save.")
            GTbxPalleteNo.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Turns the main-menu entry for this form back on once the form closes.
    ''' </summary>
    Private Sub CSSMTF2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSMTF2.Enabled = True
    End Sub

    Private Sub CSSMTF2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string has to be set here, before any other handler opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Only customer POs that are neither cancelled nor closed are offered for selection.
            sqlcmd.CommandText = "select CUST_PO_NO from CS_CUST_PO where CANCEL_FLAG is NULL AND CLOSE_FLAG IS NULL"

            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            CboCustPoNo.Properties.Items.Clear()
            While sqlrd.Read
                CboCustPoNo.Properties.Items.Add(sqlrd("CUST_PO_NO").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

        ' Runs after the PO list is loaded; ClearControl leaves the dropdown items in place and
        ' only blanks its text.
        ClearControl()

    End Sub

    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave

        ' The name and address are blanked before the lookup, so an unknown or failed code never
        ' leaves another customer's details showing.
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        ' A code made only of spaces is normalised to an empty box, and no lookup is made.
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandText = "select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2 from CS_CUSTOMER where CANCEL_FLAG is null and CUST_CODE = @CUST_CODE"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                ' The box is overwritten with the code as stored in CS_CUSTOMER, so the saved
                ' value matches the table exactly.
                TbxCustCode.Text = sqlrd("CUST_CODE").ToString
                TbxCustName.Text = sqlrd("CUST_NAME").ToString
                TbxAddress1.Text = sqlrd("ADDRESS1").ToString
                TbxAddress2.Text = sqlrd("ADDRESS2").ToString
            Else
                MsgBox("This [Customer.] not Found.")
                TbxCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

    End Sub

    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave

        ' Any previous job choice and list are discarded first, because they belong to the earlier
        ' order sheet.
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        If TbxOrderSheetNo.Text.Trim = "" Then
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        ' Set only after a successful lookup. The job list is then loaded after Finally has closed
        ' the connection, since GenJobNoList opens sqlconn again and opening an already-open
        ' connection throws.
        Dim FoundFlag As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                TbxOrderSheetNo.Text = sqlrd("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Leaving here still runs Finally, so the connection is closed, but FoundFlag
                ' stays False and no job list is built.
                Exit Sub
            End If

            FoundFlag = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

        If FoundFlag Then
            GenJobNoList(TbxOrderSheetNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Only requires the pallet number to be non-empty. Whether that pallet exists is settled
    ''' earlier, by the lookup in GTbxPalleteNo_Leave.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        If Not ValidateRow() Then Exit Sub

        ' Rows.Find searches by DataTable1's primary key, so this check stops a second row whose
        ' key equals the typed pallet number.
        If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
            MsgBox("This Item was already Added.")
            Exit Sub
        End If

        Try

            Dim NewRow As DataRow
            NewRow = DataTable1.NewRow
            ' A new item is numbered one past the current highest, not by row count. For example,
            ' after deletes and renumbering, 1, 2 and 3 lead to 4.
            NewRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            NewRow("PALLETE_NO") = GTbxPalleteNo.Text.Trim
            NewRow("MAT_CODE") = GTbxMatCode.Text.Trim
            NewRow("SPEC") = GTbxSpec.Text.Trim
            NewRow("SIZE") = GTbxSize.Text.Trim
            NewRow("QTY") = GTbxQty.Text.Trim
            NewRow("WT") = GTbxWt.Text.Trim
            ' A blank customer-data box is stored as DBNull, so the detail procedure later
            ' receives SQL NULL rather than an empty string.
            NewRow("CUSTOM_DATA") = IIf(GTbxCustData.Text.Trim = "", System.DBNull.Value, GTbxCustData.Text.Trim)

            DataTable1.Rows.Add(NewRow)

            GTbxPalleteNo.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click

        ' FocusedRowHandle is a grid-view handle. GetDataSourceRowIndex converts it to the
        ' DataTable1 row index, which can differ when the grid is sorted or filtered.
        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from Rows before renumbering; without it
            ' RearrangeItem would write to a deleted row. For example, deleting item 2 of 1, 2, 3
            ' leaves items 1 and 2.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")

            BtnUpdateRow.Visible = False
        End If

    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Copies the clicked row into the editors and shows the update button. This only happens
        ' while the grid itself has focus.
        If GridControl1.IsFocused Then

            If DataTable1.Rows.Count > 0 Then

                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("SPEC").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                ' A DBNull cell becomes an empty string through ToString, which matches how blank
                ' customer data is stored.
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUSTOM_DATA").ToString

                BtnUpdateRow.Visible = True

            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub


    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged


        ' Same copy as GridView1_Click but driven by focus movement. The IsFocused guard means
        ' focus changes caused while the grid is not focused leave the editors as they are.
        If GridControl1.IsFocused Then

            If e.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("SPEC").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUSTOM_DATA").ToString

                BtnUpdateRow.Visible = True

            Else
                BtnUpdateRow.Visible = False
            End If
        End If


    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click

        If Not ValidateRow() Then Exit Sub

        ' Only the editable columns are rewritten. ITEM is kept, so the row's position number does
        ' not change on update.
        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                Try
                    ' The edit is grouped so that a constraint violation raised at EndEdit, such
                    ' as a duplicate key, can be undone by CancelEdit. The row is then restored to
                    ' its previous values.
                    .BeginEdit()
                    .Item("PALLETE_NO") = GTbxPalleteNo.Text.Trim
                    .Item("MAT_CODE") = GTbxMatCode.Text.Trim
                    .Item("SPEC") = GTbxSpec.Text.Trim
                    .Item("SIZE") = GTbxSize.Text.Trim
                    .Item("QTY") = GTbxQty.Text.Trim
                    .Item("WT") = GTbxWt.Text.Trim
                    .Item("CUSTOM_DATA") = IIf(GTbxCustData.Text.Trim = "", System.DBNull.Value, GTbxCustData.Text.Trim)
                    .EndEdit()
                Catch ex As Exception
                    .CancelEdit()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End With

            BtnUpdateRow.Visible = False

        End If

    End Sub

    Private Sub GTbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPalleteNo.Leave

        ' The detail editors are blanked before the lookup so a failed lookup leaves no stale
        ' data. Customer data is left alone because it is typed by hand.
        GTbxMatCode.Text = ""
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""

        If GTbxPalleteNo.Text.Trim = "" Then
            GTbxPalleteNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            ' A pallet qualifies only if its finished-goods record has no OUT_FLAG and no OUT_NO.
            ' Quantity and weight come from the remaining amounts, and spec comes from the
            ' material table.
            sqlcmd.CommandText = " select FG.PACK_NO PALLETE_NO, FG.MAT_CODE, M.MAT_SPEC, FG.SIZE, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                " from CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                " where M.MAT_CODE = FG.MAT_CODE  " & _
                "  and FG.OUT_FLAG IS NULL and FG.OUT_NO IS NULL  " & _
                "  and FG.PACK_NO = @PACK_NO "
            sqlcmd.Parameters.AddWithValue("@PACK_NO", GTbxPalleteNo.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                GTbxPalleteNo.Text = sqlrd("PALLETE_NO").ToString
                GTbxMatCode.Text = sqlrd("MAT_CODE").ToString
                GTbxSpec.Text = sqlrd("MAT_SPEC").ToString
                GTbxSize.Text = sqlrd("SIZE").ToString
                GTbxQty.Text = sqlrd("REMAIN_QTY").ToString
                GTbxWt.Text = sqlrd("REMAIN_WT").ToString
            Else
                MsgBox("This [Pallete No.] not Found.")
                GTbxPalleteNo.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If Not ValidatedSave() Then
            Exit Sub
        End If

        Try

            Dim GenRunningNo As String

            sqlconn.Open()

            ' Header and details share one transaction. Every command on this connection must have
            ' its Transaction set, or executing it throws while the transaction is pending.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqlTran

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_IDO_HEADER]"
            ' Each optional field is sent as DBNull when blank. Dates are passed through
            ' ThDate2DBDate only when they are present.
            sqlcmd.Parameters.AddWithValue("@P_DO_NO", IIf(TbxTransferNo.Text.Trim = "", System.DBNull.Value, TbxTransferNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxTransferDate.Text.Trim = "", System.DBNull.Value, ThDate2DBDate(TbxTransferDate.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", System.DBNull.Value, ThDate2DBDate(TbxDueDate.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@P_ORDER_NO", IIf(CboCustPoNo.Text.Trim = "", System.DBNull.Value, CboCustPoNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", System.DBNull.Value, TbxCustCode.Text.Trim))
            ' The consign checkbox is stored as "*" when ticked and as NULL otherwise;
            ' TbxTransferNo_Leave reads it back the same way.
            sqlcmd.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkConsignFlag.Checked, "*", System.DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@P_ORDER_SHEET_NO", IIf(TbxOrderSheetNo.Text.Trim = "", System.DBNull.Value, TbxOrderSheetNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_JOB_NO", IIf(CboJobNo.Text.Trim = "", System.DBNull.Value, CboJobNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' The header procedure returns the transfer number through this output parameter, and
            ' it becomes the DO number for every detail row.
            sqlcmd.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output

            sqlcmd.ExecuteNonQuery()
            GenRunningNo = sqlcmd.Parameters("@P_OUT_DO_NO").Value

            Dim sqlcmd2 As SqlCommand = sqlconn.CreateCommand
            sqlcmd2.Connection = sqlconn
            sqlcmd2.Transaction = sqlTran

            sqlcmd2.CommandType = CommandType.StoredProcedure
            sqlcmd2.CommandText = "[CS_IDO_DETAIL]"
            sqlcmd2.Parameters.AddWithValue("@P_DO_NO", GenRunningNo)
            sqlcmd2.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxTransferDate.Text.Trim = "", System.DBNull.Value, ThDate2DBDate(TbxTransferDate.Text.Trim)))
            ' The three per-row parameters are created once and only have their values replaced
            ' inside the loop, with one procedure call per grid row.
            sqlcmd2.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            sqlcmd2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            sqlcmd2.Parameters.Add("@P_CUSTOM_DATA", SqlDbType.VarChar)
            sqlcmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            Dim I As DataRow

            For Each I In DataTable1.Rows
                sqlcmd2.Parameters("@P_ITEM").Value = I("ITEM")
                sqlcmd2.Parameters("@P_PACK_NO").Value = I("PALLETE_NO")
                sqlcmd2.Parameters("@P_CUSTOM_DATA").Value = I("CUSTOM_DATA")

                sqlcmd2.ExecuteNonQuery()
            Next

            ' Commit is reached only if every call succeeded. On any exception, Finally closes the
            ' connection, which rolls back the uncommitted transaction, so no partial transfer is
            ' left.
            sqlTran.Commit()

            ' The generated number is shown only after the commit, and cancel becomes available
            ' for that saved transfer.
            TbxTransferNo.Text = GenRunningNo
            MsgBox("Data Save Completed.")

            BtnCancel.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try


    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        ' Any answer other than Yes leaves the transfer untouched.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Try

            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_IDO_CANCEL]"
            ' The number in TbxTransferNo decides which transfer the procedure cancels.
            sqlcmd.Parameters.AddWithValue("@p_DO_NO", TbxTransferNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("Data Cancelled.")

            ' The form returns to a blank entry. ClearControl also disables cancel again.
            ClearControl()

            TbxTransferNo.Text = ""
            TbxTransferNo.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ' Clears everything, including the transfer number that ClearControl itself keeps, and
        ' puts the cursor back on it for the next lookup.
        ClearControl()

        TbxTransferNo.Text = ""
        TbxTransferNo.Focus()

    End Sub

    Private Sub TbxTransferNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTransferNo.Leave

        ' Every exit from the transfer number wipes the form first, so loading one transfer never
        ' mixes with the previous one's rows.
        ClearControl()

        If TbxTransferNo.Text.Trim = "" Then
            TbxTransferNo.Text = ""
            Exit Sub
        End If

        Dim FoundFlag As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            ' Style 103 formats the dates as dd/mm/yyyy text for the date boxes. Only transfers
            ' with DO_TYPE '2', no consign flag and no cancel flag are found.
            sqlcmd.CommandText = " select ID.DO_NO, convert(varchar(30),ID.DO_DATE,103) DO_DATE, convert(varchar(30),ID.DUE_DATE,103) DUE_DATE  " & _
                "	, ID.CUST_CODE, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2  " & _
                "	, ID.ORDER_SHEET_NO, ID.JOB_NO, ID.CONSIGN_FLAG, ID.ORDER_NO, ID.REMARK1 " & _
                " from CS_INTERNAL_DO ID, CS_CUSTOMER C " & _
                " where ID.DO_TYPE = '2'  " & _
                "  AND C.CUST_CODE = ID.CUST_CODE  " & _
                "  AND ID.CONSIGN_FLAG IS NULL and ID.CANCEL_FLAG IS NULL  " & _
                "  AND ID.DO_NO = @DO_NO "
            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxTransferNo.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                TbxTransferNo.Text = sqlrd("DO_NO").ToString
                TbxTransferDate.Text = sqlrd("DO_DATE").ToString
                TbxDueDate.Text = sqlrd("DUE_DATE").ToString

                TbxCustCode.Text = sqlrd("CUST_CODE").ToString
                TbxCustName.Text = sqlrd("CUST_NAME").ToString
                TbxAddress1.Text = sqlrd("ADDRESS1").ToString
                TbxAddress2.Text = sqlrd("ADDRESS2").ToString

                TbxOrderSheetNo.Text = sqlrd("ORDER_SHEET_NO").ToString
                CboJobNo.Text = sqlrd("JOB_NO").ToString
                ChkConsignFlag.Checked = IIf(sqlrd("CONSIGN_FLAG").ToString = "*", True, False)

                CboCustPoNo.Text = sqlrd("ORDER_NO").ToString
                TbxRemark.Text = sqlrd("REMARK1").ToString

                ' A transfer that loads successfully can be cancelled straight away.
                BtnCancel.Enabled = True

                FoundFlag = True

            Else
                MsgBox("This [Transfer No.] not Found.")
                TbxTransferNo.Focus()
                ' Finally still closes the connection, and FoundFlag stays False, so no items are
                ' loaded.
                Exit Sub
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()

        End Try

        ' Items are read only after Finally has closed sqlconn. Fill opens and closes a closed
        ' connection by itself.
        If FoundFlag Then

            Try

                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandText = " select DI.DO_NO, DI.ITEM, DI.PACK_NO PALLETE_NO, DI.MAT_CODE, M.MAT_SPEC SPEC, DI.SIZE, DI.DO_QTY QTY, DI.DO_WT WT " & _
                    " from CS_INTERNAL_DO_ITEM DI, CS_MATERIAL M " & _
                    " where M.MAT_CODE = DI.MAT_CODE  " & _
                    "  and DI.DO_NO = @DO_NO " & _
                    " order by DI.ITEM "
                da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxTransferNo.Text.Trim)
                da.Fill(DataTable1)

                ' Stored item numbers are packed into 1..n in DI.ITEM order. For example, stored
                ' items 1, 3 and 4 appear as 1, 2 and 3, so the next added row gets 4.
                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
End Class
