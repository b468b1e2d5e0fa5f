' Loads the purchase-order items for a chosen year and month, lets the user change each item's
' sale-close flag, and writes the changes back. It also offers a second view of closed or open
' orders that can be exported to Excel. LoadData fills DataTable1 with each row's stored flag
' twice, as SALE_CLOSE_FLAG and SET_FLAG. The save compares the two, sends only rows whose
' SET_FLAG differs, then reloads so they match again. All queries share the form-level sqlconn,
' which gets its connection string on Load.
Imports System.Data.SqlClient

Public Class CSPO_SALE_CLOSE

    ''' <summary>
    ''' Re-enables saving and empties DataSet1; the year, month and check box keep their values.
    ''' </summary>
    Private Sub ClearControl()
        BtnSave.Enabled = True
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Overwrites the given column with 1, 2, 3 and so on in the table's current row order, so the
    ''' numbering follows the query's ORDER BY; neither query selects ITEM or RUN_ITEM, so this
    ''' renumbering is what fills them.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Returns the largest value in the column as read by Val, so text that is not a number counts
    ''' as 0; an empty table, or one with no value above 0, returns 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Max_Item As Integer = 0
        For Each row As DataRow In DT.Rows
            If Max_Item < Val(row(ItemColName)) Then
                Max_Item = Val(row(ItemColName))
            End If
        Next
        Return Max_Item
    End Function

    Private Sub LoadData()
        ' No transaction is used here; Fill opens and closes sqlconn itself when it is closed.
        Try
            Dim cmd As New SqlDataAdapter()
            cmd.SelectCommand = sqlconn.CreateCommand
            ' The inner query sums received weight and quantity per PO item and coil lot, matching
            ' coils on PO number, material, size and lot number against item; the outer join adds
            ' purchase costs keyed by invoice number, which here is the customer PO number. Rows
            ' with no coil whose IN_FLAG is set are dropped. Style 103 renders dates as dd/mm/yyyy
            ' text. SALE_CLOSE_FLAG is selected again as SET_FLAG, the copy the save compares
            ' against.
            cmd.SelectCommand.CommandText = _
                " SELECT PM.PO_NO, PM.CUST_PO_NO, PM.MAT_CODE, PM.SPEC, PM.[SIZE], PM.PO_QTY, PM.PO_WT, PM.PRICE, PM.PO_AMT, PM.INVOICE_NO  " & _
                "	, ISNULL(PM.DELIVERY_WT,0) DELIVERY_WT, ISNULL(PM.DELIVERY_QTY,0) DELIVERY_QTY, convert(varchar(30),PP.DELIVERY_DATE,103) DELIVERY_DATE  " & _
                "	, PP.CURRENCY_TYPE, PP.SELLER_RATE,PP.STOCK_RATE STOCK_RATE, PP.SPOT_AMT, PP.SPOT_RATE  " & _
                "	, PP.BOOK_AMT1, PP.BOOK_RATE1, PP.BOOK_AMT2, PP.BOOK_RATE2, PP.BOOK_AMT3, PP.BOOK_RATE3, PP.BOOK_AMT4, PP.BOOK_RATE4, PP.BOOK_AMT5, PP.BOOK_RATE5  " & _
                "	, PP.IMPORT_DUTY, PP.CUSTOM_CLEARANCE, PP.TOTAL_PURCHASE, PP.VAT, PP.DUMPING, PM.SALE_CLOSE_FLAG, PM.SALE_CLOSE_FLAG SET_FLAG  " & _
                "	, convert(varchar(30),PP.INVOICE_DATE,103) INVOICE_DATE, convert(varchar(30),PP.PAYMENT_DATE,103) PAYMENT_DATE  " & _
                "FROM (  " & _
                "	SELECT PO.PO_NO, PO.CUST_PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE], POI.PO_QTY, POI.PO_WT, YEAR(ORDER_DATE) PO_YEAR, MONTH(ORDER_DATE) PO_MONTH  " & _
                "		, PO.CUST_PO_NO INVOICE_NO,SUM(ISNULL(M.IN_WT,0)) DELIVERY_WT, SUM(ISNULL(M.IN_QTY,0)) DELIVERY_QTY ,M.IN_FLAG  " & _
                "		, POI.PRICE, POI.PO_AMT, POI.SALE_CLOSE_FLAG   " & _
                "	FROM CS_PO PO LEFT JOIN CS_PO_ITEM POI ON PO.PO_NO = POI.PO_NO   " & _
                "				  LEFT JOIN CS_MOTHER_COIL M ON PO.PO_NO = M.IN_NO AND POI.MAT_CODE = M.MAT_CODE AND POI.[SIZE] = M.[SIZE] AND M.LOT_NO = POI.ITEM   " & _
                "	GROUP BY PO.PO_NO, PO.CUST_PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE],POI.PRICE, POI.PO_AMT, PO.CUST_PO_NO, POI.PO_QTY, POI.PO_WT, M.LOT_NO ,M.IN_FLAG, POI.SALE_CLOSE_FLAG, PO.ORDER_DATE           " & _
                ") PM LEFT JOIN CS_PO_ITEM_PURCHASE PP ON PM.PO_NO = PP.PO_NO AND PM.MAT_CODE = PP.MAT_CODE AND PM.[SIZE] = PP.[SIZE] AND PP.INVOICE_NO = PM.INVOICE_NO  " & _
                "WHERE PM.PO_YEAR = @YEAR AND PM.PO_MONTH = @MONTH AND PM.IN_FLAG IS NOT NULL  " & _
                "ORDER BY PM.MAT_CODE,PM.SPEC,PM.[SIZE],PM.INVOICE_NO "
            ' Year and month are sent as trimmed strings and compared with YEAR() and MONTH()
            ' integers in SQL Server; text that will not convert raises an error, which the Catch
            ' shows.
            cmd.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim.ToString)
            cmd.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim.ToString)

            ' Clearing first means a failed or empty query leaves no stale rows, and any unsaved
            ' SET_FLAG edits are discarded.
            DataTable1.Clear()
            cmd.Fill(DataTable1)
            If DataTable1.Rows.Count > 0 Then
                RearrangeItem(DataTable1, "ITEM")
            Else
                MsgBox("This [Invoice No.] not Found.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Always returns True, so BtnSave_Click goes ahead without any check.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        Return True
    End Function

    Private Sub CSPO_SALE_CLOSE_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables MainMenu1's NavCSPO_SALE_CLOSE item when this form closes.
        MainMenu1.NavCSPO_SALE_CLOSE.Enabled = True
    End Sub

    Private Sub CSPO_SALE_CLOSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every query in this form uses sqlconn, so this must run before any view or save.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    '=====================================  START BUTTON EVENT ==========================================

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Dim Save_Done As Boolean = False
            Try
                sqlconn.Open()
                ' All flag updates share one transaction: if any call throws, Commit is skipped
                ' and closing the connection in Finally rolls the uncommitted work back, so no
                ' partial save remains.
                Dim Sqltran As SqlTransaction = sqlconn.BeginTransaction
                ' One command is reused for every row; only the PO number and flag values change
                ' between calls.
                Dim Com As SqlCommand = sqlconn.CreateCommand
                Com.Transaction = Sqltran
                Com.CommandType = CommandType.StoredProcedure
                Com.CommandText = "[CSPO_SALE_CLOSE_SET_FLAG]"

                Com.Parameters.Add("@p_PO_NO", SqlDbType.VarChar, 100)
                Com.Parameters.Add("@p_CLOSE_FLAG", SqlDbType.VarChar, 100)
                Com.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                For Each r As DataRow In DataTable1.Rows
                    ' Comparing ToString values makes DBNull equal to an empty string, so a null
                    ' flag left blank is not sent, while a null flag changed to any text is. Only
                    ' the PO number goes to the procedure, so a PO with two changed item rows gets
                    ' two calls.
                    If r.Item("SALE_CLOSE_FLAG").ToString <> r.Item("SET_FLAG").ToString Then
                        Com.Parameters("@p_PO_NO").Value = r.Item("PO_NO")
                        Com.Parameters("@p_CLOSE_FLAG").Value = r.Item("SET_FLAG")
                        Com.ExecuteNonQuery()
                    End If
                Next

                Sqltran.Commit()
                MsgBox("Save Data Completed.")
                Save_Done = True

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Reloading after a successful commit re-reads SALE_CLOSE_FLAG so it again equals
            ' SET_FLAG, and a second save sends nothing; after a failure the user's edits stay on
            ' screen.
            If Save_Done Then LoadData()
        End If
    End Sub

    Private Sub BtnViewPOClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewPOClose.Click
        Try
            Dim cmd As New SqlDataAdapter()
            cmd.SelectCommand = sqlconn.CreateCommand
            ' Same shape as LoadData's query, except that the invoice number comes from the coil
            ' contract number, the delivery totals are not wrapped in ISNULL in the outer select,
            ' and the flag is exposed as CLOSE_FLAG. @CLOSE_OPTION '0' keeps all rows; '1' keeps
            ' only rows whose flag is null.
            cmd.SelectCommand.CommandText = _
                " SELECT PM.PO_NO, PM.CUST_PO_NO, PM.MAT_CODE, PM.SPEC, PM.[SIZE], PM.PO_QTY, PM.PO_WT, PM.PRICE, PM.PO_AMT, PM.INVOICE_NO" & _
                ", PM.DELIVERY_WT, PM.DELIVERY_QTY, convert(varchar(30),PP.DELIVERY_DATE,103) DELIVERY_DATE  " & _
                ", PP.CURRENCY_TYPE, PP.SELLER_RATE,PP.STOCK_RATE STOCK_RATE, PP.SPOT_AMT, PP.SPOT_RATE   " & _
                ", PP.BOOK_AMT1, PP.BOOK_RATE1, PP.BOOK_AMT2, PP.BOOK_RATE2, PP.BOOK_AMT3, PP.BOOK_RATE3, PP.BOOK_AMT4, PP.BOOK_RATE4, PP.BOOK_AMT5, PP.BOOK_RATE5  " & _
                "	, PP.IMPORT_DUTY, PP.CUSTOM_CLEARANCE, PP.TOTAL_PURCHASE, PP.VAT, PP.DUMPING " & _
                ", convert(varchar(30),PP.PAYMENT_DATE,103) PAYMENT_DATE, PM.CLOSE_FLAG  " & _
                "FROM (  " & _
                "	SELECT PO.PO_NO, PO.CUST_PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE], POI.PO_QTY, POI.PO_WT, YEAR(PO.ORDER_DATE) PO_YEAR, MONTH(PO.ORDER_DATE) PO_MONTH  " & _
                "		, M.CONTRACT_NO INVOICE_NO,SUM(ISNULL(M.IN_WT,0)) DELIVERY_WT, SUM(ISNULL(M.IN_QTY,0)) DELIVERY_QTY ,M.IN_FLAG  " & _
                "		, POI.PRICE, POI.PO_AMT, POI.SALE_CLOSE_FLAG  CLOSE_FLAG  " & _
                "	FROM CS_PO PO LEFT JOIN            CS_PO_ITEM POI ON PO.PO_NO = POI.PO_NO   " & _
                "			LEFT JOIN CS_MOTHER_COIL M ON PO.PO_NO = M.IN_NO AND POI.MAT_CODE = M.MAT_CODE AND POI.[SIZE] = M.[SIZE] AND M.LOT_NO = POI.ITEM   " & _
                "	GROUP BY PO.PO_NO, PO.CUST_PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE],POI.PRICE, POI.PO_AMT,M.CONTRACT_NO , POI.PO_QTY, POI.PO_WT, M.LOT_NO ,M.IN_FLAG, POI.SALE_CLOSE_FLAG, PO.ORDER_DATE         " & _
                ") PM LEFT JOIN CS_PO_ITEM_PURCHASE PP ON PM.PO_NO = PP.PO_NO AND PM.MAT_CODE = PP.MAT_CODE AND PM.[SIZE] = PP.[SIZE] AND PP.INVOICE_NO = PM.INVOICE_NO  " & _
                "WHERE PM.PO_YEAR = @YEAR  AND PM.PO_MONTH = @MONTH " & _
                " AND ( @CLOSE_OPTION = '0' OR (@CLOSE_OPTION = '1' AND PM.CLOSE_FLAG IS NULL )) " & _
                " AND PM.IN_FLAG IS NOT NULL  " & _
                "ORDER BY PM.PO_NO, PM.INVOICE_NO, PM.MAT_CODE,PM.SPEC,PM.[SIZE] "

            ' A checked ChkClose sends '1', limiting the view to rows with no close flag.
            cmd.SelectCommand.Parameters.AddWithValue("@CLOSE_OPTION", IIf(ChkClose.Checked, "1", "0"))
            cmd.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim.ToString)
            cmd.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim.ToString)

            DataTable2.Clear()
            cmd.Fill(DataTable2)
            If DataTable2.Rows.Count > 0 Then
                ' RUN_ITEM numbers follow the PO, invoice, material, spec and size ordering.
                RearrangeItem(DataTable2, "RUN_ITEM")
            Else
                MsgBox("This [Invoice No.] not Found.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' With AutoWidth off, the exported columns are not squeezed to fit the page width.
                GridView2.OptionsPrint.AutoWidth = False
                GridControl2.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClearClosePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearClosePO.Click
        ' Resets the filter to show all rows on the next view and empties the second table;
        ' DataTable1 is untouched.
        ChkClose.Checked = False
        DataTable2.Clear()
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        ' Reloads only when both boxes have text, so leaving the year box before a month is
        ' entered does nothing; a reload discards unsaved flag edits.
        If TbxYear.Text <> "" And TbxMonth.Text <> "" Then LoadData()
    End Sub

    '=====================================  END BUTTON EVENT ==========================================

#Region "Repository Event"

    Private Sub TbxMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxMonth.Leave
        ' Same rule as TbxYear_Leave, so finishing either box can trigger the load.
        If TbxYear.Text <> "" And TbxMonth.Text <> "" Then LoadData()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Manual reload with the same non-empty check as the Leave handlers.
        If TbxYear.Text <> "" And TbxMonth.Text <> "" Then LoadData()
    End Sub
#End Region

End Class
