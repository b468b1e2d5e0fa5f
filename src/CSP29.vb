Imports System.Data.SqlClient

''' <summary>
''' Average scrap of the cutting jobs whose actual cut date falls in a period, one row per machine:
''' jobs, used weight, actual scrap, average scrap per job and scrap as a percentage of the used
''' weight. Laid out like CSR086 (period, VIEW, EXCEL).
''' </summary>
Public Class CSP29

    ''' <summary>
    ''' Closing the form sets MainMenu1's NavCSP29 entry back to enabled.
    ''' </summary>
    Private Sub CSP29_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP29.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set on load, before any query runs. Both date boxes start empty, so
    ''' View refuses to run until both dates are typed.
    ''' </summary>
    Private Sub CSP29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxFromDate.Text = ""
        TbxToDate.Text = ""
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Only blankness is checked here. The text is converted later by ThDate2DBDate inside the
        ' Try, so any error from that conversion is shown by the Catch.
        If TbxFromDate.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT FROM DATE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxFromDate.Focus()
            Exit Sub
        End If
        If TbxToDate.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT TO DATE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxToDate.Focus()
            Exit Sub
        End If
        Try
            Dim da As New SqlDataAdapter
            ' In the query below, COUNT(*) is never zero inside a group, so the average has no
            ' zero divisor. A machine whose use weight sums to 0 reports 0% instead of dividing by
            ' zero. Example: 4 jobs, use weight 2,000 and scrap 50 give an average of 12.5 per job
            ' and 50 × 100 / 2,000 = 2.5%.
            da.SelectCommand = sqlconn.CreateCommand
            ' Only jobs with a cut result (IN_FLAG '*') count. The end date is taken whole by
            ' comparing with the day after it.
            da.SelectCommand.CommandText = " SELECT CO.CUT_MACHINE MC_CODE, COUNT(*) JOB_COUNT " & _
                " , SUM(ISNULL(CO.USE_WT, 0)) USE_WT, SUM(ISNULL(CO.ACTUAL_SCRAP, 0)) SCRAP_WT " & _
                " , CAST(SUM(ISNULL(CO.ACTUAL_SCRAP, 0)) / COUNT(*) AS DECIMAL(18, 4)) AVG_SCRAP_WT " & _
                " , CAST(CASE WHEN SUM(ISNULL(CO.USE_WT, 0)) = 0 THEN 0 ELSE SUM(ISNULL(CO.ACTUAL_SCRAP, 0)) * 100 / SUM(ISNULL(CO.USE_WT, 0)) END AS DECIMAL(18, 4)) SCRAP_PERCENT " & _
                " FROM CS_CUTTING_ORDER CO " & _
                " WHERE CO.CANCEL_FLAG IS NULL AND CO.IN_FLAG = '*' " & _
                " AND CO.ACTUAL_CUT_DATE >= @BDATE AND CO.ACTUAL_CUT_DATE < DATEADD(day, 1, @EDATE) " & _
                " GROUP BY CO.CUT_MACHINE ORDER BY CO.CUT_MACHINE "
            da.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
            ' Clearing before Fill stops rows from an earlier View piling up. The columns are
            ' rebuilt from the result, so each caption line below depends on its SQL alias and
            ' must change with it.
            DataTable1.Clear()
            da.Fill(DataTable1)
            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable1)
            GridControl1.DataSource = DataTable1
            GridView1.Columns("MC_CODE").Caption = "Machine"
            GridView1.Columns("JOB_COUNT").Caption = "Jobs"
            GridView1.Columns("USE_WT").Caption = "Use Wt"
            GridView1.Columns("SCRAP_WT").Caption = "Scrap Wt"
            GridView1.Columns("AVG_SCRAP_WT").Caption = "Average Scrap Wt / Job"
            GridView1.Columns("SCRAP_PERCENT").Caption = "Scrap %"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Export writes whatever the grid holds at that moment, even if View was never run. Cancelling
    ''' the dialog does nothing.
    ''' </summary>
    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Dim dlg As New SaveFileDialog
        dlg.Filter = "Excel (*.xls)|*.xls"
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' With AutoWidth off, the columns keep their grid widths in the file and are not
                ' squeezed to a page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(dlg.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
