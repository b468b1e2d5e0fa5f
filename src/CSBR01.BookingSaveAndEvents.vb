' Saves a purchase order's booking-rate and booking-invoice grid rows to SQL Server, and wires up
' the form events and buttons that validate, load and total that data. Each save method opens the
' shared sqlconn and starts one transaction. It deletes every stored row for the PO number in
' TbxPONO, then re-inserts each non-deleted grid row with a non-empty BOOK_NO through a stored
' procedure, so the table ends up matching the grid. The click handlers check required cells and
' duplicate keys in DataTable2 or DataTable3 before any save runs. CalBookPO sums DataTable1 into
' the header totals after loading. The Load handler sets the connection string that every save
' relies on.
Imports System.Data.SqlClient
Partial Public Class CSBR01
    Inherits System.Windows.Forms.Form

#Region "Booking Rate"

    ''' <summary>
    ''' Replaces the PO's booking-rate rows with the contents of DataTable3. The delete and all
    ''' inserts share one transaction that is committed only after the loop finishes. If any step
    ''' throws, the error text is shown and the connection is closed without a commit, so the delete
    ''' is not kept either.
    ''' </summary>
    Private Sub SaveBookingRate()
        Try
            Dim sqlcmd As SqlCommand
            sqlconn.Open()
            ' The transaction can only begin once the connection is open. Both commands below must
            ' have their Transaction set, because SqlClient refuses to run a command on a
            ' connection with a pending transaction otherwise.
            Dim sqltran As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlcommand As SqlCommand
            sqlcommand = sqlconn.CreateCommand
            sqlcommand.Connection = sqlconn
            sqlcommand.Transaction = sqltran
            ' Deleting first means rows the user removed from the grid also disappear from the
            ' table, while the loop below recreates every row that remains.
            sqlcommand.CommandText = "DELETE FROM CS_BOOK_PO WHERE BOOK_PO = @PO_NO"
            sqlcommand.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            sqlcommand.ExecuteNonQuery()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Transaction = sqltran
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_BR01_BOOK_PO_SAVE]"
            sqlcmd.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            ' Parameters are created once and only their values change per row, so one command
            ' object serves every insert. Dates, rates and amounts are all sent as strings.
            sqlcmd.Parameters.Add("@BOOK_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@BOOK_DATE", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@EXC_RATE", SqlDbType.VarChar, 255)
            ' Any currency other than exactly "USD" is sent as code "3", including a blank combo
            ' box.
            sqlcmd.Parameters.AddWithValue("@CURRENCY_TYPE", IIf(CboCurrencyType.Text.Trim = "USD", "1", "3"))
            sqlcmd.Parameters.AddWithValue("@TOTAL_AMT", TbxTOTAL.Text.Trim)
            sqlcmd.Parameters.Add("@BOOK_AMT", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@PAY_MONTH", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@PAY_YEAR", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' n counts only the rows actually sent to the procedure, for the closing message.
            Dim n As Integer = 0
            For Each dr As DataRow In DataTable3.Rows
                ' Deleted rows are skipped because reading their items would throw. A row with a
                ' blank BOOK_NO is treated as empty and not saved, which matches the rows
                ' BtnSaveBookingRate_Click validates.
                If dr.RowState <> DataRowState.Deleted AndAlso dr.Item("BOOK_NO").ToString <> "" Then
                    ' Each empty cell becomes DBNull rather than an empty string. BOOK_NO cannot
                    ' be blank here because of the filter above, so its DBNull branch never
                    ' applies.
                    sqlcmd.Parameters("@BOOK_NO").Value = IIf(dr.Item("BOOK_NO").ToString = "", DBNull.Value, dr.Item("BOOK_NO"))
                    ' Non-empty dates are converted from the grid's text by
                    ' DateFunction.ThDate2DBDate before being sent.
                    sqlcmd.Parameters("@BOOK_DATE").Value = IIf(dr.Item("BOOK_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(dr.Item("BOOK_DATE").ToString))
                    sqlcmd.Parameters("@EXC_RATE").Value = IIf(dr.Item("EXC_RATE").ToString = "", DBNull.Value, dr.Item("EXC_RATE"))
                    sqlcmd.Parameters("@BOOK_AMT").Value = IIf(dr.Item("BOOK_AMOUNT").ToString = "", DBNull.Value, dr.Item("BOOK_AMOUNT"))
                    sqlcmd.Parameters("@PAY_MONTH").Value = IIf(dr.Item("PAYMENT_MONTH").ToString = "", DBNull.Value, dr.Item("PAYMENT_MONTH"))
                    sqlcmd.Parameters("@PAY_YEAR").Value = IIf(dr.Item("PAYMENT_YEAR").ToString = "", DBNull.Value, dr.Item("PAYMENT_YEAR"))
                    sqlcmd.ExecuteNonQuery()
                    n = n + 1
                End If
            Next
            ' The commit is reached only when every row inserted without error.
            sqltran.Commit()
            MsgBox("บันทึกข้อมูล BOOK PO ทั้งสิ้น " & n.ToString & "แถว เรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on success and on failure alike, so the next save can open
            ' the shared sqlconn again.
            sqlconn.Close()
        End Try
    End Sub

#End Region

#Region "Booking Invoice"

    ''' <summary>
    ''' Follows the same delete-then-reinsert pattern as SaveBookingRate, using DataTable4,
    ''' CS_BOOK_INV and its own procedure. This variant sends INVOICE_NO and omits TOTAL_AMT.
    ''' </summary>
    Private Sub SaveBOOKINVOICE()
        Dim sqlctran As SqlTransaction
        Try
            sqlconn.Open()
            sqlctran = sqlconn.BeginTransaction()
            Dim sqlcommand As SqlCommand
            sqlcommand = sqlconn.CreateCommand
            sqlcommand.Connection = sqlconn
            sqlcommand.Transaction = sqlctran
            ' Clears every invoice booking for the PO inside the transaction, so a failure later
            ' in the loop leaves the stored rows as they were.
            sqlcommand.CommandText = "DELETE FROM CS_BOOK_INV WHERE BOOK_PO = @PO_NO"
            sqlcommand.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            sqlcommand.ExecuteNonQuery()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Transaction = sqlctran
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_BR01_BOOK_INV_SAVE]"
            sqlcmd.Parameters.AddWithValue("@PO_NO", TbxPONO.Text.Trim)
            sqlcmd.Parameters.Add("@BOOK_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@INVOICE_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@BOOK_DATE", SqlDbType.VarChar, 255)
            ' Uses the same currency mapping as the booking-rate save: "USD" gives "1", anything
            ' else gives "3".
            sqlcmd.Parameters.AddWithValue("@CURRENCY_TYPE", IIf(CboCurrencyType.Text.Trim = "USD", "1", "3"))
            sqlcmd.Parameters.Add("@BOOK_AMT", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@PAY_MONTH", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@PAY_YEAR", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@EXC_RATE", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            Dim n As Integer = 0
            For Each dr As DataRow In DataTable4.Rows
                ' Only BOOK_NO decides whether a row is saved. INVOICE_NO and the other cells may
                ' be blank and are then sent as DBNull.
                If dr.RowState <> DataRowState.Deleted AndAlso dr.Item("BOOK_NO").ToString <> "" Then
                    sqlcmd.Parameters("@BOOK_NO").Value = IIf(dr.Item("BOOK_NO").ToString = "", DBNull.Value, dr.Item("BOOK_NO"))

                    sqlcmd.Parameters("@INVOICE_NO").Value = IIf(dr.Item("INVOICE_NO").ToString = "", DBNull.Value, dr.Item("INVOICE_NO"))

                    ' Converts non-empty dates the same way as the booking-rate save.
                    sqlcmd.Parameters("@BOOK_DATE").Value = IIf(dr.Item("BOOK_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(dr.Item("BOOK_DATE").ToString))

                    sqlcmd.Parameters("@BOOK_AMT").Value = IIf(dr.Item("BOOK_AMOUNT").ToString = "", DBNull.Value, dr.Item("BOOK_AMOUNT"))

                    sqlcmd.Parameters("@PAY_MONTH").Value = IIf(dr.Item("PAYMENT_MONTH").ToString = "", DBNull.Value, dr.Item("PAYMENT_MONTH"))

                    sqlcmd.Parameters("@PAY_YEAR").Value = IIf(dr.Item("PAYMENT_YEAR").ToString = "", DBNull.Value, dr.Item("PAYMENT_YEAR"))

                    sqlcmd.Parameters("@EXC_RATE").Value = IIf(dr.Item("EXC_RATE").ToString = "", DBNull.Value, dr.Item("EXC_RATE"))

                    sqlcmd.ExecuteNonQuery()
                    n = n + 1
                End If
            Next
            ' Commits only after every qualifying row of DataTable4 has been inserted.
            sqlctran.Commit()
            MsgBox("บันทึกข้อมูล BOOK INVOICE ทั้งสิ้น " & n.ToString & "แถว เรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region


#Region "Header"

    ''' <summary>
    ''' Sums TOTAL, BOOK_PO_AMT and BOOK_INV_AMT over the non-deleted rows of DataTable1, then
    ''' writes the PO total, the booked amount and the unbooked remainder. Example: TOTAL 1000 and
    ''' 500, BOOK_PO_AMT 300 and 0, BOOK_INV_AMT 100 and 200 give a total of 1500, a booked amount
    ''' of 600 and an unbooked amount of 1500−300−300 = 900.
    ''' </summary>
    Private Sub CalBookPO()
        Dim PoTotal As Decimal = 0
        Dim BOOKPO As Decimal = 0
        Dim BOOKINV As Decimal = 0
        ' With no rows, all three boxes show 0.
        If DataTable1.Rows.Count > 0 Then
            For inx As Integer = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(inx).RowState <> DataRowState.Deleted Then
                    ' Val reads the leading numeric part of the text and returns 0 for blank or
                    ' non-numeric cells, so those cells add nothing. Val also stops at a comma, so
                    ' "1,200" counts as 1.
                    Dim po As Decimal = Val(DataTable1.Rows(inx).Item("TOTAL").ToString)
                    PoTotal = PoTotal + po
                    Dim bookPoValue As Decimal = Val(DataTable1.Rows(inx).Item("BOOK_PO_AMT").ToString)
                    BOOKPO = BOOKPO + bookPoValue
                    Dim bookInvValue As Decimal = Val(DataTable1.Rows(inx).Item("BOOK_INV_AMT").ToString)
                    BOOKINV = BOOKINV + bookInvValue
                End If
            Next
        End If
        TbxPOTOTAL.Text = PoTotal.ToString
        TbxBOOKAMOUNT.Text = (BOOKPO + BOOKINV).ToString
        TbxUNBOOK.Text = (PoTotal - BOOKPO - BOOKINV).ToString
    End Sub

#End Region

#Region "Form Events"

    Private Sub CSBR01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables NavCSBR01 on MainMenu1 whenever this form closes.
        MainMenu1.NavCSBR01.Enabled = True
    End Sub

    Private Sub CSBR01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once here. Every save method later opens and closes this
        ' same sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    ''' <summary>
    ''' Leaving the PO box with text clears the form and reloads, so the previous PO's rows do not
    ''' mix with the new ones. A blank box shows an error but, unlike BtnGetData2_Click, does not
    ''' move focus back.
    ''' </summary>
    Private Sub TbxPONO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONO.Leave
        If TbxPONO.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT PO NO", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ClearData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Checks year, month and currency type in that order. The first blank field gets focus and
    ''' stops the load.
    ''' </summary>
    Private Sub TbxGetData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGetData.Click
        If TbxYear.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT YEAR", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxYear.Focus()
        ElseIf TbxMonth.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT MONTH", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxMonth.Focus()
        ElseIf CboType.Text.Trim = "" Then
            MessageBox.Show("PLEASE SELECT CURRENCY TYPE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CboType.Focus()
        Else
            LoadTable()
            ' Runs after LoadTable so the totals are computed from the data just loaded.
            CalBookPO()
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reloads after saving so the grid shows what was stored.
        SaveData()
        LoadTable()
    End Sub

    Private Sub BtnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToExcel.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' Turning AutoWidth off keeps the grid's own column widths in the exported sheet
                ' instead of fitting them to a page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")

            Catch ex As Exception
                ' Export errors, such as the chosen file being open elsewhere, are shown as a
                ' message instead of ending the handler.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does the same as leaving the PO box, but also returns focus to it when it is blank.
    ''' </summary>
    Private Sub BtnGetData2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData2.Click
        If TbxPONO.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT PO NO", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPONO.Focus()
        Else
            ClearData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Validates the delivery grid in two passes before calling SaveDelivery. Any failure shows a
    ''' message and returns without saving.
    ''' </summary>
    Private Sub BtnSaveDelivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveDelivery.Click
        If TbxPONO.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT PO NO ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPONO.Focus()
        ElseIf DataTable2.Rows.Count = 0 Then
            MessageBox.Show("NOT HAVE DELIVERY DATA TO SAVE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If DataTable2.Rows.Count > 0 Then
                For i As Integer = 0 To DataTable2.Rows.Count - 1
                    If DataTable2.Rows(i).RowState <> DataRowState.Deleted Then
                        ' Only rows with a DELIVERY_MONTH are checked. Each must also have year,
                        ' QTY, WT and both pay fields, and the first missing one stops the save.
                        If DataTable2.Rows(i).Item("DELIVERY_MONTH").ToString <> "" Then
                            If DataTable2.Rows(i).Item("DELIVERY_YEAR").ToString = "" Then
                                MsgBox("กรุณากรอก [DELIVERY YEAR] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable2.Rows(i).Item("QTY").ToString = "" Then
                                MsgBox("กรุณากรอก [QTY] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable2.Rows(i).Item("WT").ToString = "" Then
                                MsgBox("กรุณากรอก [WT] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable2.Rows(i).Item("PAY_MONTH").ToString = "" Then
                                MsgBox("กรุณากรอก [PAY MONTH] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable2.Rows(i).Item("PAY_YEAR").ToString = "" Then
                                MsgBox("กรุณากรอก [PAY YEAR] ในตารางให้ครบถ้วน")
                                Return
                            End If
                        End If
                    End If
                Next
            End If
            ' Compares each complete row against every other non-deleted row. The key is the four
            ' month and year fields together: rows matching in all four are rejected, while rows
            ' differing in any one of them, such as PAY_MONTH 4 against 5, pass.
            If DataTable2.Rows.Count > 0 Then
                For i As Integer = 0 To DataTable2.Rows.Count - 1
                    If DataTable2.Rows(i).RowState <> DataRowState.Deleted Then
                        For j As Integer = 0 To DataTable2.Rows.Count - 1
                            If DataTable2.Rows(j).RowState <> DataRowState.Deleted Then
                                If i <> j Then
                                    If DataTable2.Rows(i).Item("DELIVERY_MONTH").ToString <> "" And DataTable2.Rows(i).Item("DELIVERY_YEAR").ToString <> "" And DataTable2.Rows(i).Item("PAY_MONTH").ToString <> "" And DataTable2.Rows(i).Item("PAY_YEAR").ToString <> "" Then
                                        If DataTable2.Rows(i).Item("DELIVERY_MONTH").ToString = DataTable2.Rows(j).Item("DELIVERY_MONTH").ToString And DataTable2.Rows(i).Item("DELIVERY_YEAR").ToString = DataTable2.Rows(j).Item("DELIVERY_YEAR").ToString And DataTable2.Rows(i).Item("PAY_MONTH").ToString = DataTable2.Rows(j).Item("PAY_MONTH").ToString And DataTable2.Rows(i).Item("PAY_YEAR").ToString = DataTable2.Rows(j).Item("PAY_YEAR").ToString Then
                                            MsgBox("กรอก DELIVERY MONTH, DELIVERY YEAR, PAY MONTH, PAY YEAR ซ้ำ")
                                            Return
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next
            End If
            ' Reached only when both passes found no problem.
            SaveDelivery()
        End If
    End Sub

    ''' <summary>
    ''' Validates the booking-rate grid in the same two passes, keyed on BOOK_NO, before
    ''' SaveBookingRate runs.
    ''' </summary>
    Private Sub BtnSaveBookingRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveBookingRate.Click
        If TbxPONO.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT PO NO ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPONO.Focus()
        ElseIf DataTable3.Rows.Count = 0 Then
            MessageBox.Show("NOT HAVE BOOK PO DATA TO SAVE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If DataTable3.Rows.Count > 0 Then
                For i As Integer = 0 To DataTable3.Rows.Count - 1
                    If DataTable3.Rows(i).RowState <> DataRowState.Deleted Then
                        ' Rows without a BOOK_NO are skipped here, just as SaveBookingRate skips
                        ' them. Any other row needs date, rate, amount and payment month and year.
                        If DataTable3.Rows(i).Item("BOOK_NO").ToString <> "" Then
                            If DataTable3.Rows(i).Item("BOOK_DATE").ToString = "" Then
                                MsgBox("กรุณากรอก [BOOK DATE] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable3.Rows(i).Item("EXC_RATE").ToString = "" Then
                                MsgBox("กรุณากรอก [EXC RATE] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable3.Rows(i).Item("BOOK_AMOUNT").ToString = "" Then
                                MsgBox("กรุณากรอก [BOOK AMOUNT] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable3.Rows(i).Item("PAYMENT_MONTH").ToString = "" Then
                                MsgBox("กรุณากรอก [PAYMENT MONTH] ในตารางให้ครบถ้วน")
                                Return
                            End If
                            If DataTable3.Rows(i).Item("PAYMENT_YEAR").ToString = "" Then
                                MsgBox("กรุณากรอก [PAYMENT YEAR] ในตารางให้ครบถ้วน")
                                Return
                            End If
                        End If
                    End If
                Next

            End If
            ' Any repeated non-blank BOOK_NO among the live rows blocks the save, so
            ' SaveBookingRate is never asked to insert the same BOOK_NO twice for this PO.
            If DataTable3.Rows.Count > 0 Then
                For i As Integer = 0 To DataTable3.Rows.Count - 1
                    If DataTable3.Rows(i).RowState <> DataRowState.Deleted Then
                        For j As Integer = 0 To DataTable3.Rows.Count - 1
                            If DataTable3.Rows(j).RowState <> DataRowState.Deleted Then
                                If i <> j Then
                                    If DataTable3.Rows(i).Item("BOOK_NO").ToString <> "" Then
                                        If DataTable3.Rows(i).Item("BOOK_NO").ToString = DataTable3.Rows(j).Item("BOOK_NO").ToString Then
                                            MsgBox("กรอก BOOK NO ซ้ำ")
                                            Return
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next

            End If
            ' Only reached after every check above has passed.
            SaveBookingRate()
        End If
    End Sub

#End Region
End Class
