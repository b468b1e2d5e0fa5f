' Changes the invoice number recorded against purchase order lines. Leaving the invoice box resets
' the form, then loads the matching lines into DataTable1 with a parameterized query and fills the
' invoice date from the first row. Save checks three text boxes and then runs the
' CSPO_CHANGE_INVOICE stored procedure inside a transaction on the shared sqlconn, which is opened
' and closed around each use. CheckLevel disables input or Save according to the permission row
' for LoginLevel.
Imports System.Data.SqlClient
Public Class RF013

    Private Sub ClearControl()
        ' Load, Clear and each Leave of the invoice box all call this, so the date goes back to
        ' today's date until a lookup replaces it.
        TbxInvoiceDate.Text = DateFunction.THDateNow
        TbxNewInvoiceNo.Text = ""

        BtnSave.Enabled = True

        ' Empties every table held by DataSet1 so no rows from an earlier lookup stay on screen.
        DataSet1.Clear()

    End Sub

    ''' <summary>
    ''' Numbers the given column 1..n in the table's current row order, so three rows get 1, 2, 3.
    ''' The column must exist in the table, or the row indexer throws.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For Row As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(Row)(ItemColName) = Row + 1
        Next
    End Sub

    ''' <summary>
    ''' Returns the largest Val of the column. Values "3", "10" and "abc" give 10, because
    ''' Val("abc") is 0. An empty table gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim maxValue As Integer = 0
        For Each DR As DataRow In DT.Rows
            If maxValue < Val(DR(ItemColName)) Then
                maxValue = CInt(Val(DR(ItemColName)))
            End If
        Next
        Return maxValue
    End Function

    ''' <summary>
    ''' Checks run in order and stop at the first blank field, which gets focus. Text made only of
    ''' spaces counts as blank, and the date's format is not checked here.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        ' Invoice
        If TbxInvoiceNo.Text.Trim = "" Then
            MsgBox("Please Fill [Invoice No.] before Save.")
            TbxInvoiceNo.Focus()
            Return False
        End If
        ' Invoice Date
        If TbxInvoiceDate.Text.Trim = "" Then
            MsgBox("Please Fill [Invoice Date] before Save.")
            TbxInvoiceDate.Focus()
            Return False
        End If
        ' New Invoice
        If TbxNewInvoiceNo.Text.Trim = "" Then
            MsgBox("Please Fill [New Invoice No.] before Save.")
            TbxNewInvoiceNo.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub EditInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the RF013 entry on the main menu back on when this form closes.
        My.Forms.MainMenu1.NavRF013.Enabled = True
    End Sub


    Private Sub TbxInvoiceNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInvoiceNo.Leave
        ' Resetting first means a blank box or a failed lookup leaves no values from the previous
        ' invoice.
        ClearControl()

        If TbxInvoiceNo.Text.Trim = "" Then
            Return
        End If

        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' The inner query sums received weight and quantity from CS_MOTHER_COIL per PO item,
            ' contract number (used as the invoice number) and lot. Because LOT_NO is grouped, one
            ' item can give one row per lot. The outer query adds the costing row for the same PO,
            ' material, size and invoice. Dates use style 103, dd/mm/yyyy.
            DA.SelectCommand.CommandText = _
" SELECT PM.PO_NO, PM.MAT_CODE, PM.SPEC, PM.[SIZE], PM.PO_QTY, PM.PO_WT, PM.PRICE, PM.PO_AMT, PM.INVOICE_NO, PM.DELIVERY_WT, PM.DELIVERY_QTY, convert(varchar(30),PP.DELIVERY_DATE,103) DELIVERY_DATE  " & _
vbTab & ", PP.CURRENCY_TYPE, PP.SELLER_RATE,PP.STOCK_RATE STOCK_RATE, PP.SPOT_AMT, PP.SPOT_RATE    " & _
", PP.BOOK_AMT1, PP.BOOK_RATE1, PP.BOOK_AMT2, PP.BOOK_RATE2, PP.BOOK_AMT3, PP.BOOK_RATE3, PP.BOOK_AMT4, PP.BOOK_RATE4, PP.BOOK_AMT5, PP.BOOK_RATE5  " & _
vbTab & ", PP.IMPORT_DUTY, PP.CUSTOM_CLEARANCE, PP.TOTAL_PURCHASE, PP.VAT, convert(varchar(10),PP.INVOICE_DATE,103)  INVOICE_DATE  " & _
"FROM (  " & _
vbTab & "SELECT PO.PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE], POI.PO_QTY, POI.PO_WT  " & _
vbTab & vbTab & ", M.CONTRACT_NO INVOICE_NO,SUM(ISNULL(M.IN_WT,0)) DELIVERY_WT, SUM(ISNULL(M.IN_QTY,0)) DELIVERY_QTY  " & _
vbTab & vbTab & ", POI.PRICE, POI.PO_AMT   " & _
vbTab & "FROM CS_PO PO LEFT JOIN CS_PO_ITEM POI ON PO.PO_NO = POI.PO_NO   " & _
vbTab & vbTab & vbTab & "LEFT JOIN CS_MOTHER_COIL M ON PO.PO_NO = M.IN_NO AND POI.MAT_CODE = M.MAT_CODE AND POI.[SIZE] = M.[SIZE]   " & _
vbTab & "GROUP BY PO.PO_NO, POI.MAT_CODE, POI.SPEC, POI.[SIZE],POI.PRICE, POI.PO_AMT,M.CONTRACT_NO " & _
", POI.PO_QTY, POI.PO_WT, M.LOT_NO        ) PM LEFT JOIN CS_PO_ITEM_PURCHASE PP ON PM.PO_NO = PP.PO_NO AND PM.MAT_CODE = PP.MAT_CODE " & _
"AND PM.[SIZE] = PP.[SIZE] AND PP.INVOICE_NO = PM.INVOICE_NO  WHERE PM.INVOICE_NO = @INVOICE_NO  ORDER BY PM.MAT_CODE,PM.SPEC,PM.[SIZE],PM.INVOICE_NO "
            DA.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxInvoiceNo.Text)
            DataTable1.Clear()
            ' Fill opens the closed connection itself and closes it again afterwards.
            DA.Fill(DataTable1)

            If DataTable1.Rows.Count > 0 Then
                ' Shows the invoice number as the database stores it, in place of the typed text.
                TbxInvoiceNo.Text = DataTable1.Rows(0)("INVOICE_NO").ToString
                RearrangeItem(DataTable1, "ITEM")
                ' This is empty when no CS_PO_ITEM_PURCHASE row matched, because the null date
                ' becomes "" and Save validation then blocks.
                TbxInvoiceDate.Text = DataTable1.Rows(0)("INVOICE_DATE").ToString
                Return
            End If
            MsgBox("This [Invoice No.] not Found.")
            TbxInvoiceNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' A permission column holding anything other than "*" denies that right. Save is turned off
    ''' unless both ADD and EDIT allow it. When no row exists, nothing changes.
    ''' </summary>
    Public Sub CheckLevel()
        Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
        Dim sqlQry As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcmd.CommandText = sqlQry
        sqlcmd.Parameters.AddWithValue("@LEVEL", LoginLevel)

        Try
            sqlconn.Open()
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader()
            If sdr.Read() Then

                If Not sdr("READ").ToString = "*" Then
                    ' Not Read
                    TbxInvoiceNo.Enabled = False
                End If

                If Not sdr("ADD").ToString = "*" Then
                    ' Not Add
                    BtnSave.Enabled = False
                End If

                If Not sdr("EDIT").ToString = "*" Then
                    ' Not Edit
                    BtnSave.Enabled = False
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub EditInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any lookup, CheckLevel or Save opens sqlconn.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Return
        End If
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            ' If ExecuteNonQuery throws, Commit is skipped, and closing the connection in Finally
            ' rolls back the open transaction.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqlTran
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSPO_CHANGE_INVOICE]"
            sqlcmd.Parameters.AddWithValue("@p_INVOICE_NO", TbxInvoiceNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_NEW_INVOICE_NO", TbxNewInvoiceNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_INVOICE_DATE", DateFunction.ThDate2DBDate(TbxInvoiceDate.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()

            sqlTran.Commit()

            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        ' ClearControl does not touch the old invoice number, so it is blanked here before focus
        ' returns to it.
        TbxInvoiceNo.Text = ""
        TbxNewInvoiceNo.Text = ""
        TbxInvoiceNo.Focus()
    End Sub


End Class
