Imports System.Data.SqlClient
Public Class CSR086

    ''' <summary>
    ''' Re-enables the main menu's CSR086 entry once this form closes.
    ''' </summary>
    Private Sub CSR086_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR086_EXCEL.Enabled = True
    End Sub

    Private Sub CSR086_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the connection string on the form's shared connection, which the View button's
        ' query uses.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        TbxFromDate.Text = ""
        TbxToDate.Text = ""
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' Both dates must be non-blank after trimming, or the query is skipped and focus moves to
        ' the empty box.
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

            Dim daMain As New SqlDataAdapter
            ' CreateCommand binds the command to sqlconn; Fill opens and closes that connection
            ' itself if it is closed.
            daMain.SelectCommand = sqlconn.CreateCommand
            daMain.SelectCommand.CommandType = CommandType.StoredProcedure
            daMain.SelectCommand.CommandText = "[CSR086_EXCEL]"

            daMain.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
            daMain.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
            ' Fill appends rows, so the table is cleared first to keep earlier results from piling
            ' up.
            DataTable1.Clear()
            daMain.Fill(DataTable1)

        Catch ex As Exception
            ' Errors from date conversion or the stored procedure show here, and the table stays
            ' empty.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        ' If the dialog is cancelled, nothing is exported.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' AutoWidth is turned off so exported columns keep their grid widths instead of
                ' being fitted to the page.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
