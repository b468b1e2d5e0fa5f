' Loads stock listings from stored procedures into one shared table shown in a grid, and lets the
' user export or clear it. Load sets the connection string that every search query uses. A search
' clears the dataset, then appends rows from each selected source in turn, so results from several
' procedures appear together. Closing the form re-enables its entry on the main menu.
Imports System.Data.SqlClient

Public Class MTST
    ''' <summary>
    ''' One connection is shared by every adapter. Each Fill opens and closes it when it is closed.
    ''' </summary>
    Private sqlconn As New SqlConnection
    Private Sub MTST_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavMTST.Enabled = True
    End Sub

    Private Sub MTST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Clearing first matters because every Fill below appends to DataTable1 rather than
        ' replacing it.
        DataSet1.Clear()
        ' Mother-coil stock is added whatever the radio choice is. For example, checked with
        ' option 1 gives mother coils plus finished-goods-only rows.
        If ChkMC.Checked Then
            Try
                Dim getStock As New SqlDataAdapter
                getStock.SelectCommand = sqlconn.CreateCommand
                getStock.SelectCommand.CommandType = CommandType.StoredProcedure
                getStock.SelectCommand.CommandText = "[STOCK_MOTHER_COIL]"
                ' If this fails, the message is shown and the remaining sources are still queried.
                getStock.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Value "N" runs none of the finished-goods or coil procedures. Values 0, 1 and 2 each run
        ' exactly one.
        If RdoFG.EditValue = "N" Then

        ElseIf RdoFG.EditValue = 0 Then
            Try
                Dim getStockFG As New SqlDataAdapter
                getStockFG.SelectCommand = sqlconn.CreateCommand
                getStockFG.SelectCommand.CommandType = CommandType.StoredProcedure
                getStockFG.SelectCommand.CommandText = "[STOCK_FINISH_GOODS]"
                getStockFG.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf RdoFG.EditValue = 1 Then
            Try
                Dim getStockFG As New SqlDataAdapter
                getStockFG.SelectCommand = sqlconn.CreateCommand
                getStockFG.SelectCommand.CommandType = CommandType.StoredProcedure
                getStockFG.SelectCommand.CommandText = "[STOCK_FINISH_GOODS_ONLY]"
                getStockFG.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf RdoFG.EditValue = 2 Then
            Try
                Dim getStockRC As New SqlDataAdapter
                getStockRC.SelectCommand = sqlconn.CreateCommand
                getStockRC.SelectCommand.CommandType = CommandType.StoredProcedure
                getStockRC.SelectCommand.CommandText = "[STOCK_REMAIN_COIL]"
                getStockRC.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If ChkTemp.Checked Then
            Try
                Dim getStockTemp As New SqlDataAdapter
                getStockTemp.SelectCommand = sqlconn.CreateCommand
                getStockTemp.SelectCommand.CommandType = CommandType.StoredProcedure
                getStockTemp.SelectCommand.CommandText = "[STOCK_TEMP_MATERIAL]"
                getStockTemp.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


        ' Footer sums for remaining quantity and weight are set only when the loaded results
        ' include a REMAIN_QTY column.
        If Not GridView1.Columns("REMAIN_QTY") Is Nothing Then
            GridView1.Columns("REMAIN_QTY").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            GridView1.Columns("REMAIN_WT").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        End If

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            Try
                ' Turning off auto width keeps the grid's column widths in the exported sheet
                ' instead of fitting them to the page.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Resets the option group to its first item and empties the table, which blanks the grid.
        RdoFG.SelectedIndex = 0
        DataSet1.Clear()
    End Sub
End Class
