' Loads rows for a date range from the stored procedure CSP36_EXCEL_SELECT into DataTable1, shows
' them in a grid and exports that grid to an Excel file. Load sets the connection string before
' any search can run. Search refills the table, Export writes what the grid currently shows, and
' Clear resets both dates to today and empties the data.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Drawing.Printing
Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Public Class CSP36_EXCEL

#Region "Variables"
    ''' <summary>
    ''' The connection is never opened explicitly; SqlDataAdapter.Fill opens and closes it itself.
    ''' </summary>
    Dim sqlconn As New SqlConnection

#End Region

    Private Sub CSP36_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavCSP36.Enabled = True
    End Sub

    Private Sub CSP36_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(GetSqlConnString())
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxBDATE.Text <> "" And TbxEDATE.Text <> "" Then
            ' Clearing first means a failed query leaves an empty grid rather than the previous
            ' results.
            DataSet1.Clear()
            Try
                Dim sql1 As New SqlDataAdapter
                sql1.SelectCommand = sqlconn.CreateCommand
                sql1.SelectCommand.CommandType = CommandType.StoredProcedure
                sql1.SelectCommand.CommandText = "[CSP36_EXCEL_SELECT]"
                sql1.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
                sql1.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATE.Text.Trim))
                sql1.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please input Date.")
        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' With AutoWidth off, exported columns keep their grid widths instead of being
                ' squeezed to fit a page.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message())
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The fixed en-US culture gives a Gregorian year and "/" separators whatever the machine's
        ' culture is.
        TbxBDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        TbxEDATE.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        DataSet1.Clear()
    End Sub

End Class
