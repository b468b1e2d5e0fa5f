' Runs a stored procedure for the span between two typed dates and shows the rows in a grid, which
' can be exported to an Excel file. Load must first give the shared connection its string; Search
' refills the data, Export writes the grid, and Clear resets both dates to today.
Imports System.Data.SqlClient
Public Class CSRM60_EXCEL
    Dim sqlconn As New SqlConnection

    Private Sub CSRM60_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSRM60_EXCEL.Enabled = True
    End Sub
    Private Sub CSRM60_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is never opened here; Fill opens and closes it on each search.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Both dates are required; if either box is empty, a prompt is shown and nothing is
        ' queried.
        If TbxBDATE.Text <> "" And TbxEDATE.Text <> "" Then
            DataSet1.Clear()
            Try
                Dim dtAdap As New SqlDataAdapter
                dtAdap.SelectCommand = sqlconn.CreateCommand
                dtAdap.SelectCommand.CommandType = CommandType.StoredProcedure
                dtAdap.SelectCommand.CommandText = "[CSRM60_EXCEL_SELECT]"
                ' Trimmed text goes through ThDate2DBDate, and any failure there is caught below
                ' and shown as a message.
                dtAdap.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
                dtAdap.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATE.Text.Trim))
                dtAdap.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please input Date.")
        End If
    End Sub
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' With AutoWidth off, exported columns keep their widths instead of being fitted
                ' to the page.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Day first, slash separated, the same text form the search passes to ThDate2DBDate.
        TbxBDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        TbxEDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        DataSet1.Clear()
    End Sub

End Class
