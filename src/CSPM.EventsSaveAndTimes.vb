' Runs a cutting-planning entry form backed by SQL Server. The user enters an order sheet number,
' which is checked against the order sheet tables in two databases. Leaving the job number box
' then loads job, planning and weight details and totals the weights. Start and finish time boxes
' recompute their durations when the user leaves them, then recompute the group totals and the
' actual time. Save sends every field to the CS_PLANNING_SAVE stored procedure inside a
' transaction, and Cancel calls CS_PLANNING_MANAGE_CANCEL for the same order sheet and job. The
' handlers share the form's sqlconn, opening it themselves and closing it in Finally, while the
' weight lookup lets the data adapter open it.
Imports System.Data.SqlClient
Imports FenvoRix.DateFunction
Imports FenvoRix.Configuration

Partial Public Class CSPM
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Local Function"

    ''' <summary>
    ''' Fills the defect, scrap and coil weight boxes for one order sheet and job with four queries
    ''' run one after another through the same adapter and DataSet1. An order sheet number starting
    ''' with "OS" is queried in the connection's own database, and any other number in the second
    ''' database named in the queries. The adapter opens sqlconn itself when it is closed and closes
    ''' it again, so callers need not open it. Any error, including an order sheet number shorter
    ''' than two characters for Substring, is shown in a message box and leaves the later boxes as
    ''' they were.
    ''' </summary>
    Private Sub LoadCuttingDefectDetail(ByVal OrderSheetNo As String, _
                                            ByVal JobNo As String)
        Dim da As New SqlDataAdapter
        Try
            ' Each query gets a fresh command, so parameters added for the earlier query do not
            ' carry over into the next one.
            da.SelectCommand = sqlconn.CreateCommand
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                da.SelectCommand.CommandText = " select sum(IN_WT) WT  from CS_FINISH_GOODS  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE = '01C3'"
            Else
                da.SelectCommand.CommandText = " select sum(IN_WT) WT  from lorroza_factory_boi.dbo.CS_FINISH_GOODS  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE = '01C3'"
            End If
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            ' DataSet1 is cleared before every fill so the row read below comes from this query
            ' and not from an earlier one.
            DataSet1.Clear()
            da.Fill(DataSet1)
            ' SUM always returns one row. When nothing matches, the value is DBNull, whose
            ' ToString is an empty string, so the box shows "0" instead of staying blank.
            If Not DataSet1.Tables(1).Rows(0).Item("wt").ToString() = "" Then
                TbxDefectWeight.Text = DataSet1.Tables(1).Rows(0).Item("wt").ToString()
            Else
                TbxDefectWeight.Text = "0"
            End If

            da.SelectCommand = sqlconn.CreateCommand
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                da.SelectCommand.CommandText = " select sum(IN_WT) WT  from CS_FINISH_GOODS  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE <> '01C3'"
            Else
                da.SelectCommand.CommandText = " select sum(IN_WT) WT  from lorroza_factory_boi.dbo.CS_FINISH_GOODS  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO and WH_CODE <> '01C3'"
            End If
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataSet1.Clear()
            da.Fill(DataSet1)
            da.SelectCommand = sqlconn.CreateCommand
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                ' UNION ALL keeps duplicate rows, so a scrap and a return pack with the same IN_WT
                ' are both summed.
                da.SelectCommand.CommandText = " SELECT SUM(IN_WT) WT FROM  (SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = @SCR  UNION ALL  SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = @RTN) A "
            Else
                da.SelectCommand.CommandText = " SELECT SUM(IN_WT) WT FROM  (SELECT IN_WT FROM lorroza_factory_boi.dbo.CS_FINISH_GOODS WHERE PACK_NO =  @SCR  UNION ALL  SELECT IN_WT FROM lorroza_factory_boi.dbo.CS_FINISH_GOODS WHERE PACK_NO = @RTN) A "
            End If
            ' Pack numbers are built by dropping the first two characters of the order sheet
            ' number, adding a prefix and appending the job. For example, order sheet "OS1234"
            ' with job "5" gives "SCR1234-5" and "RTN1234-5", and the scrap box shows the combined
            ' IN_WT of both packs.
            da.SelectCommand.Parameters.AddWithValue("@SCR", "SCR" & OrderSheetNo.Remove(0, 2) & "-" & JobNo)
            da.SelectCommand.Parameters.AddWithValue("@RTN", "RTN" & OrderSheetNo.Remove(0, 2) & "-" & JobNo)
            DataSet1.Clear()
            da.Fill(DataSet1)
            If Not DataSet1.Tables(1).Rows(0).Item("wt").ToString() = "" Then
                tbxScrapWeight.Text = DataSet1.Tables(1).Rows(0).Item("wt").ToString()
            Else
                tbxScrapWeight.Text = "0"
            End If
            ' BEFORE_WT is read as a plain column rather than a sum. If no order sheet row
            ' matches, Rows(0) throws, the Catch shows the message, and TbxCoilWt is left as it
            ' was.
            da.SelectCommand = sqlconn.CreateCommand
            If OrderSheetNo.Substring(0, 2) = "OS" Then
                da.SelectCommand.CommandText = " SELECT BEFORE_WT WT FROM  CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
            Else
                da.SelectCommand.CommandText = " SELECT  BEFORE_WT WT FROM   lorroza_factory_boi.dbo.CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
            End If
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataSet1.Clear()
            da.Fill(DataSet1)
            If Not DataSet1.Tables(1).Rows(0).Item("wt").ToString() = "" Then
                TbxCoilWt.Text = DataSet1.Tables(1).Rows(0).Item("wt").ToString()
            Else
                TbxCoilWt.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Form Event"

    ''' <summary>
    ''' Turns the main menu's NavCSPM item back on when this form closes.
    ''' </summary>
    Private Sub CSPM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPM.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the connection string once for the whole form, then fills the cutting machine list
    ''' with every MC_CODE whose CANCEL_FLAG is NULL. The Finally closes sqlconn even when the query
    ''' fails, so later handlers can open it again.
    ''' </summary>
    Private Sub CSPM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Try
            sqlconn.Open()
            Dim scomd As SqlCommand
            scomd = sqlconn.CreateCommand
            scomd.CommandText = "select MC_CODE from CS_MACHINE_CODE where CANCEL_FLAG is NULL "
            Dim sdr As SqlDataReader = scomd.ExecuteReader()
            ' Items are cleared before reading so the list holds only codes from this load.
            CboCutMachine.Properties.Items.Clear()
            Do While sdr.Read
                CboCutMachine.Properties.Items.Add(sdr("MC_CODE").ToString())
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region

#Region "OrderSheetNo and JobNo and Button Event"

    ''' <summary>
    ''' Resets the job list and the dependent fields whenever the order sheet box loses focus, then
    ''' confirms that the number exists before building the job list. A blank entry is set to an
    ''' empty string and stops here, leaving the form cleared.
    ''' </summary>
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ClearControl()
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        ' Trim makes an entry of only spaces count as blank.
        If Me.TbxOrderSheetNo.Text.Trim = "" Then
            Me.TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        'ckeck if it's in database or not
        ' if it's in database: load a action
        ' if don't found  in database: warning user 
        Dim found As Boolean = False
        ' found is set only after a row is read without an exception, so a failed or empty lookup
        ' never builds a job list.
        Try
            sqlconn.Open()
            Dim scmd As SqlCommand = sqlconn.CreateCommand
            ' UNION merges matches from both databases and drops duplicates, so a number present
            ' in both reads as one row. Only order sheets with a NULL CANCEL_FLAG count.
            scmd.CommandText = " select ORDER_SHEET_NO from lorroza_factory.dbo.CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                " union  select ORDER_SHEET_NO from lorroza_factory_boi.dbo.CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO  "
            scmd.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            Dim sdr As SqlDataReader = scmd.ExecuteReader
            If sdr.Read Then
                ' The box is overwritten with the stored value, so the value the database returns
                ' is what the job lookup, the loaders and the save use afterwards.
                Me.TbxOrderSheetNo.Text = sdr("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                Me.TbxOrderSheetNo.Focus()
                ' Exit Sub inside Try still runs Finally, so the connection is closed and found
                ' stays False.
                Exit Sub
            End If
            found = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' GenJobNoList is called after Finally has closed sqlconn, and only when the lookup
        ' succeeded.
        If found Then
            GenJobNoList(Me.TbxOrderSheetNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Loads the job's details when the job box loses focus. ClearControl runs first, so a blank
    ''' job leaves the form cleared. LoadCuttingDefectDetail must run before the sums below because
    ''' it fills TbxDefectWeight and tbxScrapWeight, which they read, and it sets each box to "0"
    ''' when nothing is found.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearControl()
        If CboJobNo.Text = "" Then
            Exit Sub
        End If
        LoadJobOrderDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)
        LoadPlannningDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)
        LoadCuttingDefectDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)
        ' Total weight is the sum of three boxes: a weight of 1000, a defect of 20 and scrap of 5
        ' give 1025. Convert.ToDecimal throws on text that is blank or not a number.
        TbxTotalWeight.Text = Convert.ToDecimal(TbxWeight.Text) + Convert.ToDecimal(TbxDefectWeight.Text) + Convert.ToDecimal(tbxScrapWeight.Text)
        ' twt adds only the defect weight to wt and leaves scrap out, so with wt at 1000 and a
        ' defect of 20, twt is 1020.
        twt = wt + Convert.ToDecimal(TbxDefectWeight.Text)
    End Sub

    ''' <summary>
    ''' Returns the form to its starting state. Cancel is disabled again, since only a completed
    ''' save turns it on.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Me.TbxOrderSheetNo.Text = ""
        Me.CboJobNo.Text = ""
        Me.CboJobNo.Properties.Items.Clear()

        Me.TbxOrderSheetNo.Focus()
        BtnCancel.Enabled = False
        ClearControl()
    End Sub

#End Region

#Region "Save/Cancel"

    ''' <summary>
    ''' Saves the current order sheet and job through the CS_PLANNING_SAVE stored procedure, but
    ''' only after RowValidated approves the form. The text boxes are sent trimmed and as strings,
    ''' so the procedure receives the durations exactly as they are displayed.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not RowValidated() Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim scmd1 As SqlCommand
            Dim sqltrans As SqlTransaction
            ' The call runs inside a transaction. If ExecuteNonQuery throws, Commit is skipped and
            ' closing the connection in Finally rolls the open transaction back.
            sqltrans = sqlconn.BeginTransaction()
            scmd1 = sqlconn.CreateCommand
            scmd1.Connection = sqlconn
            scmd1.Transaction = sqltrans
            scmd1.CommandType = CommandType.StoredProcedure
            scmd1.CommandText = "[CS_PLANNING_SAVE]"
            ' @P_MINUTE carries the actual time converted by ConvertMinute, while @P_ACTUAL_TIME
            ' below sends the same box unconverted.
            scmd1.Parameters.AddWithValue("@P_MINUTE", ConvertMinute(TbxActualTime.Text.Trim))
            scmd1.Parameters.AddWithValue("@P_ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_JOB_NO", Me.CboJobNo.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_MC_CODE", Me.CboCutMachine.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_TYPE", Me.CbbType.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_ALLOY", Me.TbxAlloy.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SHIFT", Me.CbbShift.Text.Trim)
            ' An empty slit date is sent as DBNull, and any other value is converted by
            ' ThDate2DBDate.
            scmd1.Parameters.AddWithValue("@P_SLIT_DATE", IIf(Me.TbxSlitDate.Text.Trim = "", Convert.DBNull.Value, ThDate2DBDate(Me.TbxSlitDate.Text.Trim)))
            scmd1.Parameters.AddWithValue("@P_TARGET_TIME", Me.TbxTargetTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_CUST_CODE", Me.TbxCustCode.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_COIL_NO", Me.TbxCoilNo.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_WEIGHT", Me.TbxWeight.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_ACTUAL_TIME", Me.TbxActualTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_RUNNING1", Me.TbxRS1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_RUNNING1", Me.TbxRF1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_RUNNING_TIME", Me.TbxRunningTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING_TIME", Me.TbxSettingTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING1", Me.TbxSetting1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING2", Me.TbxSetting2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING3", Me.TbxSetting3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING4", Me.TbxSetting4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_SETTING5", Me.TbxSetting5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_SETTING1", Me.TbxSS1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_SETTING2", Me.TbxSS2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_SETTING3", Me.TbxSS3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_SETTING4", Me.TbxSS4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_SETTING5", Me.TbxSS5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_SETTING1", Me.TbxSF1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_SETTING2", Me.TbxSF2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_SETTING3", Me.TbxSF3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_SETTING4", Me.TbxSF4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_SETTING5", Me.TbxSF5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN_TIME", Me.TbxBreakDownTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN1", Me.TbxBreakDown1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN2", Me.TbxBreakDown2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN3", Me.TbxBreakDown3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN4", Me.TbxBreakDown4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN5", Me.TbxBreakDown5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN6", Me.TbxBreakDown6.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN7", Me.TbxBreakDown7.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN8", Me.TbxBreakDown8.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_BREAKDOWN9", Me.TbxBreakDown9.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN1", Me.TbxBS1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN2", Me.TbxBS2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN3", Me.TbxBS3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN4", Me.TbxBS4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN5", Me.TbxBS5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN6", Me.TbxBS6.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN7", Me.TbxBS7.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN8", Me.TbxBS8.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_BREAKDOWN9", Me.TbxBS9.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN1", Me.TbxBF1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN2", Me.TbxBF2.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN3", Me.TbxBF3.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN4", Me.TbxBF4.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN5", Me.TbxBF5.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN6", Me.TbxBF6.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN7", Me.TbxBF7.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN8", Me.TbxBF8.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_BREAKDOWN9", Me.TbxBF9.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_REMARK", Me.TbxRemark.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_START_PACKING1", Me.TbxPS1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_FINISH_PACKING1", Me.TbxPF1.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_PACKING_TIME", Me.TbxPackingTime.Text.Trim)
            scmd1.Parameters.AddWithValue("@P_OTHER_REASON", Me.TbxOther.Text.Trim)
            ' A blank TbxUser is sent as "0" rather than as an empty string.
            scmd1.Parameters.AddWithValue("@P_NUSER", IIf(Me.TbxUser.Text.Trim = "", "0", Me.TbxUser.Text.Trim))

            ' @P_USER_ID comes from LoginUser rather than from a box on the form.
            scmd1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            scmd1.ExecuteNonQuery()

            sqltrans.Commit()
            MsgBox("Data Save Completed.")
            ' Cancel becomes available only after a save completes. The form keeps its values, so
            ' the saved record can be cancelled straight away.
            BtnCancel.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, calls CS_PLANNING_MANAGE_CANCEL for the order sheet and job in the
    ''' boxes, without a transaction. On success the form is cleared and focus returns to the order
    ''' sheet box. On error only the message is shown and the values stay.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim scmd As SqlCommand
                scmd = sqlconn.CreateCommand
                scmd.CommandType = CommandType.StoredProcedure
                scmd.CommandText = "[CS_PLANNING_MANAGE_CANCEL]"
                scmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
                scmd.Parameters.AddWithValue("@p_JOB_NO", Me.CboJobNo.Text.Trim)
                scmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                scmd.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ClearControl()
                Me.TbxOrderSheetNo.Text = ""
                Me.CboJobNo.Text = ""
                Me.CboJobNo.Properties.Items.Clear()
                Me.TbxOrderSheetNo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

#End Region

#Region "Time"

    ''' <summary>
    ''' Only the actual time is recomputed here, because the running time box is itself the value
    ''' being left.
    ''' </summary>
    Private Sub TbxRunningTime_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRunningTime.Leave
        calActualTime()
    End Sub

    ''' <summary>
    ''' Leaving either the start or the finish box of a setting pair recomputes that pair's duration
    ''' with calTime(start, finish), so editing either end updates it. The duration is written
    ''' before calSettingTime and calActualTime run, so they see the new value if they read it. The
    ''' other four setting pairs below follow the same pattern.
    ''' </summary>
    Private Sub TextEdit5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSS1.Leave
        TbxSetting1.Text = calTime(TbxSS1.Text, TbxSF1.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit10_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSF1.Leave
        TbxSetting1.Text = calTime(TbxSS1.Text, TbxSF1.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSS2.Leave
        TbxSetting2.Text = calTime(TbxSS2.Text, TbxSF2.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSF2.Leave
        TbxSetting2.Text = calTime(TbxSS2.Text, TbxSF2.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSS3.Leave
        TbxSetting3.Text = calTime(TbxSS3.Text, TbxSF3.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSF3.Leave
        TbxSetting3.Text = calTime(TbxSS3.Text, TbxSF3.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSS4.Leave
        TbxSetting4.Text = calTime(TbxSS4.Text, TbxSF4.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSF4.Leave
        TbxSetting4.Text = calTime(TbxSS4.Text, TbxSF4.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSS5.Leave
        TbxSetting5.Text = calTime(TbxSS5.Text, TbxSF5.Text)
        calSettingTime()
        calActualTime()
    End Sub

    Private Sub TextEdit6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSF5.Leave
        TbxSetting5.Text = calTime(TbxSS5.Text, TbxSF5.Text)
        calSettingTime()
        calActualTime()
    End Sub

    ''' <summary>
    ''' Breakdown pairs 1 to 9 mirror the setting pairs: the pair's duration is written first, then
    ''' calBreakDownTime runs, then calActualTime.
    ''' </summary>
    Private Sub TextEdit20_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS1.Leave
        TbxBreakDown1.Text = calTime(TbxBS1.Text, TbxBF1.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit15_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF1.Leave
        TbxBreakDown1.Text = calTime(TbxBS1.Text, TbxBF1.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit19_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS2.Leave
        TbxBreakDown2.Text = calTime(TbxBS2.Text, TbxBF2.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit14_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF2.Leave
        TbxBreakDown2.Text = calTime(TbxBS2.Text, TbxBF2.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit18_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS3.Leave
        TbxBreakDown3.Text = calTime(TbxBS3.Text, TbxBF3.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit13_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF3.Leave
        TbxBreakDown3.Text = calTime(TbxBS3.Text, TbxBF3.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit17_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS4.Leave
        TbxBreakDown4.Text = calTime(TbxBS4.Text, TbxBF4.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit12_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF4.Leave
        TbxBreakDown4.Text = calTime(TbxBS4.Text, TbxBF4.Text)
        calBreakDownTime()
        calActualTime()

    End Sub

    Private Sub TextEdit16_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS5.Leave
        TbxBreakDown5.Text = calTime(TbxBS5.Text, TbxBF5.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit11_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF5.Leave
        TbxBreakDown5.Text = calTime(TbxBS5.Text, TbxBF5.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit28_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS6.Leave
        TbxBreakDown6.Text = calTime(TbxBS6.Text, TbxBF6.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit24_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF6.Leave
        TbxBreakDown6.Text = calTime(TbxBS6.Text, TbxBF6.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit27_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS7.Leave

        TbxBreakDown7.Text = calTime(TbxBS7.Text, TbxBF7.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit23_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF7.Leave
        TbxBreakDown7.Text = calTime(TbxBS7.Text, TbxBF7.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit26_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS8.Leave
        TbxBreakDown8.Text = calTime(TbxBS8.Text, TbxBF8.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit22_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF8.Leave
        TbxBreakDown8.Text = calTime(TbxBS8.Text, TbxBF8.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit25_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBS9.Leave
        TbxBreakDown9.Text = calTime(TbxBS9.Text, TbxBF9.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    Private Sub TextEdit21_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBF9.Leave
        TbxBreakDown9.Text = calTime(TbxBS9.Text, TbxBF9.Text)
        calBreakDownTime()
        calActualTime()
    End Sub

    ''' <summary>
    ''' The running time has a single start and finish pair, so its duration goes straight into
    ''' TbxRunningTime, with no group total step before calActualTime.
    ''' </summary>
    Private Sub TbxRF1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRF1.Leave
        TbxRunningTime.Text = calTime(TbxRS1.Text, TbxRF1.Text)
        calActualTime()
    End Sub

    Private Sub TbxRS1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRS1.Leave
        TbxRunningTime.Text = calTime(TbxRS1.Text, TbxRF1.Text)
        calActualTime()
    End Sub

    ''' <summary>
    ''' Packing works like running: one pair is written to TbxPackingTime, then calActualTime runs.
    ''' The start and finish handlers do the same work, so either order of entry gives the same
    ''' result.
    ''' </summary>
    Private Sub TbxPS1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPS1.Leave
        TbxPackingTime.Text = calTime(TbxPS1.Text, TbxPF1.Text)
        calActualTime()
    End Sub

    Private Sub TbxPF1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPF1.Leave
        TbxPackingTime.Text = calTime(TbxPS1.Text, TbxPF1.Text)
        calActualTime()
    End Sub

#End Region


End Class
