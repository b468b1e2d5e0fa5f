' Windows form that loads rows for an entered date range from the EX010_SELECT stored procedure
' into DataTable1, which GridView1 shows, and can export that grid to an XLS file. The connection
' string is set once on load, and each View click opens the shared connection, fills the table,
' then closes it. Clearing empties both date boxes and the table.
Imports FenvoRix.Configuration
Imports System.Data.SqlClient
Imports FenvoRix.DateFunction
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid


Public Class EX010
    ''' <summary>
    ''' Shared by every View click; its connection string is only assigned in Load.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub clearControl()
        tbxBDate.Text = ""
        TbxEDate.Text = ""
        DataTable1.Clear()
    End Sub

    Private Sub EX010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavEX010.Enabled = True
    End Sub

    Private Sub EX010_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()

        clearControl()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Only emptiness is checked here; ThDate2DBDate runs inside the Try, so a failed
        ' conversion is shown by the MsgBox there.
        If tbxBDate.Text = "" Then
            MsgBox("Please input [begin date]")
            tbxBDate.Focus()
            Exit Sub
        End If
        If TbxEDate.Text = "" Then
            MsgBox("Please input [end date]")
            TbxEDate.Focus()
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sda As New SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand()
            sda.SelectCommand.CommandType = CommandType.StoredProcedure
            ' The timeout is in seconds, so 6000 allows 100 minutes.
            sda.SelectCommand.CommandTimeout = 6000
            sda.SelectCommand.CommandText = "[EX010_SELECT]"
            sda.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(tbxBDate.Text.Trim))
            sda.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDate.Text.Trim))
            ' Cleared first so rows from the previous range do not remain alongside the new
            ' result.
            DataTable1.Clear()
            sda.Fill(DataTable1)

            GridView1.ExpandAllGroups()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally, even after an error, lets the next click call Open again without
            ' failing on an already open connection.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToExcel.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.GridView1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        clearControl()
    End Sub
End Class
