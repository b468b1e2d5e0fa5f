' Drives a form that loads its pick lists from SQL Server tables and fixed values, looks up
' supplier and customer details when their code boxes lose focus, and keeps an in-memory item
' table, DataTable1, that GridView1 displays. Item data moves between the input boxes and
' DataTable1 in both directions. Add appends a row and Update overwrites the focused row from the
' boxes. Clicking or moving to a grid row copies that row back into the boxes and shows
' BtnUpdateRow, and Delete removes a row. sqlconn and SQLconn name one shared connection, because
' Visual Basic identifiers ignore case. Handlers that open it close it in Finally, and every
' handler that changes rows or the supplier ends by calling CalTotalAmount.
Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds two one-column tables in memory and binds each to a lookup edit, with the same column
    ''' as both display and value, so the stored value is the shown text, for example "FORM E". Each
    ''' list puts "NONE" first. Each list sits in its own Try, so a failure binding the first list
    ''' still lets the second one load.
    ''' </summary>
    Private Sub GenLue()
        Try
            Dim dt1 As New DataTable
            dt1.Columns.Add("ID")
            dt1.Rows.Add("NONE")
            dt1.Rows.Add("300")
            dt1.Rows.Add("400")
            dt1.Rows.Add("508")
            LueID.Properties.DataSource = dt1
            LueID.Properties.DisplayMember = "ID"
            LueID.Properties.ValueMember = "ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim dt2 As New DataTable
            dt2.Columns.Add("ORIGIN")
            dt2.Rows.Add("NONE")
            dt2.Rows.Add("FORM A")
            dt2.Rows.Add("FORM E")
            dt2.Rows.Add("FORM D")
            dt2.Rows.Add("FORM AK")
            dt2.Rows.Add("FORM JTEPA")
            LueOrigin.Properties.DataSource = dt2
            LueOrigin.Properties.DisplayMember = "ORIGIN"
            LueOrigin.Properties.ValueMember = "ORIGIN"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When the form closes, the NavCSPO item on MainMenu1 is enabled again.
    ''' </summary>
    Private Sub CSPO_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavCSPO.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set first because every query below uses this connection.
    ''' ClearControl runs last, after every list and lookup has been filled.
    ''' </summary>
    Private Sub CSPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        ReportViewerMini1.InitReport(New CSPO_01_Report)
        ReportViewerMini2.InitReport(New CSRM46_Report)

        Try
            ' SqlDataAdapter.Fill opens a closed connection and closes it again itself, so this
            ' block needs no Open or Close, unlike the reader blocks further down.
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select USER_ID, NAME, POSITION from CS_CHECK_USER WHERE DISABLE_FLAG = 'N' "
            Dim dt As New DataTable
            da.Fill(dt)

            ' Binding USER_ID as ValueMember makes SelectedValue return the user id while NAME is
            ' shown. POSITION is fetched but not displayed.
            CboCheckBy.DataSource = dt
            CboCheckBy.DisplayMember = "NAME"
            CboCheckBy.ValueMember = "USER_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select USER_ID, NAME, POSITION from CS_APPROVE_USER WHERE DISABLE_FLAG = 'N' "
            Dim dt As New DataTable
            da.Fill(dt)
            CboApproveBy.DataSource = dt
            CboApproveBy.DisplayMember = "NAME"
            CboApproveBy.ValueMember = "USER_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'GEN SupplierCode CBO
        Try
            ' ExecuteReader needs an open connection. The Finally block closes it whether or not
            ' the read succeeds.
            SQLconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = SQLconn.CreateCommand
            sqlcomm.CommandText = "select SUP_CODE, NAME_ENG from CS_SUPPLY where CANCEL_FLAG is NULL order by SUP_CODE"
            Dim SqlDR As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            ' The items are cleared first, so running this again does not duplicate codes. Only
            ' SUP_CODE goes into the list, and the supplier's other details are fetched when the
            ' box is left.
            CboSupplierCode.Properties.Items.Clear()
            Do While SqlDR.Read()
                CboSupplierCode.Properties.Items.Add(SqlDR.Item("SUP_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SQLconn.Close()
        End Try

        'Query Regular Size
        Dim sqlSizeWhere As String = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%' order by MAT_SPEC"
        ' Both query strings, the shared connection and MAT_SPEC as the column name are passed to
        ' GTbxSpec.InitControl. That call decides how the key is put into the queries.
        Dim SqlSize As String = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY order by MAT_SPEC"
        Dim MaskProperties1 As New DevExpress.XtraEditors.Mask.MaskProperties
        GTbxSpec.InitControl(SQLconn, "MAT_SPEC", sqlSizeWhere, SqlSize, MaskProperties1, True)

        'Gen Mill CBO
        GenMillCbo()

        'Gen Book Rate Type
        GenBookRateType()

        'Gen LOOK UP Edit 
        GenLue()

        ClearControl()

    End Sub

    ''' <summary>
    ''' Every supplier-dependent field is cleared before the lookup, so a failed or not-found lookup
    ''' leaves no details from the previous supplier. A code of only spaces is reduced to "" and the
    ''' handler returns early, which also skips the recalculation at the end.
    ''' </summary>
    Private Sub CboSupplierCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboSupplierCode.Leave
        TbxSupplierName.Text = ""
        TbxPayment.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxVATpercent.EditValue = 0

        If CboSupplierCode.Text.Trim = "" Then
            CboSupplierCode.Text = ""
            Exit Sub
        End If
        Try
            SQLconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand = SQLconn.CreateCommand
            sqlcomm.CommandText = " select SUP_CODE, NAME_ENG, ADDRESS1, ADDRESS2, DOMESTIC, CREDIT, VAT  from CS_SUPPLY where CANCEL_FLAG is NULL and SUP_CODE = @SUP_CODE "
            ' The trimmed code is sent as a parameter. On a match, the box is rewritten with the
            ' code exactly as the table stores it.
            sqlcomm.Parameters.AddWithValue("@SUP_CODE", CboSupplierCode.Text.Trim)

            Dim SqlDataReader1 As SqlClient.SqlDataReader = sqlcomm.ExecuteReader

            If SqlDataReader1.Read Then
                CboSupplierCode.Text = SqlDataReader1.Item("SUP_CODE").ToString
                TbxSupplierName.Text = SqlDataReader1.Item("NAME_ENG").ToString
                TbxPayment.Text = SqlDataReader1.Item("CREDIT").ToString
                TbxAddress1.Text = SqlDataReader1.Item("ADDRESS1").ToString
                TbxAddress2.Text = SqlDataReader1.Item("ADDRESS2").ToString
                ' Val reads the VAT text numerically, for example "7" becomes 7, and text that
                ' does not start with a number gives 0.
                TbxVATpercent.EditValue = Val(SqlDataReader1.Item("VAT").ToString)
                ' DOMESTIC "D" selects index 0, and any other value, including null, selects index
                ' 1. A domestic supplier also forces RdoUnitPrice to index 1 and locks it. Other
                ' suppliers unlock it but keep its current selection.
                RdoDomestic.SelectedIndex = IIf(SqlDataReader1.Item("DOMESTIC").ToString = "D", 0, 1)
                If SqlDataReader1.Item("DOMESTIC").ToString = "D" Then
                    RdoUnitPrice.SelectedIndex = 1
                    RdoUnitPrice.Enabled = False
                Else
                    RdoUnitPrice.Enabled = True
                End If
            Else
                MsgBox("This Supplier not Found.")
                CboSupplierCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SQLconn.Close()
        End Try

        ' These calls run after the Finally block, so they still run when the supplier is not
        ' found or the query fails.
        GenPaymentMonthYear()
        CalTotalAmount()
    End Sub

    ''' <summary>
    ''' Works like the supplier lookup. A blank code clears both boxes and skips the query, and a
    ''' code that is not found clears the name and returns focus to the code box.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            TbxCustName.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select CUST_CODE, CUST_NAME from CS_CUSTOMER  where CANCEL_FLAG is NULL and CUST_CODE = @CUST_CODE "
            sqlcomm.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Dim SqlDataReader1 As SqlClient.SqlDataReader = sqlcomm.ExecuteReader

            If SqlDataReader1.Read Then
                TbxCustCode.Text = SqlDataReader1.Item("CUST_CODE").ToString
                TbxCustName.Text = SqlDataReader1.Item("CUST_NAME").ToString
            Else
                TbxCustName.Text = ""
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks Spec, Mat Code, Size, Qty and Wt in that order, and stops at the first empty one with
    ''' a message and focus on it. Mill, unit price, JIS and amount are optional. The raw Text is
    ''' compared with "", so a box holding only spaces counts as filled.
    ''' </summary>
    Private Function RowValidated() As Boolean

        If GTbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxSpec.Focus()
            Return False
        End If

        If GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCode.Focus()
            Return False
        End If

        If GTbxSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxSize.Focus()
            Return False
        End If

        If GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        End If

        If GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        If RowValidated() = False Then Exit Sub

        ' The limit check uses >=, so the table can grow to exactly MAXITEM rows. For example,
        ' with MAXITEM 10 the eleventh add is refused.
        If DataTable1.Rows.Count >= MAXITEM Then
            MsgBox("Max Item Limit to " & MAXITEM)
            Exit Sub
        End If

        Try
            Dim dr As DataRow = DataTable1.NewRow
            ' The new item number is one more than the value FindMaxItem returns for ITEM. For
            ' example, items 1, 2 and 3 give 4.
            dr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            dr("MILL_NO") = GtbxMill.Text.Trim
            dr("MAT_CODE") = GTbxMatCode.Text.Trim
            dr("SPEC") = GTbxSpec.Text.Trim
            dr("SIZE") = GTbxSize.Text.Trim
            dr("QTY") = GTbxQty.Text.Trim
            dr("WT") = GTbxWt.Text.Trim
            ' Blank optional fields are stored as DBNull rather than an empty string.
            dr("UNIT_PRICE") = IIf(GTbxUnitPrice.Text.Trim = "", DBNull.Value, GTbxUnitPrice.Text.Trim)
            dr("JIS") = IIf(GTbxJIS.Text.Trim = "", DBNull.Value, GTbxJIS.Text.Trim)
            dr("AMOUNT") = IIf(GTbxAmount.Text.Trim = "", DBNull.Value, GTbxAmount.Text.Trim)

            ' Indexes 0 to 3 map to KGS, PCS, LOT and BOOK, the same order the grid handlers use
            ' to map back. Any other index, such as -1 for no selection, leaves AMOUNT_TYPE unset.
            If CboAmountType.SelectedIndex = 0 Then
                dr("AMOUNT_TYPE") = "KGS"
            ElseIf CboAmountType.SelectedIndex = 1 Then
                dr("AMOUNT_TYPE") = "PCS"
            ElseIf CboAmountType.SelectedIndex = 2 Then
                dr("AMOUNT_TYPE") = "LOT"
            ElseIf CboAmountType.SelectedIndex = 3 Then
                dr("AMOUNT_TYPE") = "BOOK"
            End If

            DataTable1.Rows.Add(dr)
            CalTotalAmount()

            ' After the add the input boxes are emptied. The update button is hidden because the
            ' boxes no longer mirror a grid row.
            GtbxMill.Text = ""
            GTbxSpec.Text = ""
            GTbxMatCode.Text = ""
            GTbxSize.Text = ""
            GTbxQty.Text = ""
            GTbxWt.Text = ""
            GTbxUnitPrice.Text = ""
            GTbxJIS.Text = ""
            GTbxAmount.Text = ""

            BtnUpdateRow.Visible = False
            GtbxMill.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' InvalidRowHandle is the DevExpress invalid row handle, meaning no row is focused, so there is
        ' nothing to delete.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex turns the grid handle into a DataTable1 index, since a sorted
            ' grid can show rows in a different order from the table.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the row from the table physically. Without it the row would
            ' stay in Deleted state, and reading its fields during renumbering or totalling would
            ' throw.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            CalTotalAmount()
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless the grid control itself has focus, so the input boxes change only when
    ''' the user works in the grid. A null cell's ToString gives "", so optional fields stored as
    ''' DBNull show as empty boxes.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused = False Then Exit Sub

        ' This checks that the table has rows, not that a row is focused. With an empty table the
        ' update button is just hidden.
        If DataTable1.Rows.Count > 0 Then
            GtbxMill.Text = GridView1.GetFocusedRowCellValue("MILL_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("SPEC").ToString
            GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
            GTbxJIS.Text = GridView1.GetFocusedRowCellValue("JIS").ToString
            GTbxAmount.Text = GridView1.GetFocusedRowCellValue("AMOUNT").ToString

            If GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "KGS" Then
                CboAmountType.SelectedIndex = 0
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "PCS" Then
                CboAmountType.SelectedIndex = 1
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "LOT" Then
                CboAmountType.SelectedIndex = 2
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "BOOK" Then
                CboAmountType.SelectedIndex = 3
            End If

            ' The mat code list is rebuilt from the spec before the size list is rebuilt from the
            ' mat code, following the order in which those values depend on each other.
            GenMatCodeCbo(GTbxSpec.Text.Trim)
            GenSizeCbo(GTbxMatCode.Text.Trim)

            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Click logic for focus moves such as arrow keys. Validity is tested on
    ''' e.FocusedRowHandle, and the values are read from the row that has just gained focus.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = False Then Exit Sub
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            GtbxMill.Text = GridView1.GetFocusedRowCellValue("MILL_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("SPEC").ToString
            GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
            GTbxJIS.Text = GridView1.GetFocusedRowCellValue("JIS").ToString
            GTbxAmount.Text = GridView1.GetFocusedRowCellValue("AMOUNT").ToString

            If GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "KGS" Then
                CboAmountType.SelectedIndex = 0
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "PCS" Then
                CboAmountType.SelectedIndex = 1
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "LOT" Then
                CboAmountType.SelectedIndex = 2
            ElseIf GridView1.GetFocusedRowCellValue("AMOUNT_TYPE").ToString = "BOOK" Then
                CboAmountType.SelectedIndex = 3
            End If

            GenMatCodeCbo(GTbxSpec.Text.Trim)
            GenSizeCbo(GTbxMatCode.Text.Trim)

            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs the same validation as Add, then overwrites the data row behind the focused grid row.
    ''' ITEM is left unchanged. If no row is focused, nothing is written and the button stays
    ''' visible.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() = False Then Exit Sub
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("MILL_NO") = GtbxMill.Text.Trim
                .Item("SPEC") = GTbxSpec.Text.Trim
                .Item("MAT_CODE") = GTbxMatCode.Text.Trim
                .Item("SIZE") = GTbxSize.Text.Trim
                .Item("QTY") = GTbxQty.Text.Trim
                .Item("WT") = GTbxWt.Text.Trim
                .Item("UNIT_PRICE") = IIf(GTbxUnitPrice.Text.Trim = "", DBNull.Value, GTbxUnitPrice.Text.Trim)
                .Item("JIS") = IIf(GTbxJIS.Text.Trim = "", DBNull.Value, GTbxJIS.Text.Trim)
                .Item("AMOUNT") = IIf(GTbxAmount.Text.Trim = "", DBNull.Value, GTbxAmount.Text.Trim)

                If CboAmountType.SelectedIndex = 0 Then
                    .Item("AMOUNT_TYPE") = "KGS"
                ElseIf CboAmountType.SelectedIndex = 1 Then
                    .Item("AMOUNT_TYPE") = "PCS"
                ElseIf CboAmountType.SelectedIndex = 2 Then
                    .Item("AMOUNT_TYPE") = "LOT"
                ElseIf CboAmountType.SelectedIndex = 3 Then
                    .Item("AMOUNT_TYPE") = "BOOK"
                End If

            End With

            ' The total is recomputed from the edited row, and the update button is hidden until a
            ' grid row is selected again.
            CalTotalAmount()
            BtnUpdateRow.Visible = False

        End If
    End Sub

End Class
