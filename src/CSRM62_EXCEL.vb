' Lets the user pick a date range and two radio options, loads the matching rows from a stored
' procedure into DataTable1 for the grid, and exports the grid to an Excel file. The connection
' string is set on load, so a search needs the form loaded first. Clear resets both dates to today
' and empties the results. Closing the form re-enables the MainMenu1.NavCSRM62 menu entry.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class CSRM62_EXCEL

#Region "Field"
    Dim sqlconn As New SqlConnection
#End Region

#Region "Method"
    Private Sub CSRM62_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu item so the form can be opened again.
        MainMenu1.NavCSRM62.Enabled = True
    End Sub

    Private Sub CSRM62_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

#End Region

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Checks only that both dates are non-empty. Any exception from ThDate2DBDate or the query
        ' is caught below and shown in a message box.
        If (TbxBDATE.Text <> "" And TbxEDATE.Text <> "") Then
            ' Clearing first keeps a new search from adding to the earlier rows.
            DataSet1.Clear()
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "[CSRM62_EXCEL_SELECT]"
                da.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDATE.Text.Trim))
                da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDATE.Text.Trim))
                da.SelectCommand.Parameters.AddWithValue("@BOI", RdoBOI.EditValue)
                da.SelectCommand.Parameters.AddWithValue("@NECCESSARY", RdoNeccessalry.EditValue)
                ' Fill opens the connection itself when it is closed and closes it again
                ' afterwards.
                da.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please input Date.")
        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Using the en-US culture keeps a Gregorian year whatever the machine's culture is.
        TbxBDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", (New CultureInfo("en-US")))
        TbxEDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", (New CultureInfo("en-US")))
        DataSet1.Clear()
    End Sub

End Class
