' Loads records for a date range through a stored procedure into DataTable1 and saves the grid to
' an Excel file. Load must run first, because it sets the connection string that btnView_Click
' relies on. The shared connection is opened and closed within each query. Clear resets both date
' boxes to today.
Imports System.Data.SqlClient
Public Class CSRM63_EXCEL

    Dim sqlconn As New SqlConnection

    Private Sub clearControl()
        DataTable1.Clear()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' If either date box is empty, the click does nothing and shows no message.
        If TbxBDATE.Text <> "" And TbxEDATE.Text <> "" Then
            Try

                sqlconn.Open()
                Dim sqlDap As New SqlDataAdapter
                sqlDap.SelectCommand = sqlconn.CreateCommand
                sqlDap.SelectCommand.CommandType = CommandType.StoredProcedure
                ' The timeout is in seconds, so 6000 allows 100 minutes.
                sqlDap.SelectCommand.CommandTimeout = 6000
                sqlDap.SelectCommand.CommandText = "[CSR63_EXCEL_SELECT]"

                sqlDap.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDATE.Text.Trim))
                sqlDap.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDATE.Text.Trim))


                ' Fill adds rows to the existing table, so clearing first stops earlier results
                ' from piling up.
                DataTable1.Clear()
                sqlDap.Fill(DataTable1)

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' This runs even when the query fails, so the shared connection is never left
                ' open.
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub CSRM63_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavCSRM63_Excel.Enabled = True
    End Sub

    Private Sub CSRM63_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
        clearControl()
    End Sub

    Private Sub BtnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToExcel.Click
        If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The en-US culture makes the date use the Gregorian calendar and dd/MM/yyyy on any
        ' machine.
        TbxBDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        TbxEDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        DataSet1.Clear()
    End Sub

End Class
