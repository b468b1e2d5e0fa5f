' This form moves finished-goods packs to a new stock area in batches. Leaving the pack-number box
' looks up the pack's customer, size, remaining quantity and weight, and current area. The user
' then picks a new area and adds the entry as a row to DataTable1, which GridView1 shows. Rows can
' be loaded back into the fields, edited or deleted. Save runs a stored procedure once per row
' inside one transaction. Every handler shares the sqlconn connection: Load sets its connection
' string, and the lookup and save handlers open and close it.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask

Public Class STFG
    Private Sub ClearControl()
        TbxPackNo1.Text = ""
        TbxCustCode1.Text = ""
        TbxSize1.Text = ""
        TbxQty1.Text = ""
        TbxWt1.Text = ""
        TbxOldST1.Text = ""
        LueNewST.Text = ""
        ' DataSet.Clear removes the rows of every table in the dataset, not just the entry fields.
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Returns the highest ITEM value among rows that are not deleted, or 0 for an empty table. Val
    ''' turns text into a number, so for items 1, 2 and 5 it returns 5, and the next row added gets
    ''' 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        FindMaxItem = 0
        For Each DR As DataRow In DT.Rows
            ' Rows marked Deleted are skipped, because reading a field of a deleted row throws.
            If DR.RowState <> DataRowState.Deleted AndAlso FindMaxItem < Val(DR(ItemColName)) Then
                FindMaxItem = Val(DR(ItemColName))
            End If
        Next
    End Function

    ''' <summary>
    ''' Renumbers ITEM from each row's position, so items 1, 3, 4 left after a delete become 1, 2,
    ''' 3. Deleted rows keep their index slot and would leave a gap, but BtnDel accepts changes
    ''' first, so none remain.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For intRow As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(intRow).RowState <> DataRowState.Deleted Then
                DT.Rows(intRow)(ItemColName) = intRow + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rows.Count also counts deleted rows. This check is still valid because BtnDel calls
    ''' AcceptChanges, which removes them.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill Data before Save.")
            TbxPackNo1.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub STFG_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavSTFG.Enabled = True
    End Sub

    Private Sub STFG_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once here. Later handlers only open and close this same
        ' connection.
        sqlconn.ConnectionString = GetSqlConnString()
        ' TbxPackNo1
        Dim sql11 As Object = "select pack_no from CS_Finish_Goods where cancel_flag is null and out_flag is null and pack_no like '@_KEY' + '%'"
        Dim sql12 As Object = "select pack_no from CS_Finish_Goods where cancel_flag is null and out_flag is null and pack_no = @KEY"
        Dim maskProperties As Object = New MaskProperties()
        TbxPackNo1.InitControl(sqlconn, "pack_no", sql11, sql12, maskProperties, True)
        ' LueNewST
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The list holds only stock areas that are not cancelled. DataAdapter.Fill opens and
            ' closes a closed connection by itself. Display and value members are both ST_AREA, so
            ' LueNewST.Text holds the area code that ends up in NEW_ST.
            da.SelectCommand.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null"
            Dim dt As New DataTable
            da.Fill(dt)
            LueNewST.Properties.DataSource = dt
            LueNewST.Properties.DisplayMember = "ST_AREA"
            LueNewST.Properties.ValueMember = "ST_AREA"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ClearControl()
    End Sub

    ''' <summary>
    ''' The detail fields are cleared first, so a pack that is blank or not found never shows the
    ''' previous pack's data. A blank pack number is reset to an empty string and no query runs.
    ''' </summary>
    Private Sub TbxPackNo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPackNo1.Leave
        TbxCustCode1.Text = ""
        TbxSize1.Text = ""
        TbxQty1.Text = ""
        TbxWt1.Text = ""
        TbxOldST1.Text = ""
        LueNewST.Text = ""
        If TbxPackNo1.Text.Trim = "" Then
            TbxPackNo1.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            ' Remaining quantity and weight are aliased to IN_QTY and IN_WT. This lookup has no
            ' cancel or out flag filter.
            sqlComm.CommandText = "SELECT PACK_NO, CUST_CODE, SIZE, REMAIN_QTY IN_QTY, REMAIN_WT IN_WT, ST_AREA " & _
                                  "FROM CS_FINISH_GOODS WHERE PACK_NO = @PACK_NO"
            sqlComm.Parameters.AddWithValue("@PACK_NO", TbxPackNo1.Text.Trim)

            Dim sqlDR As SqlDataReader = sqlComm.ExecuteReader
            ' Only the first matching row is read. If nothing matches, the details stay blank, but
            ' the typed pack number is kept.
            If sqlDR.Read Then
                TbxCustCode1.Text = sqlDR("CUST_CODE").ToString
                TbxSize1.Text = sqlDR("SIZE").ToString
                TbxQty1.Text = sqlDR("IN_QTY").ToString
                TbxWt1.Text = sqlDR("IN_WT").ToString
                TbxOldST1.Text = sqlDR("ST_AREA").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only the pack number and the new area are required before a row is added or updated. The
    ''' other fields may be empty.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxPackNo1.Text = "" Then
            MsgBox("Please Fill [Pack No.] before Add.")
            TbxPackNo1.Focus()
            Return False
        End If
        If LueNewST.Text = "" Then
            MsgBox("Please Fill [New ST] before Add.")
            LueNewST.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Not RowValidated() Then Exit Sub
        Dim addRow As DataRow = DataTable1.NewRow
        ' ITEM is one more than the current maximum. Nothing here stops the same pack from being
        ' added twice.
        addRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        addRow("PACK_NO") = TbxPackNo1.Text.Trim
        addRow("CUST_CODE") = TbxCustCode1.Text.Trim
        addRow("SIZE") = TbxSize1.Text.Trim
        addRow("QTY") = TbxQty1.Text.Trim
        addRow("WT") = TbxWt1.Text.Trim
        addRow("OLD_ST") = TbxOldST1.Text.Trim
        addRow("NEW_ST") = LueNewST.Text.Trim
        DataTable1.Rows.Add(addRow)

        ' The fields are not cleared after adding, so the next pack number can be typed straight
        ' over the old one.
        TbxPackNo1.Focus()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the view's row handle to the DataTable index, which can
            ' differ when the grid is sorted or filtered. AcceptChanges then removes the row for
            ' good, so indices match again before renumbering.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Changes are ignored unless the grid control has focus. This keeps programmatic row
        ' changes from overwriting the entry fields.
        If Not GridControl1.IsFocused Then Exit Sub
        If DataTable1.Rows.Count > 0 Then
            TbxPackNo1.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
            TbxCustCode1.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
            TbxSize1.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            TbxQty1.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            TbxWt1.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            TbxOldST1.Text = GridView1.GetFocusedRowCellValue("OLD_ST").ToString
            LueNewST.Text = GridView1.GetFocusedRowCellValue("NEW_ST").ToString
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This does the same field loading as the click handler, for keyboard navigation between rows.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Not GridControl1.IsFocused Then Exit Sub
        If DataTable1.Rows.Count > 0 Then
            TbxPackNo1.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
            TbxCustCode1.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
            TbxSize1.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            TbxQty1.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            TbxWt1.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            TbxOldST1.Text = GridView1.GetFocusedRowCellValue("OLD_ST").ToString
            LueNewST.Text = GridView1.GetFocusedRowCellValue("NEW_ST").ToString
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' The edited fields are written back into the focused row. Its ITEM number is left
        ' unchanged.
        If RowValidated() AndAlso GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("PACK_NO") = TbxPackNo1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("CUST_CODE") = TbxCustCode1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("SIZE") = TbxSize1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("QTY") = TbxQty1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("WT") = TbxWt1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("OLD_ST") = TbxOldST1.Text.Trim
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("NEW_ST") = LueNewST.Text.Trim
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPackNo1.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' All rows are written on one connection inside a single transaction. The command and its
        ' parameters are built once, and only the pack and area values change per row. The user id
        ' stays the same for every call.
        If Not ValidatedSave() Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.Connection = sqlconn
            sqlComm.Transaction = sqlTran

            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STFG_PROC001]"
            sqlComm.Parameters.Add("@p_pack_no01", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@p_st_area01", SqlDbType.VarChar)
            sqlComm.Parameters.AddWithValue("@p_user_id", LoginUser)

            ' No row is in the Deleted state here, because BtnDel accepts changes right after each
            ' delete.
            For Each DR As DataRow In DataTable1.Rows
                sqlComm.Parameters("@p_pack_no01").Value = DR("PACK_NO")
                sqlComm.Parameters("@p_st_area01").Value = DR("NEW_ST")
                sqlComm.ExecuteNonQuery()
            Next

            ' The commit runs only after every row succeeds. On an exception the transaction is
            ' never committed, and SQL Server rolls back an uncommitted transaction when its
            ' connection closes. The fields and table are cleared only after a successful commit.
            sqlTran.Commit()
            MsgBox("Data Save Completed.")
            ClearControl()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
