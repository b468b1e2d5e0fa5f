' A Windows form for entering, loading, cancelling and printing one delivery order of type '3',
' with up to six pallet items. Header fields are typed or loaded when TbxDONo or TbxCustCode loses
' focus. Item rows are built in the G* editor controls, held in DataTable1 and shown through
' GridView1. Saving calls CS_DO4_HEADER, then passes the DO number it returns to one CS_DO4_DETAIL
' call per row, all inside one transaction. Every database handler shares the form's sqlconn,
' opening it and closing it in Finally, so only one operation uses it at a time.
Imports System.Data.SqlClient
Public Class CSSMDO4

    ''' <summary>
    ''' BtnAdd_Click refuses a new row once DataTable1 already holds exactly this many rows.
    ''' </summary>
    Private Const MAX_ITEM As Integer = 6

    ''' <summary>
    ''' Puts the form back into new-entry mode, with today's date from THDateNow, blank fields, no
    ''' item rows, the update button hidden and cancel disabled. It leaves TbxDONo alone, so
    ''' BtnClear_Click and BtnCancel_Click blank it themselves, while TbxDONo_Leave keeps the typed
    ''' number to look it up.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = THDateNow()
        TbxDueDate.Text = ""
        TbxDeliveryDate.Text = ""
        ChkConsign.Checked = False

        ClearCustPoNoDetail()
        TbxRemark.Text = ""

        GTbxPalleteNo.Text = ""
        GTbxSpec.Text = ""
        GCboMatCode.Text = ""
        ' The item list is cleared as well as the text, so codes loaded for an earlier spec are
        ' not offered again.
        GCboMatCode.Properties.Items.Clear()
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        DataSet1.Clear()
        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False
    End Sub
    Private Sub ClearCustPoNoDetail()
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""
    End Sub
    ''' <summary>
    ''' Val turns each cell into a number, and non-numeric text counts as 0. An empty table returns
    ''' 0. With ITEM values 1, 2 and 5 the result is 5, so BtnAdd_Click gives the new row 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Item As Integer = 0
        'Loop through all data in table
        Dim dr As DataRow
        For Each dr In DT.Rows
            'for every row in the table keep the highest item number
            If Item < Val(dr(ItemColName)) Then
                Item = Val(dr(ItemColName))
            End If
        Next

        Return Item
    End Function
    ''' <summary>
    ''' Renumbers rows 1..n in their order in Rows, closing gaps. For example, after item 2 of 1, 2,
    ''' 3 is deleted, the remaining rows become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Only the customer code is required; every other blank header field is sent to the stored
    ''' procedure as DBNull.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Customer] before Save.")
            TbxCustCode.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Refills the material-code combo with every MAT_CODE whose spec matches MatSpec exactly. The
    ''' combo's Text is left unchanged, so a code copied in from the grid just before this call
    ''' stays shown. Errors go to a message box, and the connection is closed in Finally.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Dim sSql As String
        Dim sqlCmd As SqlCommand
        Dim sqlDr As SqlDataReader
        Try
            sqlconn.Open()
            sqlCmd = sqlconn.CreateCommand
            sSql = "select MAT_CODE, MAT_SPEC, MAT_THICK from CS_MATERIAL where MAT_SPEC = @MAT_SPEC"
            sqlCmd.CommandText = sSql
            sqlCmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            sqlDr = sqlCmd.ExecuteReader()
            GCboMatCode.Properties.Items.Clear()
            Do While sqlDr.Read()
                GCboMatCode.Properties.Items.Add(sqlDr("MAT_CODE").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables this form's entry on the main menu when the form closes.
    ''' </summary>
    Private Sub CSSMDO4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSMDO4.Enabled = True
    End Sub

    Private Sub CSSMDO4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must come first, because InitControl below receives sqlconn and every later handler
        ' opens it.
        sqlconn.ConnectionString = GetSqlConnString()

        ReportViewerMini1.InitReport(New CSSMDO_Report)

        Dim sqlQuery1, sqlQuery2

        Dim pAutoCompleteSource As New DevExpress.XtraEditors.Mask.MaskProperties

        ' GTbxSpec gets two queries over non-cancelled materials: one with a LIKE prefix pattern
        ' and one with an equality test on @KEY.
        sqlQuery1 = "select distinct MAT_SPEC from CS_MATERIAL " & _
        "where cancel_flag is null and MAT_SPEC like '@_KEY' + '%'"

        sqlQuery2 = "select distinct MAT_SPEC from CS_MATERIAL " & _
        "where cancel_flag is null and MAT_SPEC = @KEY"

        GTbxSpec.InitControl(sqlconn, "MAT_SPEC", sqlQuery1, sqlQuery2, pAutoCompleteSource, True)

        ClearControl()
    End Sub
    ''' <summary>
    ''' Requires pallet number, quantity and weight, checking the raw Text, and focuses the first
    ''' field that is missing.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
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
        If ValidateRow() Then
            ' The capacity check runs before the duplicate check. Rows.Find looks up DataTable1's
            ' primary key using the trimmed pallet number.
            If DataTable1.Rows.Count = MAX_ITEM Then
                MsgBox("Maximum Item is " & MAX_ITEM)
                Exit Sub
            ElseIf DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim()) IsNot Nothing Then
                MsgBox("This Item was already Added.")
                Exit Sub
            End If

            Try
                Dim drItem As DataRow = DataTable1.NewRow()
                ' The new ITEM is the highest existing ITEM plus one, not the row count plus one.
                drItem("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                drItem("PALLETE_NO") = GTbxPalleteNo.Text.Trim
                ' A blank spec or code is stored as DBNull. Any exception while filling or adding
                ' the row is shown, and the row is not added.
                drItem("MAT_SPEC") = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
                drItem("MAT_CODE") = IIf(GCboMatCode.Text.Trim = "", DBNull.Value, GCboMatCode.Text.Trim)
                drItem("QTY") = GTbxQty.Text.Trim
                drItem("WT") = GTbxWt.Text.Trim
                DataTable1.Rows.Add(drItem)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' GetDataSourceRowIndex maps the grid's row handle to the matching index in DataTable1,
        ' because the grid's visible order can differ from the table's order.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from Rows. Without it, RearrangeItem would try
            ' to write ITEM on a Deleted row, and that throws.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking the grid while it has focus copies the focused row into the editor; DBNull cells
    ''' become empty text through ToString. The code list is then reloaded for that spec, and the
    ''' update button is shown.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If Me.GridControl1.IsFocused = False Then Exit Sub
        If DataTable1.Rows.Count > 0 Then
            GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            GCboMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            GenMatCodeCbo(GTbxSpec.Text.Trim())
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Does the same copy as GridView1_Click whenever focus moves to a valid row; an invalid handle
    ''' hides the update button.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Me.GridControl1.IsFocused = False Then Exit Sub
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
            GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            GCboMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            GenMatCodeCbo(GTbxSpec.Text.Trim())
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' Overwrites the editor's values into the table row behind the focused grid row, leaving
        ' ITEM unchanged. Blank values become DBNull.
        If ValidateRow() AndAlso GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Try
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    .Item("PALLETE_NO") = IIf(GTbxPalleteNo.Text.Trim = "", DBNull.Value, GTbxPalleteNo.Text.Trim)
                    .Item("MAT_SPEC") = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
                    .Item("MAT_CODE") = IIf(GCboMatCode.Text.Trim = "", DBNull.Value, GCboMatCode.Text.Trim)
                    .Item("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
                    .Item("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
                End With
                BtnUpdateRow.Visible = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Leaving the spec field always drops the chosen code. A whitespace-only spec is normalised to
    ''' empty and skips the query.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        GCboMatCode.Text = ""
        GCboMatCode.Properties.Items.Clear()

        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
        Else
            GenMatCodeCbo(GTbxSpec.Text.Trim)
        End If
    End Sub


    ''' <summary>
    ''' The header and all detail rows share myTrans and are committed only after the last row
    ''' succeeds. On any exception the message is shown with no commit, and closing the connection
    ''' in Finally rolls the open transaction back.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then Exit Sub

        Dim sJ_ID As String
        Try
            sqlconn.Open()
            Dim myTrans As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.Connection = sqlconn
            sqlCmd.Transaction = myTrans
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[CS_DO4_HEADER]"
            ' A blank DO number is sent as DBNull; otherwise the existing number is sent.
            sqlCmd.Parameters.AddWithValue("@P_DO_NO", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text.Trim))
            ' Display dates are converted with ThDate2DBDate, and blank dates go as DBNull.
            sqlCmd.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDODate.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDueDate.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@P_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            sqlCmd.Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
            ' Consignment is stored as "*" when checked and NULL otherwise; TbxDONo_Leave reads
            ' "*" back as checked.
            sqlCmd.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkConsign.Checked, "*", DBNull.Value))
            sqlCmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            ' A variable-length output parameter needs a size, here 255, to carry back the DO
            ' number the header procedure returns.
            sqlCmd.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            sqlCmd.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output

            sqlCmd.ExecuteNonQuery()
            sJ_ID = sqlCmd.Parameters("@P_OUT_DO_NO").Value

            Dim sqlCmdD As SqlCommand
            sqlCmdD = sqlconn.CreateCommand
            sqlCmdD.Connection = sqlconn
            sqlCmdD.Transaction = myTrans
            sqlCmdD.CommandType = CommandType.StoredProcedure
            sqlCmdD.CommandText = "[CS_DO4_DETAIL]"
            sqlCmdD.Parameters.AddWithValue("@P_DO_NO", sJ_ID)
            sqlCmdD.Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDODate.Text.Trim)))
            ' The per-row parameters are declared once without values. The loop below reassigns
            ' them and runs the same command for each row.
            sqlCmdD.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            sqlCmdD.Parameters.Add("@P_ITEM_NO", SqlDbType.VarChar)
            sqlCmdD.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
            sqlCmdD.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
            sqlCmdD.Parameters.Add("@P_QTY", SqlDbType.VarChar)
            sqlCmdD.Parameters.Add("@P_WT", SqlDbType.VarChar)
            sqlCmdD.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            Dim dr As DataRow
            For Each dr In DataTable1.Rows
                sqlCmdD.Parameters("@P_ITEM").Value = dr("ITEM")
                ' PALLETE_NO is passed as @P_ITEM_NO. DBNull cells are sent as SQL NULL.
                sqlCmdD.Parameters("@P_ITEM_NO").Value = dr("PALLETE_NO")
                sqlCmdD.Parameters("@P_MAT_CODE").Value = dr("MAT_CODE")
                sqlCmdD.Parameters("@P_MAT_SPEC").Value = dr("MAT_SPEC")
                sqlCmdD.Parameters("@P_QTY").Value = dr("QTY")
                sqlCmdD.Parameters("@P_WT").Value = dr("WT")
                sqlCmdD.ExecuteNonQuery()
            Next

            myTrans.Commit()

            ' The DO number is shown only after commit, so a newly created order's number becomes
            ' visible and later saves send it.
            TbxDONo.Text = sJ_ID
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Any answer other than Yes aborts.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[CS_DO4_CANCEL]"
            ' Sends TbxDONo as it stands. BtnCancel is enabled only after TbxDONo_Leave has loaded
            ' an order, because ClearControl disables it.
            sqlCmd.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlCmd.ExecuteNonQuery()
            MsgBox("Data Cancelled.")
            Call ClearControl()

            TbxDONo.Text = ""
            TbxDONo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the DO number field always clears the form first, discarding unsaved edits. It then
    ''' loads the header of a non-cancelled type '3' order joined with its customer. Dates come back
    ''' in SQL Server style 103, which is dd/mm/yyyy. Items are fetched only if the header was
    ''' found.
    ''' </summary>
    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        Call ClearControl()
        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If
        Dim bGotResult As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = " select DO.DO_NO, convert(varchar(30),DO.DO_DATE,103) DO_DATE, " & _
            "convert(varchar(30),DO.DUE_DATE,103) DUE_DATE, DO.REMARKS    , " & _
            "convert(varchar(30),DO.OUT_DATE,103) DELIVERY_DATE, DO.CONSIGN_FLAG, DO.CUST_CODE, " & _
            "C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT  from CS_DO DO, CS_CUSTOMER C " & _
            "where DO.CUST_CODE = C.CUST_CODE AND DO.DO_TYPE = '3' AND DO.DO_NO = @DO_NO " & _
            "and DO.CANCEL_FLAG IS NULL "
            sqlCmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

            Dim dr As SqlDataReader
            dr = sqlCmd.ExecuteReader()

            If dr.Read() Then
                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString
                TbxDueDate.Text = dr("DUE_DATE").ToString
                TbxDeliveryDate.Text = dr("DELIVERY_DATE").ToString
                ChkConsign.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString
                TbxAddress1.Text = dr("ADDRESS1").ToString
                TbxAddress2.Text = dr("ADDRESS2").ToString
                TbxPaymentTerm.Text = dr("CREDIT").ToString
                TbxRemark.Text = dr("REMARKS").ToString
                BtnCancel.Enabled = True
                bGotResult = True
            Else
                ' When no order is found, the form stays cleared and focus returns to the DO
                ' number.
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' This step runs after Finally has closed sqlconn. SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it again.
        If bGotResult Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand()
                ' The aliases map PACK_NO, MAT_NO, DO_QTY and DO_WT onto the DataTable1 column
                ' names used by the grid and by the save.
                da.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, DO.MAT_NO MAT_SPEC, DO.MAT_CODE, DO.DO_QTY QTY, DO.DO_WT WT from CS_DO_ITEM DO WHERE DO.DO_NO = @DO_NO " & _
                " ORDER BY ITEM "
                da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                da.Fill(DataTable1)
                ' Renumbering makes ITEM run 1..n even if the stored numbers have gaps.
                RearrangeItem(DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub


    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Cursor = Cursors.WaitCursor
            ' From and to are both the current DO number, so the report covers a single order; the
            ' cursor is reset in Finally on both paths.
            ReportViewerMini1.AddParameterWithValue("doNoFrom", TbxDONo.Text.Trim())
            ReportViewerMini1.AddParameterWithValue("doNoTo", TbxDONo.Text.Trim())
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears the customer details, then looks up a non-cancelled customer by code. If the customer
    ''' is not found, the typed code is kept and focus returns to the field.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER " & _
            "where CUST_CODE = @CUST_CODE and CANCEL_FLAG is NULL"
            sqlCmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Dim dr As SqlDataReader
            dr = sqlCmd.ExecuteReader()

            If dr.Read() Then
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString
                TbxPaymentTerm.Text = dr("CREDIT").ToString
                TbxAddress1.Text = dr("ADDRESS1").ToString
                TbxAddress2.Text = dr("ADDRESS2").ToString
            Else
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
