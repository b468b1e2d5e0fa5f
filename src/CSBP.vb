' A data-entry form that books a purchase order against a booking number and can save or cancel
' that booking. Leaving the PO field clears the screen, fills DataTable1 with the PO's items from
' two databases, and then fills the fields from an existing booking row if one exists. Leaving the
' booking number field looks up its rate and currency. Save and cancel each run one stored
' procedure in a transaction, gated by their validation functions. Every query uses the shared
' sqlconn, whose connection string must be set in Load first; each handler opens it and closes it
' in Finally.
Imports System.Data.SqlClient
Public Class CSBP

    ''' <summary>
    ''' Resets every input to blank except the book date, which gets THDateNow(), and empties every
    ''' table held in DataSet1.
    ''' </summary>
    Private Sub ClearControl()

        TbxPONo.Text = ""
        TbxBookDate.Text = THDateNow()
        TbxPaymentMonth.Text = ""
        TbxPaymentYear.Text = ""
        TbxExcRate.Text = ""
        CboType.Text = ""
        TbxAmount.Text = ""
        Tbxtype.Text = ""
        TbxBookNo.Text = ""
        TbxBookAmount.Text = ""
        DataSet1.Clear()

    End Sub

    ''' <summary>
    ''' Overwrites the given column with a 1-based sequence in current row order; three rows get 1,
    ''' 2, 3 whatever the query returned there.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Cancel needs only the PO number; the booking itself is identified by it in the stored
    ''' procedure.
    ''' </summary>
    Private Function Validateddel() As Boolean

        If TbxPONo.Text.Trim = "" Then
            MsgBox("Please Fill [PO No.] before Delete.")
            TbxPONo.Focus()
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Fields are checked in a fixed order and only the first empty one is reported; only PO, date
    ''' and rate move focus to the offending box.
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
        If TbxExcRate.Text.Trim = "" Then
            MsgBox("Please Fill [EXCHANGE RATE] before Save.")
            TbxExcRate.Focus()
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
        ' Tbxtype holds the currency of the looked-up booking, so a chosen "USD" against a booking
        ' in another currency stops the save; the comparison is case-sensitive.
        If CboType.Text.Trim <> Tbxtype.Text.Trim Then
            MsgBox("Please Check [CURRENCY TYPE] before Save.")
            Return False
        End If

        Return True

    End Function

    Private Sub LoadPODetail(ByVal PoNo As String)

        Try
            ' Cleared first so rows from the previously entered PO are not kept alongside the new
            ' ones.
            DataSet1.Clear()
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The same PO is read from both databases and merged; UNION drops rows identical in
            ' both. The one @PO_NO parameter serves both halves.
            da.SelectCommand.CommandText _
            = " select MILL MILL_NO, SPEC, MAT_CODE, SIZE, PO_QTY QTY, PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE from lorroza_factory.dbo.CS_PO_ITEM where PO_NO = @PO_NO " & _
            " union " & _
            " select MILL MILL_NO, SPEC, MAT_CODE, SIZE, PO_QTY QTY, PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE from lorroza_factory_boi.dbo.CS_PO_ITEM where PO_NO = @PO_NO "

            da.SelectCommand.Parameters.AddWithValue("@PO_NO", PoNo)
            ' Fill opens and closes sqlconn itself when it is closed, so no explicit Open is
            ' needed here.
            da.Fill(DataTable1)
            RearrangeItem(DataTable1, "ITEM")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads only the first matching booking row. The inner join to CS_BOOKING_NO means a booking
    ''' whose BOOK_NO has no row there is treated as not found and the fields stay blank.
    ''' </summary>
    Private Sub LoadBooKPoDetail(ByVal PoNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' BOOK_DATE is converted with style 103 (dd/mm/yyyy) so it can be shown as text.
            sqlcmd.CommandText = " SELECT P.BOOK_ID, P.BOOK_PO, convert(varchar(30),P.BOOK_DATE,103) [BOOK_DATE], P.PAYMENT_MONTH, P.PAYMENT_YEAR, P.CURRENCY_TYPE, P.EXC_RATE, P.AMOUNT, " & _
            " P.BOOK_AMOUNT,P.BOOK_NO ,B.BOOK_RATE FROM CS_BOOK_PO P,CS_BOOKING_NO B where P.BOOK_PO = @PO_NO AND P.BOOK_NO = B.BOOK_NO"
            sqlcmd.Parameters.AddWithValue("@PO_NO", PoNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxPONo.Text = dr("BOOK_PO").ToString
                TbxBookDate.Text = dr("BOOK_DATE").ToString
                ' The rate shown comes from the booking number table, not from the EXC_RATE stored
                ' on the booking.
                TbxExcRate.Text = dr("BOOK_RATE").ToString
                TbxPaymentMonth.Text = dr("PAYMENT_MONTH").ToString
                TbxPaymentYear.Text = dr("PAYMENT_YEAR").ToString
                TbxAmount.Text = dr("AMOUNT").ToString
                Tbxtype.Text = dr("CURRENCY_TYPE").ToString
                TbxBookAmount.Text = dr("BOOK_AMOUNT").ToString
                CboType.Text = dr("CURRENCY_TYPE").ToString
                TbxBookNo.Text = dr("BOOK_NO").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Any change of focus away from the PO box discards unsaved edits and reloads from the
    ''' database.
    ''' </summary>
    Private Sub TbxPONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
        TbxBookDate.Text = THDateNow()
        TbxPaymentMonth.Text = ""
        TbxPaymentYear.Text = ""
        TbxExcRate.Text = ""
        CboType.Text = ""
        TbxAmount.Text = ""

        TbxBookNo.Text = ""
        Tbxtype.Text = ""
        TbxBookAmount.Text = ""
        DataSet1.Clear()

        ' Checked untrimmed, so whitespace-only text still reaches the loads, which receive the
        ' trimmed value.
        If TbxPONo.Text = "" Then Exit Sub

        ' Items load before the booking; LoadPODetail clears DataSet1 again, which is harmless
        ' after the clear above.
        LoadPODetail(TbxPONo.Text.Trim)
        LoadBooKPoDetail(TbxPONo.Text.Trim)
    End Sub

    Private Sub CSBP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry that opened this form.
        My.Forms.MainMenu1.NavCSBP.Enabled = True
    End Sub

    Private Sub CSBP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before any handler touches sqlconn.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Try
                Dim TBP As Decimal = 0D
                ' Default booking amount is 90% of the amount, e.g. 1000 gives 900. Non-numeric
                ' text makes CDec throw before the connection is opened.
                TBP = CDec(TbxAmount.Text) * 90 / 100
                sqlconn.Open()

                ' If the procedure throws, Commit is skipped and closing the connection in Finally
                ' rolls back the pending transaction.
                Dim stx As SqlTransaction = sqlconn.BeginTransaction
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = stx
                sqlcmd.CommandType = CommandType.StoredProcedure

                sqlcmd.CommandText = "[CS_BOOK_PO_SAVE]"

                sqlcmd.Parameters.AddWithValue("@p_BOOK_PO", TbxPONo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_book_date", ThDate2DBDate(TbxBookDate.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_payment_month", TbxPaymentMonth.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_payment_year", TbxPaymentYear.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_cur_type", CboType.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_exc_rate", TbxExcRate.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_amount", TbxAmount.Text.Trim)
                ' The computed 90% is used only when no booking amount is shown; otherwise the
                ' shown text is sent unchanged.
                sqlcmd.Parameters.AddWithValue("@p_book_amount", If(TbxBookAmount.Text.Trim = "", CObj(TBP), TbxBookAmount.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_book_no", TbxBookNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                sqlcmd.ExecuteNonQuery()

                stx.Commit()
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPONo.Focus()
    End Sub

    ''' <summary>
    ''' Looks up the entered booking number to fill the rate and the currency that ValidatedSave
    ''' compares against.
    ''' </summary>
    Private Sub TbxBookNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxBookNo.Leave
        If TbxBookNo.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT * FROM LORROZA_FACTORY.DBO.CS_BOOKING_NO WHERE BOOK_NO = @BOOK_NO "
            sqlcmd.Parameters.AddWithValue("@BOOK_NO", TbxBookNo.Text)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxExcRate.Text = dr("book_rate").ToString
                ' Set before the mismatch check, so a mismatch is still recorded and later blocks
                ' the save.
                Tbxtype.Text = dr("CURRENCY_TYPE").ToString
                If CboType.Text <> dr("CURRENCY_TYPE").ToString Then
                    MsgBox("CURRENCY TYPE NOT MATCH.")
                    ' Exit Sub inside Try still runs Finally, so the connection is closed.
                    Exit Sub
                End If
            Else
                ' Not found clears the number and rate but leaves Tbxtype from any earlier lookup.
                MsgBox("This [BOOK NO.] not Found.")
                TbxBookNo.Text = ""
                TbxExcRate.Text = ""
                ' Finally closes again; Close on an already closed SqlConnection does nothing.
                sqlconn.Close()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' On success the form is cleared so the cancelled booking is no longer shown.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If Validateddel() Then
            Try
                sqlconn.Open()

                Dim stx As SqlTransaction = sqlconn.BeginTransaction
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = stx
                sqlcmd.CommandType = CommandType.StoredProcedure

                sqlcmd.CommandText = "[CS_BOOK_PO_CANCEL]"

                sqlcmd.Parameters.AddWithValue("@p_BOOK_PO", TbxPONo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                sqlcmd.ExecuteNonQuery()

                stx.Commit()
                MsgBox("Data Cancel Completed.")
                ClearControl()
                TbxPONo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

End Class
