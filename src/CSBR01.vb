' Loads purchase orders for a chosen pay year, month and currency, lets one order's delivery and
' booking details be viewed, and writes edits back through SQL commands. LoadTable fills
' DataTable1 with order rows from two databases, and SaveData sends each of those rows to a stored
' procedure. LoadDetail reads one order's header into the text boxes and then calls
' LoadTableForEdit, which fills DataTable2, DataTable3 and DataTable4 for that order. SaveDelivery
' replaces the stored delivery rows of the order in TbxPONO with the rows of DataTable2. All of
' these share the form-level sqlconn, which is closed again after each use.
Imports System.Data.SqlClient

Partial Public Class CSBR01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest numeric value found in the given column, or 0 when the table is empty or
    ''' has no row above 0. Deleted rows are skipped because reading their fields throws. Val reads
    ''' the leading number of the text, so column values 3, 7 and 2 give 7, and a non-numeric value
    ''' counts as 0. The Double from Val is truncated to an Integer by CInt.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        FindMaxItem = 0
        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If FindMaxItem < Val(DR(ItemColName)) Then FindMaxItem = CInt(Val(DR(ItemColName)))
            End If
        Next
    End Function

    ''' <summary>
    ''' Renumbers the given column as 1, 2, 3 and so on, in row order, skipping deleted rows so they
    ''' do not take a number. For example, rows numbered 1, then a deleted row, then 4 become 1 and
    ''' 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim iItm As Integer = 1
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = iItm
                iItm += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties the order header fields and the three detail tables before another order is loaded.
    ''' DataTable1, the period list, is left as it is.
    ''' </summary>
    Private Sub ClearData()
        TbxSUPPONO.Text = ""
        TbxPODATE.Text = ""
        CboCurrencyType.Text = ""
        TbxTOTAL.Text = ""

        DataTable2.Clear()
        DataTable3.Clear()
        DataTable4.Clear()
    End Sub

    ''' <summary>
    ''' Fills DataTable1 with every order whose pay period matches the entered year and month in the
    ''' chosen currency. Orders come from both the LORROZA_FACTORY and LORROZA_FACTORY_BOI
    ''' databases, joined by UNION ALL. The connection is never opened here, because
    ''' SqlDataAdapter.Fill opens a closed connection itself and closes it again afterwards.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Delivery quantity and weight are summed per order and pay period and are joined only
            ' for the order's own pay year and month. Booked amounts for both halves are summed
            ' from the LORROZA_FACTORY booking tables, matched by order number. ISNULL turns
            ' missing sums and flags into 0. Date style 103 yields dd/mm/yyyy text.
            da.SelectCommand.CommandText = " SELECT P.PO_NO, P.CUST_PO_NO SUP_PO_NO, CONVERT(VARCHAR(10), P.ORDER_DATE, 103) PO_DATE, P.TOTAL " & _
                                           " 	, D.QTY, D.WT, ISNULL(P.BOOK_PO, 0) BOOK_PO, ISNULL(P.BOOK_INV, 0) BOOK_INV_REQ " & _
                                           " 	, ISNULL(BP.BOOK_PO_AMT, 0) BOOK_PO_AMT, ISNULL(BI.BOOK_INV_AMT, 0) BOOK_INV_AMT " & _
                                           " FROM LORROZA_FACTORY.DBO.CS_PO P  " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT PO_NO, PAY_YEAR, PAY_MONTH, SUM(QTY) QTY, SUM(WT) WT  " & _
                                           " 		FROM LORROZA_FACTORY.DBO.CS_PO_DELIVERY " & _
                                           " 		WHERE PAY_YEAR IS NOT NULL AND PAY_MONTH IS NOT NULL " & _
                                           " 		GROUP BY PO_NO, PAY_YEAR, PAY_MONTH " & _
                                           " 	) D ON P.PO_NO = D.PO_NO AND P.PAYMONTH = D.PAY_MONTH AND P.PAYYEAR = D.PAY_YEAR	 " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT BOOK_PO PO_NO, SUM(BOOK_AMOUNT) BOOK_PO_AMT FROM LORROZA_FACTORY.DBO.CS_BOOK_PO GROUP BY BOOK_PO " & _
                                           " 	) BP ON P.PO_NO = BP.PO_NO " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT BOOK_PO PO_NO, SUM(BOOK_AMOUNT) BOOK_INV_AMT FROM LORROZA_FACTORY.DBO.CS_BOOK_INV GROUP BY BOOK_PO " & _
                                           " 	) BI ON P.PO_NO = BI.PO_NO " & _
                                           " WHERE P.CURRENCY_TYPE <> '2'  " & _
                                           " AND ((P.PAYYEAR = @YEAR AND P.PAYMONTH = @MONTH) OR (D.PAY_YEAR = @YEAR AND D.PAY_MONTH = @MONTH)) " & _
                                           " AND P.CURRENCY_TYPE = @CURRENCY_TYPE  " & _
                                           " UNION ALL " & _
                                           " SELECT P.PO_NO, P.CUST_PO_NO SUP_PO_NO, CONVERT(VARCHAR(10), P.ORDER_DATE, 103) ORDER_DATE, P.TOTAL " & _
                                           " 	, D.QTY, D.WT, ISNULL(P.BOOK_PO, 0) BOOK_PO, ISNULL(P.BOOK_INV, 0) BOOK_INV_REQ " & _
                                           " 	, ISNULL(BP.BOOK_PO_AMT, 0) BOOK_PO_AMT, ISNULL(BI.BOOK_INV_AMT, 0) BOOK_INV_AMT " & _
                                           " FROM LORROZA_FACTORY_BOI.DBO.CS_PO P  " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT PO_NO, PAY_YEAR, PAY_MONTH, SUM(QTY) QTY, SUM(WT) WT  " & _
                                           " 		FROM LORROZA_FACTORY_BOI.DBO.CS_PO_DELIVERY " & _
                                           " 		WHERE PAY_YEAR IS NOT NULL AND PAY_MONTH IS NOT NULL " & _
                                           " 		GROUP BY PO_NO, PAY_YEAR, PAY_MONTH " & _
                                           " 	) D ON P.PO_NO = D.PO_NO AND P.PAYMONTH = D.PAY_MONTH AND P.PAYYEAR = D.PAY_YEAR	 " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT BOOK_PO PO_NO, SUM(BOOK_AMOUNT) BOOK_PO_AMT FROM LORROZA_FACTORY.DBO.CS_BOOK_PO GROUP BY BOOK_PO " & _
                                           " 	) BP ON P.PO_NO = BP.PO_NO " & _
                                           " 	LEFT JOIN " & _
                                           " 	( " & _
                                           " 		SELECT BOOK_PO PO_NO, SUM(BOOK_AMOUNT) BOOK_INV_AMT FROM LORROZA_FACTORY.DBO.CS_BOOK_INV GROUP BY BOOK_PO " & _
                                           " 	) BI ON P.PO_NO = BI.PO_NO " & _
                                           " WHERE P.CURRENCY_TYPE <> '2'  " & _
                                           " AND ((P.PAYYEAR = @YEAR AND P.PAYMONTH = @MONTH) OR (D.PAY_YEAR = @YEAR AND D.PAY_MONTH = @MONTH)) " & _
                                           " AND P.CURRENCY_TYPE = @CURRENCY_TYPE  " & _
                                           ""
            ' Month and year are passed as trimmed text, and SQL Server converts them when it
            ' compares them with the period columns.
            da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' A currency of USD maps to code "1", and any other selection maps to "3". Code "2" is
            ' already excluded by the query.
            da.SelectCommand.Parameters.AddWithValue("@CURRENCY_TYPE", IIf(CboType.Text.Trim = "USD", "1", "3"))
            ' Without this clear, Fill would append to the rows of the previous search.
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            ' Errors are only shown in a message box, so the table keeps whatever was filled
            ' before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the order number typed in TbxPONO in both databases and copies the first returned
    ''' row into the header fields. It loads the detail tables only when a row was found.
    ''' </summary>
    Private Sub LoadDetail()
        Dim ByPass As Boolean = False
        Try
            ' Opened explicitly because a SqlDataReader, unlike Fill, needs a connection that is
            ' already open.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " SELECT PO_NO, CUST_PO_NO SUP_PO_NO, CONVERT(VARCHAR(10), ORDER_DATE, 103) PO_DATE, CURRENCY_TYPE, TOTAL " & _
                              " FROM LORROZA_FACTORY.DBO.CS_PO " & _
                              " WHERE PO_NO = @PO_NO " & _
                              " UNION ALL " & _
                              " SELECT PO_NO, CUST_PO_NO SUP_PO_NO, CONVERT(VARCHAR(10), ORDER_DATE, 103) PO_DATE, CURRENCY_TYPE, TOTAL " & _
                              " FROM LORROZA_FACTORY_BOI.DBO.CS_PO " & _
                              " WHERE PO_NO = @PO_NO " & _
                              ""
            cmd.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            Dim RE As SqlDataReader = cmd.ExecuteReader
            ' Only the first row is used, so if the number exists in both databases the second row
            ' is ignored.
            If RE.Read() = True Then
                TbxSUPPONO.Text = RE.Item("SUP_PO_NO").ToString
                TbxPODATE.Text = RE.Item("PO_DATE").ToString
                ' A currency code of "1" is shown as USD, and every other code is shown as JPY.
                CboCurrencyType.EditValue = IIf(RE.Item("CURRENCY_TYPE").ToString = "1", "USD", "JPY")
                TbxTOTAL.Text = RE.Item("TOTAL").ToString
                ByPass = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also closes the reader. This has to happen before
            ' LoadTableForEdit, which cannot run further commands while a reader is still open on
            ' the same connection.
            sqlconn.Close()
        End Try

        ' ByPass stays False both when no row was found and when the query threw. In the second
        ' case an error box follows the exception message.
        If ByPass Then
            LoadTableForEdit()
        Else
            MessageBox.Show("ไม่พบข้อมูล PO", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reloads the delivery rows into DataTable2, the booked-order rows into DataTable3 and the
    ''' booked-invoice rows into DataTable4 for the order in TbxPONO. The tables are cleared first
    ''' so rows from a previous order do not remain. The queries use unqualified table names, so
    ''' they read from the connection's default database. Each Fill opens and closes the connection
    ''' on its own.
    ''' </summary>
    Private Sub LoadTableForEdit()

        Try
            DataTable2.Clear()
            DataTable3.Clear()
            DataTable4.Clear()

            Dim da3 As New SqlDataAdapter
            da3.SelectCommand = sqlconn.CreateCommand
            da3.SelectCommand.CommandText = " SELECT [PO_NO]" & _
                                            ", [DELIVERY_YEAR]" & _
                                            ", [DELIVERY_MONTH]" & _
                                            ", [QTY]" & _
                                            ", [WT]" & _
                                            ", [PAY_YEAR]" & _
                                            ", [PAY_MONTH]" & _
                                            ", [ACTUAL_AMT]" & _
                                            ", [USER_ID]" & _
                                            ", CONVERT(VARCHAR(10), UPDATE_TIME, 103) [UPDATE_TIME]  " & _
                                            " FROM [CS_PO_DELIVERY] " & _
                                            " WHERE PO_NO = @PO_NO " & _
                                            ""
            da3.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            da3.Fill(DataTable2)

            Dim da4 As New SqlDataAdapter
            da4.SelectCommand = sqlconn.CreateCommand
            da4.SelectCommand.CommandText = " SELECT [BOOK_ID]" & _
                                            ", [BOOK_PO]" & _
                                            ", [BOOK_NO]" & _
                                            ", CONVERT(VARCHAR(10), BOOK_DATE, 103) [BOOK_DATE]" & _
                                            ", [PAYMENT_MONTH]" & _
                                            ", [PAYMENT_YEAR]" & _
                                            ", [CURRENCY_TYPE]" & _
                                            ", [EXC_RATE]" & _
                                            ", [AMOUNT]" & _
                                            ", [BOOK_AMOUNT]" & _
                                            ", [BOI_FLAG]" & _
                                            ", [USER_ID]" & _
                                            ", CONVERT(VARCHAR(10), UPDATE_TIME, 103) [UPDATE_TIME]  " & _
                                            " FROM [CS_BOOK_PO] " & _
                                            " WHERE BOOK_PO = @PO_NO " & _
                                            ""
            da4.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            da4.Fill(DataTable3)

            Dim da5 As New SqlDataAdapter
            da5.SelectCommand = sqlconn.CreateCommand
            ' BOOK_INV is returned under the name INVOICE_NO, so columns bound to this table must
            ' use that name.
            da5.SelectCommand.CommandText = " SELECT [BOOK_ID]" & _
                                            ", [BOOK_PO]" & _
                                            ", [BOOK_INV] INVOICE_NO" & _
                                            ", [BOOK_NO]" & _
                                            ", CONVERT(VARCHAR(10), BOOK_DATE, 103) [BOOK_DATE]" & _
                                            ", [PAYMENT_MONTH]" & _
                                            ", [PAYMENT_YEAR]" & _
                                            ", [CURRENCY_TYPE]" & _
                                            ", [BOOK_AMOUNT]" & _
                                            ", [BOI_FLAG]" & _
                                            ", [USER_ID]" & _
                                            ", CONVERT(VARCHAR(10), UPDATE_TIME, 103) [UPDATE_TIME], [EXC_RATE]  " & _
                                            " FROM [CS_BOOK_INV] " & _
                                            " WHERE BOOK_PO = @PO_NO " & _
                                            ""
            da5.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            da5.Fill(DataTable4)

        Catch ex As Exception
            ' If one Fill fails, the tables filled before it keep their new rows and the later
            ' ones stay empty.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Calls the stored procedure once for each non-deleted row of DataTable1, all inside one
    ''' transaction that is committed only after every call has succeeded. The year, month, currency
    ''' and user parameters are set once, and the per-row parameters are overwritten on each pass.
    ''' An empty field is sent as DBNull.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim SQLTrans As SqlTransaction = sqlconn.BeginTransaction

            Dim SQLCmd As SqlCommand = sqlconn.CreateCommand
            SQLCmd.Transaction = SQLTrans
            SQLCmd.CommandType = CommandType.StoredProcedure
            SQLCmd.CommandText = "[CSBR01_SAVE]"
            SQLCmd.Parameters.AddWithValue("@PAY_YEAR", TbxYear.Text.Trim)
            SQLCmd.Parameters.AddWithValue("@PAY_MONTH", TbxMonth.Text.Trim)
            SQLCmd.Parameters.AddWithValue("@CURRENCY_TYPE", IIf(CboType.Text.Trim = "USD", "1", "3"))
            ' These parameters are declared as VarChar(255) with no value yet, and each one is
            ' filled inside the loop below.
            SQLCmd.Parameters.Add("@TOTAL_AMT", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@PO_NO", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@PO_BOOK_DATE", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@EXC_RATE", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@BOOK_PO_AMT", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@PO_BOOK_NO", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@INVOICE_NO", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@INV_BOOK_DATE", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@BOOK_INV_AMT", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@INV_BOOK_NO", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.AddWithValue("@USER_ID", LoginUser)

            Dim savedrow As Integer = 0

            For Each DR As DataRow In DataTable1.Rows
                If DR.RowState <> DataRowState.Deleted Then
                    SQLCmd.Parameters("@TOTAL_AMT").Value = IIf(DR("TOTAL").ToString() = "", System.DBNull.Value, DR("TOTAL"))
                    SQLCmd.Parameters("@PO_NO").Value = IIf(DR("PO_NO").ToString() = "", System.DBNull.Value, DR("PO_NO"))
                    ' IIf evaluates both of its branches, so ThDate2DBDate is called even when the
                    ' date text is empty. Only the DBNull result is used in that case.
                    SQLCmd.Parameters("@PO_BOOK_DATE").Value = IIf(DR("PO_BOOK_DATE").ToString() = "", System.DBNull.Value, ThDate2DBDate(DR("PO_BOOK_DATE").ToString()))
                    SQLCmd.Parameters("@EXC_RATE").Value = IIf(DR("EXC_RATE").ToString() = "", System.DBNull.Value, DR("EXC_RATE"))
                    SQLCmd.Parameters("@BOOK_PO_AMT").Value = IIf(DR("BOOK_PO_AMT").ToString() = "", System.DBNull.Value, DR("BOOK_PO_AMT"))
                    SQLCmd.Parameters("@PO_BOOK_NO").Value = IIf(DR("PO_BOOK_NO").ToString() = "", System.DBNull.Value, DR("PO_BOOK_NO"))
                    ' The BOOK_INV column of the row is passed as the invoice number parameter.
                    SQLCmd.Parameters("@INVOICE_NO").Value = IIf(DR("BOOK_INV").ToString() = "", System.DBNull.Value, DR("BOOK_INV"))
                    SQLCmd.Parameters("@INV_BOOK_DATE").Value = IIf(DR("INV_BOOK_DATE").ToString() = "", System.DBNull.Value, ThDate2DBDate(DR("INV_BOOK_DATE").ToString()))
                    SQLCmd.Parameters("@BOOK_INV_AMT").Value = IIf(DR("BOOK_INV_AMT").ToString() = "", System.DBNull.Value, DR("BOOK_INV_AMT"))
                    SQLCmd.Parameters("@INV_BOOK_NO").Value = IIf(DR("INV_BOOK_NO").ToString() = "", System.DBNull.Value, DR("INV_BOOK_NO"))
                    SQLCmd.ExecuteNonQuery()
                    savedrow += 1
                End If
            Next

            ' The commit is reached only when every ExecuteNonQuery has succeeded. An exception
            ' skips it and goes to the message box.
            SQLTrans.Commit()

            ' savedrow counts the procedure calls that were made. With three rows and one of them
            ' deleted, it reports 2.
            MsgBox("บันทึกข้อมูลทั้งสิ้น " & savedrow.ToString & "แถว เรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces every stored delivery row of the order in TbxPONO. It first deletes all of them,
    ''' then calls the stored procedure once for each non-deleted row of DataTable2, and commits
    ''' both steps in one transaction.
    ''' </summary>
    Private Sub SaveDelivery()
        Try
            sqlconn.Open()

            Dim SQLTrans As SqlTransaction = sqlconn.BeginTransaction

            Dim SQLDeleteCmd As SqlCommand = sqlconn.CreateCommand
            SQLDeleteCmd.Connection = sqlconn
            SQLDeleteCmd.Transaction = SQLTrans
            ' The delete runs before any insert. Rows that are left out below are therefore gone
            ' from the database after the commit.
            SQLDeleteCmd.CommandText = "DELETE FROM CS_PO_DELIVERY WHERE PO_NO = @PO_NO"
            SQLDeleteCmd.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            SQLDeleteCmd.ExecuteNonQuery()

            Dim SQLCmd As SqlCommand = sqlconn.CreateCommand
            SQLCmd.Transaction = SQLTrans
            SQLCmd.CommandType = CommandType.StoredProcedure
            SQLCmd.CommandText = "[CS_BR01_DELIVERY_SAVE]"
            SQLCmd.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            SQLCmd.Parameters.Add("@DELIVERY_MONTH", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@DELIVERY_YEAR", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@QTY", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@WT", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@PAY_MONTH", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@PAY_YEAR", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.Add("@ACTUAL_AMT", SqlDbType.VarChar, 255)
            SQLCmd.Parameters.AddWithValue("@USER_ID", LoginUser)

            Dim savedrow As Integer = 0

            For Each DR As DataRow In DataTable2.Rows
                If DR.RowState <> DataRowState.Deleted Then
                    ' Rows with an empty delivery month are not saved. For example, of three rows
                    ' where one month is blank, two are written and the reported count is 2.
                    ' Because of this guard, the month parameter on the next line always takes the
                    ' row's value and is never DBNull.
                    If DR("DELIVERY_MONTH").ToString() <> "" Then
                        SQLCmd.Parameters("@DELIVERY_MONTH").Value = IIf(DR("DELIVERY_MONTH").ToString() = "", System.DBNull.Value, DR("DELIVERY_MONTH"))
                        SQLCmd.Parameters("@DELIVERY_YEAR").Value = IIf(DR("DELIVERY_YEAR").ToString() = "", System.DBNull.Value, DR("DELIVERY_YEAR"))
                        SQLCmd.Parameters("@QTY").Value = IIf(DR("QTY").ToString() = "", System.DBNull.Value, DR("QTY"))
                        SQLCmd.Parameters("@WT").Value = IIf(DR("WT").ToString() = "", System.DBNull.Value, DR("WT"))
                        SQLCmd.Parameters("@PAY_MONTH").Value = IIf(DR("PAY_MONTH").ToString() = "", System.DBNull.Value, DR("PAY_MONTH"))
                        SQLCmd.Parameters("@PAY_YEAR").Value = IIf(DR("PAY_YEAR").ToString() = "", System.DBNull.Value, DR("PAY_YEAR"))
                        SQLCmd.Parameters("@ACTUAL_AMT").Value = IIf(DR("ACTUAL_AMT").ToString() = "", System.DBNull.Value, DR("ACTUAL_AMT"))
                        SQLCmd.ExecuteNonQuery()
                        savedrow += 1
                    End If

                End If
            Next

            ' The delete and all of the procedure calls become permanent only at this commit.
            SQLTrans.Commit()

            MsgBox("บันทึกข้อมูล Delivery ทั้งสิ้น " & savedrow.ToString & "แถว เรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
