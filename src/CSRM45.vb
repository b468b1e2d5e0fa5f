Imports System.Data.SqlClient
Public Class CSRM45
    ''' <summary>
    ''' Closing the form turns its main menu entry back on, so the screen can be opened again.
    ''' </summary>
    Private Sub CSRM45_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSRM45.Enabled = True
    End Sub

    Private Sub CSRM45_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once on load, and the view button's query uses it.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Both dates are required: a blank box, after trimming, stops before any query and puts
        ' the cursor there.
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
            Dim mySqlCommand As New SqlDataAdapter
            With mySqlCommand
                .SelectCommand = sqlconn.CreateCommand
                .SelectCommand.CommandType = CommandType.StoredProcedure
                .SelectCommand.CommandText = "[CSRM45_SELECT]"
                ' Each date box's text goes through ThDate2DBDate and is sent as @BDATE or @EDATE
                ' to the stored procedure.
                .SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
                .SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
                ' Fill adds rows to whatever the table already holds, so clearing first keeps an
                ' earlier view from stacking up.
                DataTable1.Clear()
                .Fill(DataTable1)
            End With
        Catch ex As Exception
            ' On any failure the message is shown, and the table may be left empty.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        If (SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Try
                ' With AutoWidth off, exported columns are not stretched to fit the page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
