' Books a supplier invoice against a purchase order and a booking number. A stored procedure
' records the booking and another cancels it. Leaving the PO box loads that PO's items from two
' databases into DataTable1. Leaving the invoice box checks that the invoice exists as a coil
' contract, then pulls any saved booking for that PO and invoice. Leaving the book number box
' fetches its rate and currency. Save and Cancel first validate the form, then run their procedure
' in a transaction on the shared sqlconn, which the handlers open and then close in their Finally
' blocks.
Imports System.Data.SqlClient
Public Class CSBI

  ''' <summary>
  ''' Resets the entry fields and empties DataSet1. The book date is refilled with today's date from
  ''' THDateNow rather than left blank, because ValidatedSave requires it.
  ''' </summary>
  Private Sub ClearControl()
    TbxPONo.Text = ""
    TbxBookDate.Text = THDateNow()
    TbxPaymentMonth.Text = ""
    TbxPaymentYear.Text = ""
    TbxInvoice.Text = ""
    CboType.Text = ""
    TbxAmount.Text = ""
    TbxBookNo.Text = ""
    TbxExcRate.Text = ""
    TbxType.Text = ""
    DataSet1.Clear()
  End Sub

#Region "Helper Function"
  ''' <summary>
  ''' Renumbers the given column from 1 in row order, overwriting any value it held. After a fill of
  ''' three rows the column reads 1, 2, 3.
  ''' </summary>
  Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
    For i As Integer = 0 To DT.Rows.Count - 1
      DT.Rows(i).Item(ItemColName) = i + 1
    Next
  End Sub

  ''' <summary>
  ''' Checks the three keys that the cancel procedure receives, in order: PO, invoice and book
  ''' number. It stops at the first blank one and puts focus on it.
  ''' </summary>
  Private Function Validateddel() As Boolean

    If TbxPONo.Text.Trim = "" Then
      MsgBox("Please Fill [PO No.] before Delete.")
      TbxPONo.Focus()
      Return False
    End If
    If TbxInvoice.Text.Trim = "" Then
      MsgBox("Please Fill [Invocie No.] before Delete.")
      TbxInvoice.Focus()
      Return False
    End If
    If TbxBookNo.Text.Trim = "" Then
      MsgBox("Please Fill [Book No.] before Delete.")
      TbxBookNo.Focus()
      Return False
    End If

    Return True
  End Function

  ''' <summary>
  ''' Checks each required field in order and stops at the first failure with a message. Only the
  ''' PO, book date, invoice and book number boxes get focus when they fail.
  ''' </summary>
  Private Function ValidatedSave() As Boolean

    If TbxPONo.Text.Trim = "" Then
      MsgBox("Please Fill [PO No.] before Save.")
      TbxPONo.Focus()
      Return False
    End If
    If TbxBookDate.Text.Trim = "" Then
      MsgBox("Please Fill [BOOK DATE] before Save.")
      TbxBookDate.Focus()
      Return False
    End If
    If TbxInvoice.Text.Trim = "" Then
      MsgBox("Please Fill [Invocie No.] before Save.")
      TbxInvoice.Focus()
      Return False
    End If
    If TbxPaymentMonth.Text.Trim = "" Then
      MsgBox("Please Fill [PAYMENT MONTH] before Save.")
      Return False
    End If
    If TbxPaymentYear.Text.Trim = "" Then
      MsgBox("Please Fill [PAYMENT YEAR] before Save.")
      Return False
    End If
    If TbxAmount.Text.Trim = "" Then
      MsgBox("Please Fill [AMOUNT] before Save.")
      Return False
    End If
    If CboType.Text.Trim = "" Then
      MsgBox("Please Fill [PAYMENT TYPE] before Save.")
      Return False
    End If
    ' TbxType holds the currency of the booking record, filled by TbxBookNo_Leave or
    ' LoadBooKPoDetail. For example, a payment type of USD against a booking whose currency is JPY
    ' stops the save here.
    If CboType.Text.Trim <> TbxType.Text.Trim Then
      MsgBox("Please Check [CURRENCY TYPE] before Save.")
      Return False
    End If
    If TbxBookNo.Text.Trim = "" Then
      MsgBox("Please Fill [Book No.] before Save.")
      TbxBookNo.Focus()
      Return False
    End If

    Return True
  End Function
