' Keeps per-month lock flags for a chosen year and runs the inventory book process for a date
' range. Picking a year loads the CS_PROCESS_LOCK rows into twelve month checkboxes and shows who
' changed them last. Saving writes all twelve months back through UNLOCK_SAVE in one transaction.
' The process button runs CS_INVENTORY_BOOK_EXEC for the begin and end dates, then records a lock
' for the end date's month and year in the same transaction. Every database handler opens the
' shared sqlconn and closes it in Finally, so the connection string set on load must come first.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Partial Public Class CSINB
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Calls clearData first, so a month with no row keeps whatever clearData leaves. The query
    ''' turns LOCK_FLAG into 'TRUE' when the column holds any value and 'FALSE' when it is NULL.
    ''' </summary>
    Private Sub getLockData(strYear As String)
        clearData()
        Try
            sqlconn.Open()

            Dim sqlcmd = sqlconn.CreateCommand
            Dim rd As SqlClient.SqlDataReader
            sqlcmd.CommandText = " SELECT YEAR LOCK_YEAR, MONTH LOCK_MONTH, " & _
                    "CASE WHEN LOCK_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END LOCK_FLAG, " & _
                    "USER_ID, UPDATE_TIME " & _
                    " FROM CS_PROCESS_LOCK WHERE YEAR = @YEAR ORDER BY UPDATE_TIME "

            sqlcmd.Parameters.AddWithValue("@YEAR", strYear)
            rd = sqlcmd.ExecuteReader

            Do While rd.Read

                ' Months are matched on the column's text. A value of 3 gives "3" and ticks
                ' chkMAR, while text outside "1" to "12" sets no checkbox.
                Select Case rd("LOCK_MONTH").ToString()
                    ' The 'TRUE' or 'FALSE' string is converted to Boolean on assignment.
                    Case "1" : chkJAN.Checked = rd("LOCK_FLAG")
                    Case "2" : chkFEB.Checked = rd("LOCK_FLAG")
                    Case "3" : chkMAR.Checked = rd("LOCK_FLAG")
                    Case "4" : chkAPR.Checked = rd("LOCK_FLAG")
                    Case "5" : chkMAY.Checked = rd("LOCK_FLAG")
                    Case "6" : chkJUN.Checked = rd("LOCK_FLAG")
                    Case "7" : chkJUL.Checked = rd("LOCK_FLAG")
                    Case "8" : chkAUG.Checked = rd("LOCK_FLAG")
                    Case "9" : chkSEP.Checked = rd("LOCK_FLAG")
                    Case "10" : chkOCT.Checked = rd("LOCK_FLAG")
                    Case "11" : chkNOV.Checked = rd("LOCK_FLAG")
                    Case "12" : chkDEC.Checked = rd("LOCK_FLAG")
                End Select

                ' Each row overwrites these labels, so they hold the last row read, which the query
                ' orders by UPDATE_TIME to be the latest change.
                TbxUpdateUser.Text = rd("USER_ID").ToString()
                ' A NULL UPDATE_TIME makes CDate throw. The message box below shows the error, and
                ' Finally still closes the connection.
                Dim updatedate = CDate(rd("UPDATE_TIME"))
                TbxUpdateTime.Text = updatedate.ToString("dd/MM/yyyy HH:mm:ss")

            Loop

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnProcess_Click(sender As System.Object, e As System.EventArgs) Handles BtnProcess.Click
        ' Both dates are required, and both are checked before any connection is opened.
        If TbxBDate.Text.Trim = "" Then
            MsgBox("Please Fill [Begin Date] before Save.")
            Exit Sub
        End If

        If TbxEDate.Text.Trim = "" Then
            MsgBox("Please Fill [End Date] before Save.")
            Exit Sub
        End If

        Try

            sqlconn.Open()

            ' Both procedure calls share one transaction, so the lock row is committed only if the
            ' book run also succeeds. An exception skips Commit and leaves nothing committed.
            Dim sqltrans = sqlconn.BeginTransaction
            Dim sqlcmd1 = sqlconn.CreateCommand
            sqlcmd1.Connection = sqlconn
            sqlcmd1.Transaction = sqltrans
            sqlcmd1.CommandType = CommandType.StoredProcedure
            ' The timeout is in seconds, so the book run may take up to 100 minutes.
            sqlcmd1.CommandTimeout = 6000
            sqlcmd1.CommandText = "[CS_INVENTORY_BOOK_EXEC]"
            sqlcmd1.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDate.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDate.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@USER_ID", LoginUser)

            sqlcmd1.ExecuteNonQuery()

            Dim sqlcmd2 = sqlconn.CreateCommand
            sqlcmd2.Connection = sqlconn
            sqlcmd2.Transaction = sqltrans
            sqlcmd2.CommandType = CommandType.StoredProcedure
            sqlcmd2.CommandText = "[CS_PROCESS_LOCK_INSERT]"
            ' Month and year are cut from fixed positions of the end date as typed, assuming
            ' dd/MM/yyyy. For "15/03/2024", Substring(3, 2) gives "03" and Substring(6, 4) gives
            ' "2024". Shorter text throws, and the Catch below reports the error.
            sqlcmd2.Parameters.AddWithValue("@p_month", TbxEDate.Text.Trim.Substring(3, 2))
            sqlcmd2.Parameters.AddWithValue("@p_year", TbxEDate.Text.Trim.Substring(6, 4))
            sqlcmd2.Parameters.AddWithValue("@p_user_id", LoginUser)
            sqlcmd2.ExecuteNonQuery()

            sqltrans.Commit()

            MsgBox("Process Complete")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub CSINB_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        MainMenu1.NavCS_INB.Enabled = True
    End Sub

    Private Sub CSINB_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set here, before any database handler can open sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        genYearList()
    End Sub

    Private Sub btnCLEAR_Click(sender As System.Object, e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub

    Private Sub CbxYEAR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CbxYEAR.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and then no query is run.
        If CbxYEAR.SelectedIndex > -1 Then
            getLockData(CbxYEAR.Text)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no year is selected. It writes all twelve months every time, not only the
    ''' changed ones, reusing one command and replacing the month and flag values between runs.
    ''' </summary>
    Private Sub btnSAVE_Click(sender As System.Object, e As System.EventArgs) Handles btnSAVE.Click
        If CbxYEAR.SelectedIndex > -1 Then
            Try

                sqlconn.Open()

                Dim sqltrans As SqlClient.SqlTransaction = sqlconn.BeginTransaction
                Dim sqlcmd1 = sqlconn.CreateCommand
                sqlcmd1.Transaction = sqltrans
                sqlcmd1.CommandType = CommandType.StoredProcedure
                sqlcmd1.CommandText = "UNLOCK_SAVE"
                ' The year is sent as EditValue, while getLockData queries with CbxYEAR.Text.
                sqlcmd1.Parameters.AddWithValue("@LOCK_YEAR", CbxYEAR.EditValue)
                sqlcmd1.Parameters.Add("@LOCK_MONTH", SqlDbType.Int)
                sqlcmd1.Parameters.Add("@LOCK_FLAG", SqlDbType.VarChar)
                sqlcmd1.Parameters.AddWithValue("@USER_ID", LoginUser)

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 1
                ' A checked box stores "*" and an unchecked one stores NULL. This matches
                ' getLockData, which reads any non-NULL flag as TRUE.
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkJAN.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 2
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkFEB.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 3
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkMAR.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 4
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkAPR.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 5
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkMAY.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 6
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkJUN.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 7
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkJUL.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 8
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkAUG.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 9
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkSEP.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 10
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkOCT.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 11
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkNOV.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                sqlcmd1.Parameters("@LOCK_MONTH").Value = 12
                sqlcmd1.Parameters("@LOCK_FLAG").Value = IIf(chkDEC.Checked = True, "*", DBNull.Value)
                sqlcmd1.ExecuteNonQuery()

                ' Commit is reached only after all twelve months succeed. If one fails, none of
                ' the months are committed.
                sqltrans.Commit()

                MsgBox("Save Data Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
