' Lists active part codes, with their material spec and spool description, in a grid that is
' loaded from SQL Server only when View is clicked and can be saved to an Excel file. Load sets
' the connection string and empties DataTable1. View opens the shared connection, refills
' DataTable1 and closes the connection in Finally. Clear empties the table again, and closing the
' form re-enables the menu entry.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Public Class EX006
    ''' <summary>
    ''' All handlers share this connection, but only btnView_Click opens it, and its Finally closes
    ''' it again, so no connection stays open between clicks.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Private Sub clearControl()
        DataTable1.Clear()
    End Sub
    Private Sub EX006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavEX006.Enabled = True
    End Sub
    Private Sub EX006_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        clearControl()
    End Sub
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            sqlconn.Open()
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.Text
            da.SelectCommand.CommandTimeout = 6000
            ' CUST_CODE is the first three characters of PART_CODE, so ABC123 gives ABC. The LEFT
            ' JOIN keeps parts that have no spool, with a null SPOOL. The comma join to
            ' CS_MATERIAL drops parts whose MAT_CODE has no material row. Rows that have any
            ' cancel_flag value are left out.
            da.SelectCommand.CommandText = " SELECT [PART_CODE],SUBSTRING(PART_CODE, 1, 3) CUST_CODE,P.[MAT_CODE],M.MAT_SPEC, [LAST_PROCESS],[LAST_SIZE],[LAST_ID],[PACK_TYPE],[PART_NO],[PART_NAME] " & vbCrLf & _
                    " ,[LIMIT_WIDTH],[LIMIT_HIGHT],[LIMIT_THICK],S.SPOOL_DESC SPOOL,[COMMODITY] " & vbCrLf & _
                    " ,[MAX_OD],[MAX_ID],[MIN_OD],[MIN_ID],[UPPER_LOWER],[SLIT_UL],[MAX_WT],[MIN_WT] " & vbCrLf & _
                    " ,[MAX_NO_PALLETE],[VALDERIA_SPEC],[VALDERIA_MAT_NAME],[CAMBER], BURR, LIMIT_CAMBER_MAX, LIMIT_BURR_MAX  " & vbCrLf & _
                    " FROM [dbo].[CS_PART_CODE] P LEFT JOIN CS_SPOOL S ON P.SPOOL = S.SPOOL_ID, CS_MATERIAL M " & vbCrLf & _
                    " where P.MAT_CODE = M.MAT_CODE " & vbCrLf & _
                    " AND P.cancel_flag is null " & vbCrLf & _
                    " ORDER BY [PART_CODE] "

            ' Fill adds to the rows the table already holds, so clearing it first stops repeated
            ' clicks from stacking up duplicate rows.
            DataTable1.Clear()
            da.Fill(DataTable1)

            GridView1.ExpandAllGroups()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToExcel.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Exports the grid view as it is shown, not the raw DataTable1.
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        clearControl()
    End Sub
End Class
