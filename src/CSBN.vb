''' <summary>
''' A Windows Forms screen for maintaining records in the CS_BOOKING_NO table, keyed by book number.
''' Leaving the book-number box triggers a lookup that fills the detail fields, while Save and
''' Delete call stored procedures and then repeat the lookup to refresh the screen. Each database
''' method opens the shared sqlconn and closes it in a Finally block, so Load must set the
''' connection string before any of them run. A separate view button fills DataTable1 with the
''' records for a chosen month and year.
''' </summary>
Public Class CSBN
    ''' <summary>
    ''' Resets only the detail fields and hides Delete; the bank and book-number boxes are left
    ''' alone so the lookup key survives, and callers blank them separately when needed.
    ''' </summary>
    Private Sub ClearControl()
        TbxAmount.Text = ""
        TbxBankRate.Text = ""
        TbxMonth.Text = ""
        TbxYear.Text = ""
        BtnDel.Visible = False
    End Sub
    ''' <summary>
    ''' On a match it fills every field, bank and currency included, and shows Delete; on no match
    ''' it clears the details, so the screen stands for a new record under that book number.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd As System.Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand

            cmd.CommandText = " SELECT  * FROM CS_BOOKING_NO WHERE BOOK_NO = @BANK "
            cmd.Parameters.AddWithValue("@BANK ", TbxBookNo.Text.Trim)
            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Only the first returned row is read.
            If rd.Read Then
                TbxBank.Text = rd.Item("BANK").ToString
                TbxAmount.Text = rd.Item("AMOUNT").ToString
                TbxBankRate.Text = rd.Item("BOOK_RATE").ToString
                TbxBookNo.Text = rd.Item("BOOK_NO").ToString
                CboType.Text = rd.Item("CURRENCY_TYPE").ToString
                TbxMonth.Text = rd.Item("MONTH").ToString
                TbxYear.Text = rd.Item("YEAR").ToString
                BtnDel.Visible = True
            Else
                ClearControl()
                BtnDel.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Checks bank, book number and currency in that order, stopping at the first empty one and
    ''' focusing it. Amount, rate, month and year are not checked here.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxBank.Text = "" Then
            MsgBox("Please Fill [BANK NAME] Before Save.")
            TbxBank.Focus()
            Return False
        End If
        If TbxBookNo.Text = "" Then
            MsgBox("Please Fill [BOOK NO.] Before Save.")
            TbxBookNo.Focus()
            Return False
        End If

        If CboType.Text = "" Then
            MsgBox("Please Fill [CURRENCY TYPE] Before Save.")
            CboType.Focus()
            Return False
        End If

        Return True
    End Function
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim cmd As System.Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_BOOKING_SAVE]"

            cmd.Parameters.AddWithValue("@p_BANK", TbxBank.Text.Trim)
            ' A blank optional box is sent as DBNull rather than an empty string; for example an
            ' empty rate box reaches the procedure as NULL. Book number is never blank here
            ' because ValidateSave runs first.
            cmd.Parameters.AddWithValue("@p_BOOK_NO", IIf(TbxBookNo.Text.Trim = "", DBNull.Value, TbxBookNo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_AMOUNT", TbxAmount.Text.Trim)
            cmd.Parameters.AddWithValue("@p_BOOK_RATE", IIf(TbxBankRate.Text.Trim = "", DBNull.Value, TbxBankRate.Text.Trim))
            cmd.Parameters.AddWithValue("@p_CUR_TYPE", IIf(CboType.Text.Trim = "", DBNull.Value, CboType.Text))
            cmd.Parameters.AddWithValue("@p_MONTH", IIf(TbxMonth.Text.Trim = "", DBNull.Value, TbxMonth.Text.Trim))
            cmd.Parameters.AddWithValue("@p_YEAR", IIf(TbxYear.Text.Trim = "", DBNull.Value, TbxYear.Text.Trim))
            ' The logged-in user is passed with every save and delete.
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()

            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by the trimmed book number currently on screen, whether or not a matching row was
    ''' loaded.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd As System.Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_BOOKING_DEL]"
            cmd.Parameters.AddWithValue("@p_BOOK_NO", TbxBookNo.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSBN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry for this screen once it closes.
        My.Forms.MainMenu1.NavCSBN.Enabled = True
    End Sub

    Private Sub CSBN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This must come before InitControlDistinct, which receives sqlconn.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString)
        ' The bank box is set up from the BANK column of CS_BOOKING_NO through the shared
        ' connection.
        TbxBank.InitControlDistinct(sqlconn, "BANK", "CS_BOOKING_NO")
        ClearControl()
    End Sub

    Private Sub TbxBank_KeyChange(ByVal key As String) Handles TbxBank.KeyChange
        ' Changing the bank blanks the book number and details so that fields from the previous
        ' record are not saved under the new bank.
        ClearControl()
        TbxBookNo.Text = ""
        If TbxBank.Text.Trim = "" Then Exit Sub

    End Sub

    Private Sub TbxBank_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxBank.Leave
        ClearControl()
        TbxBookNo.Text = ""
        If TbxBank.Text.Trim = "" Then Exit Sub
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            ' Reloading after the save refreshes the fields from the stored row and shows Delete
            ' once that row exists.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxBank.Text = ""
        TbxBookNo.Text = ""
        TbxBank.Focus()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' If the delete succeeded, the following lookup finds no row and leaves the form
            ' cleared.
            ClearControl()
            LoadDetail()
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        If TbxMonthReport.Text = "" Then
            MsgBox("Please Fill [MONTH] View Report.")
            TbxMonthReport.Focus()
            Exit Sub
        End If
        If TbxYearReport.Text = "" Then
            MsgBox("Please Fill [YEAR] View Report.")

            TbxYearReport.Focus()
            Exit Sub
        End If
        Try
            ' Emptying the dataset first keeps results from one view from piling onto the next.
            DataSet1.Clear()

            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select BOOK_NO,BANK,AMOUNT,BOOK_RATE,MONTH,YEAR from lorroza_factory.dbo.CS_BOOKING_NO where YEAR = @YEAR AND MONTH = @MONTH"
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYearReport.Text)
            da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonthReport.Text)
            ' Fill opens the closed connection itself and closes it again afterwards.
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TbxBookNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBookNo.Leave
        ' Every exit from the book-number box reloads the record, which replaces any unsaved edits
        ' in the detail fields.
        LoadDetail()
    End Sub
End Class
