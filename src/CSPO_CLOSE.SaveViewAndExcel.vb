' Loads the received lines of one invoice into DataTable1, lets the user edit booking amounts,
' rates and costs, and saves every row through a stored procedure in one transaction. Grid edits
' and BtnCalAvg both recompute TOTAL_PURCHASE and STOCK_RATE in DataTable1 with the same formula,
' so BtnSave must run after an invoice has been loaded and edited. Focus changes copy the current
' row into the report boxes that BtnView uses. A separate list of PO items, filtered by close
' state, is filled into DataTable2 and can be exported to an XLS file.
Imports System.Data.SqlClient
Partial Public Class CSPO_CLOSE
    Inherits System.Windows.Forms.Form

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' When validation fails, nothing is opened or written.
        If Not ValidatedSave() Then Exit Sub

        Try

            ' The connection is opened explicitly because BeginTransaction needs an open
            ' connection, and Finally closes it whatever happens.
            sqlconn.Open()

            Dim sqltran As SqlTransaction
            ' Commit is reached only after every row's call has succeeded. An exception skips the
            ' commit, and closing the connection in Finally rolls the pending transaction back, so
            ' a failed save writes no row.
            sqltran = sqlconn.BeginTransaction

            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = sqltran

            cmd.CommandType = CommandType.StoredProcedure

            cmd.CommandText = "[CSPO_CLOSE_DETAIL]"
            ' The invoice header values are set once; the per-row parameters below are declared
            ' without values and overwritten on each pass, so one command object serves every row.
            cmd.Parameters.AddWithValue("@p_INVOICE_NO", TbxInvoiceNo.Text.Trim)
            cmd.Parameters.AddWithValue("@p_INVOICE_DATE", DateFunction.ThDate2DBDate(TbxInvoiceDate.Text.Trim))
            cmd.Parameters.AddWithValue("@p_PAYMENT_DATE", DateFunction.ThDate2DBDate(TbxPaymentDate.Text.Trim))
            cmd.Parameters.Add("@p_PO_NO", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_PO_ITEM", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_MAT_CODE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_DELIVERY_QTY", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_DELIVERY_WT", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_DELIVERY_DATE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_SELLER_RATE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_CURRENCY_TYPE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_STOCK_RATE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_SPOT_AMT", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_SPOT_RATE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_AMT1", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_RATE1", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_AMT2", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_RATE2", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_AMT3", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_RATE3", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_AMT4", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_RATE4", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_AMT5", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_BOOK_RATE5", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_IMPORT_DUTY", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_CUSTOM_CLEARANCE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_TOTAL_PURCHASE", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_VAT", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_DUMPING", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_CLOSE_FLAG", SqlDbType.VarChar)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            Dim errstr As String = ""
            ' Rows with an empty INVOICE_NO are not sent; their MAT_CODE values are gathered for
            ' the warning, e.g. two skipped rows give "A1, B2, ".
            For Each dr As DataRow In DataTable1.Rows
                If dr("INVOICE_NO").ToString = "" Then
                    errstr = errstr & dr("MAT_CODE").ToString & ", "
                    Continue For
                End If

                cmd.Parameters("@p_PO_NO").Value = dr("PO_NO")
                cmd.Parameters("@p_PO_ITEM").Value = dr("PO_ITEM")
                cmd.Parameters("@p_MAT_CODE").Value = dr("MAT_CODE")
                cmd.Parameters("@p_SIZE").Value = dr("SIZE")
                cmd.Parameters("@p_DELIVERY_QTY").Value = dr("DELIVERY_QTY")
                cmd.Parameters("@p_DELIVERY_WT").Value = dr("DELIVERY_WT")
                ' An empty delivery date is sent as DBNull rather than as a converted date.
                cmd.Parameters("@p_DELIVERY_DATE").Value = IIf(dr("DELIVERY_DATE").ToString <> "", DateFunction.ThDate2DBDate(dr("DELIVERY_DATE").ToString), DBNull.Value)
                cmd.Parameters("@p_SELLER_RATE").Value = dr("SELLER_RATE")
                cmd.Parameters("@p_CURRENCY_TYPE").Value = dr("CURRENCY_TYPE")
                cmd.Parameters("@p_STOCK_RATE").Value = dr("STOCK_RATE")
                cmd.Parameters("@p_SPOT_AMT").Value = dr("SPOT_AMT")
                cmd.Parameters("@p_SPOT_RATE").Value = dr("SPOT_RATE")
                cmd.Parameters("@p_BOOK_AMT1").Value = dr("BOOK_AMT1")
                cmd.Parameters("@p_BOOK_RATE1").Value = dr("BOOK_RATE1")
                cmd.Parameters("@p_BOOK_AMT2").Value = dr("BOOK_AMT2")
                cmd.Parameters("@p_BOOK_RATE2").Value = dr("BOOK_RATE2")
                cmd.Parameters("@p_BOOK_AMT3").Value = dr("BOOK_AMT3")
                cmd.Parameters("@p_BOOK_RATE3").Value = dr("BOOK_RATE3")
                cmd.Parameters("@p_BOOK_AMT4").Value = dr("BOOK_AMT4")
                cmd.Parameters("@p_BOOK_RATE4").Value = dr("BOOK_RATE4")
                cmd.Parameters("@p_BOOK_AMT5").Value = dr("BOOK_AMT5")
                cmd.Parameters("@p_BOOK_RATE5").Value = dr("BOOK_RATE5")
                cmd.Parameters("@p_IMPORT_DUTY").Value = dr("IMPORT_DUTY")
                cmd.Parameters("@p_CUSTOM_CLEARANCE").Value = dr("CUSTOM_CLEARANCE")
                cmd.Parameters("@p_TOTAL_PURCHASE").Value = dr("TOTAL_PURCHASE")
                cmd.Parameters("@p_VAT").Value = dr("VAT")
                ' Only a literal "*" marks the item as closed; any other value, including blank,
                ' is sent as NULL.
                cmd.Parameters("@p_CLOSE_FLAG").Value = IIf(dr("CLOSE_FLAG").ToString = "*", "*", DBNull.Value)
                cmd.Parameters("@p_DUMPING").Value = dr("DUMPING")
                cmd.ExecuteNonQuery()
            Next
            sqltran.Commit()
            ' The skipped-items warning is shown after the commit, so the rows that were sent are
            ' already saved when it appears.
            If errstr <> "" Then
                MsgBox("None Recieved Item will not be Save. (" & errstr & ")")
            End If
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' TOTAL_PURCHASE is the sum of the five amount-times-rate pairs, and STOCK_RATE is
    ''' (TOTAL_PURCHASE + CUSTOM_CLEARANCE + DUMPING + IMPORT_DUTY) / DELIVERY_WT, both rounded to 2
    ''' places. For example, AMT1 1000 at RATE1 35.5 gives 35500; adding clearance 500 and duty 1000
    ''' over weight 2000 gives 18.50. Val turns blank or DBNull text into 0, so missing values count
    ''' as zero.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        If e.Column Is GridView1.Columns("BOOK_AMT1") Or e.Column Is GridView1.Columns("BOOK_RATE1") Or _
            e.Column Is GridView1.Columns("BOOK_AMT2") Or e.Column Is GridView1.Columns("BOOK_RATE2") Or _
            e.Column Is GridView1.Columns("BOOK_AMT3") Or e.Column Is GridView1.Columns("BOOK_RATE3") Or _
            e.Column Is GridView1.Columns("BOOK_AMT4") Or e.Column Is GridView1.Columns("BOOK_RATE4") Or _
            e.Column Is GridView1.Columns("BOOK_AMT5") Or e.Column Is GridView1.Columns("BOOK_RATE5") Then
            ' The grid row handle is mapped to the DataTable index because the two differ once the
            ' view is sorted or filtered.
            Dim dr As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            Dim total As Decimal = Val(dr("BOOK_AMT1").ToString) * Val(dr("BOOK_RATE1").ToString) _
                                 + Val(dr("BOOK_AMT2").ToString) * Val(dr("BOOK_RATE2").ToString) _
                                 + Val(dr("BOOK_AMT3").ToString) * Val(dr("BOOK_RATE3").ToString) _
                                 + Val(dr("BOOK_AMT4").ToString) * Val(dr("BOOK_RATE4").ToString) _
                                 + Val(dr("BOOK_AMT5").ToString) * Val(dr("BOOK_RATE5").ToString)
            dr("TOTAL_PURCHASE") = Decimal.Round(total, 2)
            ' A zero weight would divide by zero, so STOCK_RATE keeps its previous value in that
            ' case.
            If Val(dr("DELIVERY_WT").ToString) <> 0 Then
                ' This reads back the TOTAL_PURCHASE value rounded just above, so the stock rate
                ' uses the stored 2-place figure.
                Dim stockrate As Decimal = ((Val(dr("TOTAL_PURCHASE").ToString) + Val(dr("CUSTOM_CLEARANCE").ToString) + Val(dr("DUMPING").ToString)) + Val(dr("IMPORT_DUTY").ToString)) / Val(dr("DELIVERY_WT").ToString)
                dr("STOCK_RATE") = Decimal.Round(stockrate, 2)
            End If
        End If

        ' Cost or weight edits change only STOCK_RATE. A TOTAL_PURCHASE typed in directly is kept
        ' until one of the BOOK columns is edited again.
        If (e.Column Is GridView1.Columns("TOTAL_PURCHASE") Or e.Column Is GridView1.Columns("CUSTOM_CLEARANCE") Or _
            e.Column Is GridView1.Columns("IMPORT_DUTY") Or e.Column Is GridView1.Columns("DELIVERY_WT")) Or _
            e.Column Is GridView1.Columns("DUMPING") Then
            Dim dr As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            If Val(dr("DELIVERY_WT").ToString) <> 0 Then
                Dim stockrate As Decimal = ((Val(dr("TOTAL_PURCHASE").ToString) + Val(dr("CUSTOM_CLEARANCE").ToString) + Val(dr("DUMPING").ToString)) + Val(dr("IMPORT_DUTY").ToString)) / Val(dr("DELIVERY_WT").ToString)
                dr("STOCK_RATE") = Decimal.Round(stockrate, 2)
            End If
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' This is called on every focus change, including when no valid row is focused.
        CalTotalAmount2()

        ' With no valid row, for example on an empty grid, the report boxes keep their previous
        ' text.
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim dr As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.FocusedRowHandle))
            TbxRptMatCode.Text = dr("MAT_CODE").ToString
            TbxRptSize.Text = dr("SIZE").ToString
            TbxRptInvoiceNo.Text = dr("INVOICE_NO").ToString
        End If

    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The invoice number comes from TbxRptInvoiceNo, which the focused-row handler fills.
            ' The report therefore follows the focused row unless the user edits the box.
            ReportViewerMini1.AddParameterWithValue("INVOICE_NO", TbxRptInvoiceNo.Text.Trim)

            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' The cursor is reset here as well as in Catch, so it returns to normal on both paths.
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub TbxInvoiceNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInvoiceNo.Leave
        ' The form is cleared before the blank check, so leaving an empty box leaves an empty
        ' form.
        ClearControl()

        If TbxInvoiceNo.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            Dim daGenCode As New SqlDataAdapter
            daGenCode.SelectCommand = sqlconn.CreateCommand
            ' The inner query sums received weight and quantity from CS_MOTHER_COIL for each PO
            ' item, lot and contract number. The outer left join brings back purchase values saved
            ' earlier, and IN_FLAG IS NOT NULL keeps only items that have a coil record. Dates are
            ' returned as style 103 text (dd/mm/yyyy).
            daGenCode.SelectCommand.CommandText = _