#End Region

  ''' <summary>
  ''' SqlDataAdapter.Fill opens sqlconn itself when it is closed and closes it again afterwards, so
  ''' there is no explicit Open here.
  ''' </summary>
  Private Sub LoadPODetail(ByVal PoNo As String)
    Try
      ' Clearing first means a failed query leaves the grid empty rather than showing the previous
      ' PO's items.
      Me.DataSet1.Clear()
      Dim SDA As New SqlDataAdapter
      SDA.SelectCommand = sqlconn.CreateCommand
      ' UNION merges the items from both databases and drops rows that are identical in every
      ' selected column.
      SDA.SelectCommand.CommandText = " select MILL MILL_NO, SPEC, MAT_CODE, SIZE, PO_QTY QTY," & _
                  " PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE" & _
                  " from lorroza_factory.dbo.CS_PO_ITEM where PO_NO = @PO_NO " & _
                  " union " & _
                  " select MILL MILL_NO, SPEC, MAT_CODE, SIZE, PO_QTY QTY," & _
                  " PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE" & _
                  " from lorroza_factory_boi.dbo.CS_PO_ITEM where PO_NO = @PO_NO "
      SDA.SelectCommand.Parameters.AddWithValue("@PO_NO", PoNo)
      SDA.Fill(Me.DataTable1)
      RearrangeItem(DataTable1, "ITEM")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Closing and then reopening sqlconn gives a fresh connection, even though TbxInvoice_Leave
  ''' calls this while its own reader is still open on sqlconn. Only the first matching row is
  ''' shown. With no match, the fields keep their current values.
  ''' </summary>
  Private Sub LoadBooKPoDetail(ByVal PoNo As String, ByVal InvNo As String)
    Try
      sqlconn.Close()
      sqlconn.Open()
      Dim cmd As SqlCommand = sqlconn.CreateCommand
      ' Style 103 turns the date into dd/mm/yyyy text for the book date box.
      cmd.CommandText = " SELECT I.BOOK_ID, I.BOOK_INV,I.BOOK_PO, convert(varchar(30),I.BOOK_DATE,103) BOOK_DATE, I.PAYMENT_MONTH, I.PAYMENT_YEAR, I.CURRENCY_TYPE,I.BOOK_AMOUNT, " & _
                         " I.BOOK_AMOUNT,B.BOOK_NO,B.BOOK_RATE " & _
                         " FROM LORROZA_FACTORY.DBO.CS_BOOK_INV I,LORROZA_FACTORY.DBO.CS_BOOKING_NO B" & _
                         " where I.BOOK_PO = @PO_NO AND I.BOOK_NO=B.BOOK_NO and I.BOOK_INV = @INV_NO"
      cmd.Parameters.AddWithValue("@PO_NO", PoNo)
      cmd.Parameters.AddWithValue("@INV_NO", InvNo)
      Dim dr As SqlDataReader = cmd.ExecuteReader
      If dr.Read Then
        TbxPONo.Text = dr("BOOK_PO").ToString
        TbxBookDate.Text = dr("BOOK_DATE").ToString
        TbxInvoice.Text = dr("BOOK_INV").ToString
        TbxPaymentMonth.Text = dr("PAYMENT_MONTH").ToString
        TbxPaymentYear.Text = dr("PAYMENT_YEAR").ToString
        TbxAmount.Text = dr("BOOK_AMOUNT").ToString
        ' Both CboType and TbxType get the stored currency, so a loaded booking passes the
        ' currency check in ValidatedSave.
        CboType.Text = dr("CURRENCY_TYPE").ToString
        TbxBookNo.Text = dr("BOOK_NO").ToString
        TbxExcRate.Text = dr("BOOK_RATE").ToString
        TbxType.Text = dr("CURRENCY_TYPE").ToString
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  ''' <summary>
  ''' Resets every field that depends on the PO whenever focus leaves the box, even if the PO did
  ''' not change. It then reloads the items for a non-blank PO.
  ''' </summary>
  Private Sub TbxPONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
    TbxBookDate.Text = THDateNow()
    TbxPaymentMonth.Text = ""
    TbxPaymentYear.Text = ""
    TbxInvoice.Text = ""
    CboType.Text = ""
    TbxAmount.Text = ""
    TbxBookNo.Text = ""
    TbxExcRate.Text = ""
    DataSet1.Clear()
    If TbxPONo.Text = "" Then
      Exit Sub
    Else
      LoadPODetail(TbxPONo.Text.Trim)
    End If
  End Sub

  ''' <summary>
  ''' Re-enables NavCSBI on MainMenu1 when this form closes.
  ''' </summary>
  Private Sub CSBI_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    My.Forms.MainMenu1.NavCSBI.Enabled = True
  End Sub

  Private Sub CSBI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The connection string must be set before any handler opens sqlconn.
    Me.sqlconn.ConnectionString = CStr(GetSqlConnString())
    ClearControl()
  End Sub

  Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
    If ValidatedSave() = False Then
      Exit Sub
    End If

    ' Commit runs only after ExecuteNonQuery returns. If the procedure throws, the message is
    ' shown and the uncommitted transaction ends when Close runs in Finally.
    Try
      sqlconn.Open()
      Dim dbtr As SqlTransaction = sqlconn.BeginTransaction
      Dim cmd As SqlCommand = sqlconn.CreateCommand
      cmd.Connection = sqlconn
      cmd.Transaction = dbtr
      cmd.CommandType = CommandType.StoredProcedure
      cmd.CommandText = "[CS_BOOK_INV_SAVE]"
      cmd.Parameters.AddWithValue("@p_BOOK_PO", TbxPONo.Text.Trim)
      cmd.Parameters.AddWithValue("@p_BOOK_INV", TbxInvoice.Text.Trim)
      ' The book date text passes through ThDate2DBDate before it is sent. The amount goes to the
      ' procedure as trimmed text.
      cmd.Parameters.AddWithValue("@p_book_date", ThDate2DBDate(TbxBookDate.Text.Trim))
      cmd.Parameters.AddWithValue("@p_payment_month", TbxPaymentMonth.Text.Trim)
      cmd.Parameters.AddWithValue("@p_payment_year", TbxPaymentYear.Text.Trim)
      cmd.Parameters.AddWithValue("@p_cur_type", CboType.Text.Trim)
      cmd.Parameters.AddWithValue("@p_book_amount", TbxAmount.Text.Trim)
      cmd.Parameters.AddWithValue("@p_book_no", TbxBookNo.Text.Trim)
      cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
      cmd.ExecuteNonQuery()
      dbtr.Commit()
      MsgBox("Data Save Completed.")
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
    ClearControl()
    TbxPONo.Focus()
  End Sub

  ''' <summary>
  ''' Only an invoice found as CONTRACT_NO in CS_MOTHER_COIL in either database goes on to load a
  ''' saved booking. Otherwise focus returns to the invoice box.
  ''' </summary>
  Private Sub TbxInvoice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInvoice.Leave
    If TbxInvoice.Text.Trim = "" Then
      Exit Sub
    End If
    Try
      sqlconn.Open()
      Dim cmd As SqlCommand = sqlconn.CreateCommand
      cmd.CommandText = " SELECT * FROM LORROZA_FACTORY.DBO.CS_MOTHER_COIL WHERE CONTRACT_NO = @INVOICE_NO " & _
        "   UNION  SELECT * FROM LORROZA_FACTORY_BOI.DBO.CS_MOTHER_COIL WHERE CONTRACT_NO = @INVOICE_NO  "
      cmd.Parameters.AddWithValue("@INVOICE_NO", TbxInvoice.Text)
      Dim dr As SqlDataReader = cmd.ExecuteReader
      If dr.Read Then
        ' This method's reader is still open on sqlconn at this point, which is why
        ' LoadBooKPoDetail restarts the connection before querying.
        LoadBooKPoDetail(TbxPONo.Text.Trim, TbxInvoice.Text)
      Else
        MsgBox("This [Invoice No.] not Found.")
        TbxInvoice.Focus()
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  ''' <summary>
  ''' Looks up the booking number and copies its rate and currency into TbxExcRate and TbxType. A
  ''' currency mismatch only warns and leaves the fetched values in place, so ValidatedSave later
  ''' blocks the save. An unknown number clears the book number and rate.
  ''' </summary>
  Private Sub TbxBookNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxBookNo.Leave
    If TbxBookNo.Text.Trim = "" Then
      Exit Sub
    End If
    Try
      sqlconn.Open()
      Dim cmd As SqlCommand = sqlconn.CreateCommand
      cmd.CommandText = " SELECT * FROM LORROZA_FACTORY.DBO.CS_BOOKING_NO WHERE BOOK_NO = @BOOK_NO "
      cmd.Parameters.AddWithValue("@BOOK_NO", TbxBookNo.Text)
      Dim dr As SqlDataReader = cmd.ExecuteReader
      If dr.Read Then
        TbxExcRate.Text = dr("BOOK_RATE").ToString
        TbxType.Text = dr("CURRENCY_TYPE").ToString
        If CboType.Text <> dr("CURRENCY_TYPE").ToString Then
          MsgBox("CURRENCY TYPE NOT MATCH.")
          Exit Sub
        End If
      Else
        MsgBox("This [BOOK NO.] not Found.")
        TbxExcRate.Text = ""
        TbxBookNo.Text = ""
        Exit Sub
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  ''' <summary>
  ''' Cancels the booking for the PO, invoice and book number using the same transaction pattern as
  ''' save. On success it clears the form and returns focus to the PO box.
  ''' </summary>
  Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
    If Validateddel() = False Then
      Exit Sub
    End If
    Try
      sqlconn.Open()
      Dim dbtr As SqlTransaction = sqlconn.BeginTransaction
      Dim cmd As SqlCommand = sqlconn.CreateCommand
      cmd.Connection = sqlconn
      cmd.Transaction = dbtr
      cmd.CommandType = CommandType.StoredProcedure
      cmd.CommandText = "[CS_BOOK_INV_CANCEL]"
      cmd.Parameters.AddWithValue("@p_BOOK_PO", TbxPONo.Text.Trim)
      cmd.Parameters.AddWithValue("@p_book_inv", TbxInvoice.Text.Trim)
      cmd.Parameters.AddWithValue("@p_book_no", TbxBookNo.Text.Trim)
      cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
      cmd.ExecuteNonQuery()
      dbtr.Commit()
      MsgBox("Data Save Completed.")
      ClearControl()
      TbxPONo.Focus()
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub
End Class
