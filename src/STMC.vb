' Builds a list of coils to move from their current stock area to a new one, then saves every move
' to the database in a single transaction. On load, the form sets up the shared connection,
' configures the material number box and fills the New ST lookup with active stock areas. Leaving
' the material box reads the coil's size, remaining quantity, remaining weight and current area.
' Add, Update and Delete keep DataTable1 in step with the editors and the grid. Save calls the
' stored procedure once per row, and sqlconn is opened and closed around each database step.
Imports System.Data.SqlClient

Public Class STMC

    ''' <summary>
    ''' Empties every editor and removes all rows from every table of DataSet1, so the form is ready
    ''' for a new batch.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxMatNo1.Text = ""
        Me.TbxSize1.Text = ""
        Me.TbxQty1.Text = ""
        Me.TbxWt1.Text = ""
        Me.TbxOldST1.Text = ""
        Me.LueNewST.Text = ""
        Me.DataSet1.Clear()
    End Sub
    ''' <summary>
    ''' Returns the highest numeric value in the item column, or 0 when there are no live rows; Val
    ''' reads the leading number, so a non-numeric cell counts as 0. For example, items 1, 3 and 2
    ''' give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ItemNumber As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            ' Reading a field of a deleted row throws, so deleted rows are skipped.
            If DR.RowState <> DataRowState.Deleted Then
                If ItemNumber < Val(DR(ItemColName)) Then
                    ItemNumber = CInt(Val(DR(ItemColName)))
                End If
            End If
        Next
        Return ItemNumber
    End Function
    ''' <summary>
    ''' Numbers the rows by their position, starting at 1. It gives gapless numbers only when
    ''' deleted rows have already been removed by AcceptChanges, as BtnDel does before calling it.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = i + 1
            End If
        Next
    End Sub
    Private Function ValidatedSave() As Boolean
        ' Rows.Count also counts rows marked deleted, but BtnDel accepts changes at once, so no
        ' such rows remain here.
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill Data before Save.")
            TbxMatNo1.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub STMC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavSTMC.Enabled = True
    End Sub

    Private Sub STMC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Connect sql 
        sqlconn.ConnectionString = Configuration.GetSqlConnString

        Dim MainSearchSQL = "select MAT_NO from CS_Mother_Coil " & _
                            "where cancel_flag is null " & _
                            "and out_flag is null " & _
                            "and MAT_NO like '@_KEY' + '%'"
        Dim ExactSearchSQL = "select MAT_NO from CS_Mother_Coil " & _
                             "where cancel_flag is null " & _
                             "and out_flag is null " & _
                             "and MAT_NO = @KEY"
        Dim MaskProp As New DevExpress.XtraEditors.Mask.MaskProperties
        ' Passes the connection, the prefix-search and exact-search queries and an empty mask to
        ' the material box.
        TbxMatNo1.InitControl(sqlconn, "MAT_NO", MainSearchSQL, ExactSearchSQL, MaskProp, True)
        'LueNewST
        Try
            Dim cmd1 As New SqlClient.SqlDataAdapter
            cmd1.SelectCommand = sqlconn.CreateCommand
            cmd1.SelectCommand.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA " & _
                  "where CANCEL_FLAG is null"
            Dim DT As New DataTable
            ' Fill opens and closes the connection itself when it is closed, so no explicit Open
            ' is needed here.
            cmd1.Fill(DT)

            LueNewST.Properties.DataSource = DT
            LueNewST.Properties.DisplayMember = "ST_AREA"
            ' Both members are ST_AREA, so LueNewST.Text holds the area code that Add stores as
            ' NEW_ST and Save sends to the procedure.
            LueNewST.Properties.ValueMember = "ST_AREA"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ClearControl()

    End Sub
    Private Sub TbxMatNo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMatNo1.Leave
        ' Clears the details first, so a material number with no match does not keep the previous
        ' coil's values.
        TbxSize1.Text = ""
        TbxQty1.Text = ""
        TbxWt1.Text = ""
        TbxOldST1.Text = ""
        LueNewST.Text = ""

        If Me.TbxMatNo1.Text.Trim = "" Then
            Me.TbxMatNo1.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand
            Dim dr As SqlDataReader
            cmd = sqlconn.CreateCommand
            ' The remaining quantity and weight are aliased IN_QTY and IN_WT, and the reader below
            ' uses those names.
            cmd.CommandText = "SELECT MAT_NO, SIZE, REMAIN_QTY IN_QTY, REMAIN_WT IN_WT, ST_AREA FROM CS_Mother_Coil WHERE MAT_NO = @MAT_NO"
            cmd.Parameters.AddWithValue("@MAT_NO", Me.TbxMatNo1.Text.Trim)
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                TbxSize1.Text = dr("SIZE").ToString
                TbxQty1.Text = dr("IN_QTY").ToString
                TbxWt1.Text = dr("IN_WT").ToString
                TbxOldST1.Text = dr("ST_AREA").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also closes the reader.
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Checks only the material number and the new area, so a row can be added even if the detail
    ''' fields are blank.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxMatNo1.Text = "" Then
            MsgBox("Please Fill [Material No.] before Add.")
            TbxMatNo1.Focus()
            Return False
        ElseIf LueNewST.Text = "" Then
            MsgBox("Please Fill [New ST] before Add.")
            LueNewST.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If RowValidated() = False Then
            Exit Sub
        End If
        Dim DR As DataRow = DataTable1.NewRow()
        ' The new item is one past the current maximum; with items 1, 3 and 2 present, the new row
        ' gets 4.
        DR("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        DR("MAT_NO") = TbxMatNo1.Text.Trim
        DR("SIZE") = TbxSize1.Text.Trim
        DR("QTY") = TbxQty1.Text.Trim
        DR("WT") = TbxWt1.Text.Trim
        DR("OLD_ST") = TbxOldST1.Text.Trim
        DR("NEW_ST") = LueNewST.Text.Trim

        DataTable1.Rows.Add(DR)
        TbxMatNo1.Focus()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' The grid's invalid row handle means no row is focused.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the view's row handle to the table index, because sorting
            ' or filtering in the grid can make the two differ.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from the table, so RearrangeItem and Save
            ' never touch it; after deleting item 2 of 1, 2, 3, the two remaining rows are
            ' renumbered 1 and 2.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            ' The focused row has changed, so the pending update no longer applies.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Acts only when the grid has focus, so focus changes that do not come from the user
        ' working in the grid leave the editors alone.
        If GridControl1.IsFocused Then
            'Handles for forward or backward into textbox in case of mouse is used
            If DataTable1.Rows.Count > 0 Then
                TbxMatNo1.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                TbxSize1.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                TbxQty1.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                TbxWt1.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                TbxOldST1.Text = GridView1.GetFocusedRowCellValue("OLD_ST").ToString
                LueNewST.Text = GridView1.GetFocusedRowCellValue("NEW_ST").ToString
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            'Handles for forward or backward into textbox in case of keyboard(up or down arrow) is used
            If DataTable1.Rows.Count > 0 Then
                TbxMatNo1.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                TbxSize1.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                TbxQty1.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                TbxWt1.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                TbxOldST1.Text = GridView1.GetFocusedRowCellValue("OLD_ST").ToString
                LueNewST.Text = GridView1.GetFocusedRowCellValue("NEW_ST").ToString
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() = False Then
            Exit Sub
        End If
        ' Writes the editors back into the focused row in place and leaves its ITEM number
        ' unchanged.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("MAT_NO") = TbxMatNo1.Text.Trim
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
        TbxMatNo1.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Exit Sub
        End If
        Try
            sqlconn.Open()
            ' All rows are saved in one transaction, so they are committed together.
            Dim Trn As SqlTransaction = sqlconn.BeginTransaction
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand()
            cmd.Connection = sqlconn
            cmd.Transaction = Trn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STMC_PROC001]"
            ' The parameters are created once and only their values change for each row; the user
            ' id is the same for every call.
            cmd.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
            cmd.Parameters.Add("@p_st_area01", SqlDbType.VarChar)
            cmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
            Dim DR As DataRow
            For Each DR In DataTable1.Rows
                cmd.Parameters("@p_mat_no01").Value = DR("MAT_NO")
                cmd.Parameters("@p_st_area01").Value = DR("NEW_ST")
                ' If any call throws, Commit is not reached, the error is shown, and closing the
                ' connection in Finally discards the uncommitted work.
                cmd.ExecuteNonQuery()
            Next
            Trn.Commit()
            MsgBox("Data Save Completed.")
            ' The table is cleared only after a successful commit, so a failed save keeps the rows
            ' for another try.
            ClearControl()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