" SELECT PM.PO_NO, PM.ITEM PO_ITEM, PM.MAT_CODE, PM.SPEC, PM.[SIZE], PM.PO_QTY, PM.PO_WT, PM.PRICE, PM.PO_AMT, PM.INVOICE_NO, PM.DELIVERY_WT, PM.DELIVERY_QTY, convert(varchar(30),PP.DELIVERY_DATE,103) DELIVERY_DATE  " & vbTab & _
", PP.CURRENCY_TYPE, PP.SELLER_RATE,PP.STOCK_RATE STOCK_RATE, PP.SPOT_AMT, PP.SPOT_RATE    " & _
", PP.BOOK_AMT1, PP.BOOK_RATE1, PP.BOOK_AMT2, PP.BOOK_RATE2, PP.BOOK_AMT3, PP.BOOK_RATE3, PP.BOOK_AMT4, PP.BOOK_RATE4, PP.BOOK_AMT5, PP.BOOK_RATE5  " & vbTab & _
", PP.IMPORT_DUTY, PP.CUSTOM_CLEARANCE, PP.TOTAL_PURCHASE, PP.VAT, PP.DUMPING , convert(varchar(30),PP.PAYMENT_DATE,103) PAYMENT_DATE, PM.CLOSE_FLAG  " & _
"FROM (  " & vbTab & _
"SELECT PO.PO_NO, POI.ITEM, POI.MAT_CODE, POI.SPEC, POI.[SIZE], POI.PO_QTY, POI.PO_WT  " & vbTab & vbTab & _
", M.CONTRACT_NO INVOICE_NO,SUM(ISNULL(M.IN_WT,0)) DELIVERY_WT, SUM(ISNULL(M.IN_QTY,0)) DELIVERY_QTY ,M.IN_FLAG " & vbTab & vbTab & _
", POI.PRICE, POI.PO_AMT, POI.CLOSE_FLAG   " & vbTab & _
"FROM CS_PO PO LEFT JOIN            CS_PO_ITEM POI ON PO.PO_NO = POI.PO_NO   " & vbTab & vbTab & vbTab & _
"LEFT JOIN CS_MOTHER_COIL M ON PO.PO_NO = M.IN_NO AND POI.MAT_CODE = M.MAT_CODE AND POI.[SIZE] = M.[SIZE] AND M.LOT_NO = POI.ITEM   " & vbTab & _
"GROUP BY PO.PO_NO, POI.ITEM, POI.MAT_CODE, POI.SPEC, POI.[SIZE],POI.PRICE, POI.PO_AMT,M.CONTRACT_NO , POI.PO_QTY, POI.PO_WT, M.LOT_NO ,M.IN_FLAG, POI.CLOSE_FLAG  " & _
"         ) PM LEFT JOIN CS_PO_ITEM_PURCHASE PP ON PM.PO_NO = PP.PO_NO AND PM.MAT_CODE = PP.MAT_CODE AND PM.[SIZE] = PP.[SIZE] AND PP.INVOICE_NO = PM.INVOICE_NO  " & _
"WHERE PM.INVOICE_NO = @INVOICE_NO AND PM.IN_FLAG IS NOT NULL  " & _
"ORDER BY PM.MAT_CODE,PM.SPEC,PM.[SIZE],PM.INVOICE_NO "

            daGenCode.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxInvoiceNo.Text)
            ' Clearing first stops Fill from adding the new invoice's rows to those of the
            ' previous one.
            DataTable1.Clear()
            daGenCode.Fill(DataTable1)


            If DataTable1.Rows.Count > 0 Then
                ' The box is overwritten with the invoice number as stored in the returned rows.
                TbxInvoiceNo.Text = DataTable1.Rows(0)("INVOICE_NO").ToString
                RearrangeItem(DataTable1, "ITEM")
                TbxInvoiceDate.Text = DataTable1.Rows(0)("INVOICE_DATE").ToString
                CalTotalAmount()
                CalTotalAmount2()
            Else
                MsgBox("This [Invoice No.] not Found.")
                TbxInvoiceNo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This runs after a successful load and after a caught exception. It does not run when the
        ' invoice is not found, because that branch exits first.
        LoadInvoiceDate()

    End Sub

    ''' <summary>
    ''' Lump-sum book amount, import duty and customs clearance are spread over the rows in
    ''' proportion to DELIVERY_WT, rounded to 2 places. For example, a total weight of 3000, a row
    ''' weight of 1000 and a book amount of 9000 put 3000.00 in BOOK_AMT1. Each row's TOTAL_PURCHASE
    ''' and STOCK_RATE are then recomputed as in the grid handler.
    ''' </summary>
    Private Sub BtnCalAvg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalAvg.Click
        Dim BookAmt As Decimal = Val(TbxCalBookAmount.Text.Trim)
        Dim ImporDuty As Decimal = Val(TbxCalImprtDuty.Text.Trim)
        Dim CustomClear As Decimal = Val(TbxCalCustomClearance.Text.Trim)
        ' The value SummaryColumn returns for DELIVERY_WT is the shared denominator; when it is 0,
        ' no row is changed.
        Dim total As Decimal = SummaryColumn(DataTable1, "DELIVERY_WT")

        If total <> 0 Then
            For Each dr As DataRow In DataTable1.Rows

                ' A blank or non-positive entry leaves that column's existing values alone, so
                ' each of the three sums can be spread on its own.
                If Val(TbxCalBookAmount.Text.Trim) > 0 Then
                    dr("BOOK_AMT1") = Decimal.Round(((dr("DELIVERY_WT") / total) * BookAmt), 2)
                End If
                If Val(TbxCalImprtDuty.Text.Trim) > 0 Then
                    dr("IMPORT_DUTY") = Decimal.Round(((dr("DELIVERY_WT") / total) * ImporDuty), 2)
                End If
                If Val(TbxCalCustomClearance.Text.Trim) > 0 Then
                    dr("CUSTOM_CLEARANCE") = Decimal.Round(((dr("DELIVERY_WT") / total) * CustomClear), 2)
                End If
                Dim totalPurchase As Decimal = Val(dr("BOOK_AMT1").ToString) * Val(dr("BOOK_RATE1").ToString) + _
                                               Val(dr("BOOK_AMT2").ToString) * Val(dr("BOOK_RATE2").ToString) + _
                                               Val(dr("BOOK_AMT3").ToString) * Val(dr("BOOK_RATE3").ToString) + _
                                               Val(dr("BOOK_AMT4").ToString) * Val(dr("BOOK_RATE4").ToString) + _
                                               Val(dr("BOOK_AMT5").ToString) * Val(dr("BOOK_RATE5").ToString)
                ' Every row is recomputed even when none of the three boxes is filled, so this
                ' also refreshes totals after manual rate edits.
                dr("TOTAL_PURCHASE") = Decimal.Round(totalPurchase, 2)

                ' As in the grid handler, rows with zero weight keep their old STOCK_RATE.
                If Val(dr("DELIVERY_WT").ToString) <> 0 Then
                    Dim stockrate As Decimal = ((Val(dr("TOTAL_PURCHASE").ToString) + Val(dr("CUSTOM_CLEARANCE").ToString) + Val(dr("DUMPING").ToString)) + Val(dr("IMPORT_DUTY").ToString)) / Val(dr("DELIVERY_WT").ToString)
                    dr("STOCK_RATE") = Decimal.Round(stockrate, 2)
                End If
            Next
        End If

    End Sub

    Private Sub BtnViewPOClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewPOClose.Click

        Try

            Dim daGenCode As New SqlDataAdapter
            daGenCode.SelectCommand = sqlconn.CreateCommand
            ' The query returns closed items (CLOSE_FLAG set) for option '0' and open items
            ' (CLOSE_FLAG NULL) for option '1'. Cancelled POs are excluded either way.
            daGenCode.SelectCommand.CommandText = _
" SELECT P.PO_NO, POI.ITEM, POI.MILL, POI.MAT_CODE, POI.SPEC, POI.[SIZE], POI.PO_QTY, POI.PO_WT, POI.PO_AMT, POI.AMT_TYPE  " & _
"FROM CS_PO_ITEM POI, CS_PO P  " & _
"WHERE P.PO_NO = POI.PO_NO  " & _
"AND (  " & vbTab & _
"(@CLOSE_OPTION = '0' AND POI.CLOSE_FLAG IS NOT NULL)  " & vbTab & _
"OR  " & vbTab & _
"(@CLOSE_OPTION = '1' AND POI.CLOSE_FLAG IS NULL)  " & _
") AND P.CANCEL_FLAG IS NULL "

            ' Checking ChkClose sends '1', which lists the items whose CLOSE_FLAG is NULL;
            ' unchecked sends '0'.
            daGenCode.SelectCommand.Parameters.AddWithValue("@CLOSE_OPTION", IIf(ChkClose.Checked, "1", "0"))
            ' Clearing before Fill keeps only the result of the latest query.
            DataTable2.Clear()
            daGenCode.Fill(DataTable2)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnClearClosePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearClosePO.Click
        ' This resets the filter checkbox to its unchecked state and empties the list.
        ChkClose.Checked = False
        DataTable2.Clear()

    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        ' Cancelling the dialog writes nothing.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Turning AutoWidth off lets the exported columns keep their own widths instead of
                ' being fitted to the page width.
                GridView2.OptionsPrint.AutoWidth = False
                ' The export writes GridControl2's contents to the chosen file in XLS format.
                GridControl2.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
