' Records spec and size changes for finished-goods pallets, and reopens a saved change by its
' process number. A pallet number is looked up to fill its current material, spec, size and
' remaining quantity and weight; the new spec, then material code, then size are chosen through
' cascading combo boxes, each list filled from the one before. Rows are gathered in DataTable1,
' which the grid shows and which can be edited back through the same editors. Save sends each row
' to a stored procedure inside one transaction. Every database step opens the shared sqlconn and
' closes it again in Finally.
Imports System.Data.SqlClient
Imports FenvoRix.GlobalFunction
Imports FenvoRix.DateFunction
Imports DevExpress.XtraEditors


Public Class CSP13

    ''' <summary>
    ''' Returns the largest ITEM value as a number, or 0 for an empty table, so the first added row
    ''' gets 1. For items 1, 2 and 5 it returns 5 and the next row gets 6. Val reads text that is
    ''' not a number as 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String) As Integer
        Dim row As System.Data.DataRow
        Dim MaxItem As Integer
        MaxItem = 0
        For Each row In DT.Rows
            If MaxItem < Val(row(ItemColName)) Then MaxItem = Val(row(ItemColName))
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Numbers rows 1..n in their current table order. For rows holding items 1, 3 and 4 after a
    ''' delete, they become 1, 2 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Resets the header and line editors and empties DataTable1 through DataSet1. TbxProcessNo is
    ''' left alone, so callers clear it when needed. Save is enabled again because loading a saved
    ''' process turns it off.
    ''' </summary>
    Private Sub ClearControl()
        TbxProcessDate.Text = ThDateNow()
        TbxRefNo.Text = ""
        TbxRemark.Text = ""

        GTbxPackNo.Text = ""
        GTbxNewMatCode.Text = ""
        GTbxNewMatCode.Properties.Items.Clear()
        GTbxNewSpec.Text = ""
        GTbxNewSize.Text = ""
        GTbxNewSize.Properties.Items.Clear()
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxOldMatCode.Text = ""
        GTbxOldSpec.Text = ""
        GTbxOldSize.Text = ""

        DataSet1.Clear()

        BtnUpdateRow.Visible = False
        BtnSave.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads the new material code choices for one exact spec. The old items are cleared only after
    ''' the reader opens, so a failed query leaves the previous list in place and shows the error.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()
            Dim cm As SqlCommand
            Dim dr As SqlDataReader

            cm = sqlconn.CreateCommand
            cm.CommandText = "select MAT_CODE, MAT_SPEC from CS_MATERIAL where MAT_SPEC = @MAT_SPEC order by MAT_CODE"
            cm.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            dr = cm.ExecuteReader

            GTbxNewMatCode.Properties.Items.Clear()
            Do While dr.Read
                GTbxNewMatCode.Properties.Items.Add(dr("MAT_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the size choices for one material code from CS_MAT_REF_SIZE. It follows the same open,
    ''' read and close pattern as GenMatCodeCbo.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()
            Dim cm As SqlCommand
            Dim dr As SqlDataReader
            cm = sqlconn.CreateCommand
            cm.CommandText = "select SIZE from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE order by SIZE"
            cm.Parameters.AddWithValue("@MAT_CODE", MatCode)
            dr = cm.ExecuteReader

            GTbxNewSize.Properties.Items.Clear()
            Do While dr.Read
                GTbxNewSize.Properties.Items.Add(dr("SIZE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Only the process date is required here. An empty grid still passes, and the save then runs
    ''' no procedure calls.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxProcessDate.Text.Trim = "" Then
            MsgBox("Please Fill [Process Date] before Save.")
            TbxProcessDate.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub CSP13_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP13.Enabled = True

    End Sub

    ''' <summary>
    ''' The connection string must be set before any handler opens sqlconn. The spec editor gets a
    ''' prefix query for suggestions and an exact-match query, and both skip cancelled materials.
    ''' </summary>
    Private Sub CSP13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()

        GTbxNewSpec.InitControl(sqlconn, _
                                 "MAT_SPEC", _
                                 "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%' order by MAT_SPEC", _
                                 "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY order by MAT_SPEC", _
                                 New DevExpress.XtraEditors.Mask.MaskProperties, True)

        ' Clears the form to start empty with today's date and with Save enabled.
        ClearControl()

    End Sub

    ''' <summary>
    ''' Checks only the new side, in the order spec, material code, size, and focuses the first
    ''' empty editor. The test does not trim, so a value of spaces only passes.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If GTbxNewSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxNewSpec.Focus()
            Return False
        End If

        If GTbxNewMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxNewMatCode.Focus()
            Return False
        End If

        If GTbxNewSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxNewSize.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim NewRow As DataRow

        If RowValidated() = False Then
            Exit Sub
        End If

        ' An empty old material code means the pallet lookup in GTbxPackNo_Leave did not find the
        ' pallet, because only a successful lookup fills it.
        If GTbxPackNo.Text.Trim = "" OrElse GTbxOldMatCode.Text.Trim = "" Then
            MsgBox("Please Fill a found [Pallet No.] before Add.")
            GTbxPackNo.Focus()
            Exit Sub
        End If

        Try
            ' Rows.Find searches on the table's primary key. Without a key it throws, and the
            ' Catch below reports that.
            If DataTable1.Rows.Find(GTbxPackNo.Text.Trim) IsNot Nothing Then
                MsgBox("This [Pallet No.] was already Add.")
                GTbxPackNo.Focus()
                Exit Sub
            End If

            NewRow = DataTable1.NewRow
            ' Numbers the new row one past the current maximum, so it always lands at the end of
            ' the sequence.
            NewRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            NewRow("PACK_NO") = GTbxPackNo.Text.Trim
            NewRow("NEW_MAT_CODE") = GTbxNewMatCode.Text.Trim
            NewRow("NEW_MAT_SPEC") = GTbxNewSpec.Text.Trim
            NewRow("NEW_SIZE") = GTbxNewSize.Text.Trim
            ' QTY and WT hold the remaining quantity and weight from the lookup, unless the user
            ' changed them.
            NewRow("QTY") = GTbxQty.Text.Trim
            NewRow("WT") = GTbxWt.Text.Trim
            NewRow("OLD_MAT_CODE") = GTbxOldMatCode.Text.Trim
            NewRow("OLD_MAT_SPEC") = GTbxOldSpec.Text.Trim
            NewRow("OLD_SIZE") = GTbxOldSize.Text.Trim

            DataTable1.Rows.Add(NewRow)
            BtnUpdateRow.Visible = False
            GTbxPackNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' GetDataSourceRowIndex turns the view's row handle into the DataTable index, which can differ
    ''' once the grid is sorted or filtered.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
        ' AcceptChanges removes the deleted row from Rows. Without it, RearrangeItem would reach a
        ' row in the Deleted state, and reading or writing its values throws.
        DataTable1.AcceptChanges()
        RearrangeItem(DataTable1, "ITEM")

        BtnUpdateRow.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the line editors so it can be edited and then written back
    ''' by BtnUpdateRow.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click

        ' Acts only when the grid itself has focus, so focus changes made by code do not reload
        ' the editors.
        If GridControl1.IsFocused = False Then
            Exit Sub
        ElseIf DataTable1.Rows.Count <= 0 Then
            BtnUpdateRow.Visible = False
            Exit Sub
        End If

        GTbxPackNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
        GTbxNewMatCode.Text = GridView1.GetFocusedRowCellValue("NEW_MAT_CODE").ToString
        GTbxNewSpec.Text = GridView1.GetFocusedRowCellValue("NEW_MAT_SPEC").ToString
        GTbxNewSize.Text = GridView1.GetFocusedRowCellValue("NEW_SIZE").ToString
        GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
        GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
        GTbxOldMatCode.Text = GridView1.GetFocusedRowCellValue("OLD_MAT_CODE").ToString
        GTbxOldSpec.Text = GridView1.GetFocusedRowCellValue("OLD_MAT_SPEC").ToString
        GTbxOldSize.Text = GridView1.GetFocusedRowCellValue("OLD_SIZE").ToString

        ' Setting Text in code does not raise the Leave handlers, so the combo lists are rebuilt
        ' here to match the row's spec and material code.
        GenMatCodeCbo(GTbxNewSpec.Text.Trim)
        GenSizeCbo(GTbxNewMatCode.Text.Trim)

        BtnUpdateRow.Visible = True

    End Sub

    ''' <summary>
    ''' Does the same loading as GridView1_Click when the user moves the focused row by keyboard. An
    ''' invalid handle, such as an empty grid, hides the Update button instead.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        If GridControl1.IsFocused = False Then
            Exit Sub

        End If

        If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            BtnUpdateRow.Visible = False
            Exit Sub
        End If

        GTbxPackNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
        GTbxNewMatCode.Text = GridView1.GetFocusedRowCellValue("NEW_MAT_CODE").ToString
        GTbxNewSpec.Text = GridView1.GetFocusedRowCellValue("NEW_MAT_SPEC").ToString
        GTbxNewSize.Text = GridView1.GetFocusedRowCellValue("NEW_SIZE").ToString
        GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
        GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
        GTbxOldMatCode.Text = GridView1.GetFocusedRowCellValue("OLD_MAT_CODE").ToString
        GTbxOldSpec.Text = GridView1.GetFocusedRowCellValue("OLD_MAT_SPEC").ToString
        GTbxOldSize.Text = GridView1.GetFocusedRowCellValue("OLD_SIZE").ToString

        GenMatCodeCbo(GTbxNewSpec.Text.Trim)
        GenSizeCbo(GTbxNewMatCode.Text.Trim)

        BtnUpdateRow.Visible = True

    End Sub

    ''' <summary>
    ''' Writes the editor values into the grid's focused row. It applies the same checks as Add,
    ''' plus a check that a row is focused.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() = False Then
            Exit Sub
        End If

        If GTbxPackNo.Text.Trim = "" OrElse GTbxOldMatCode.Text.Trim = "" Then
            MsgBox("Please Fill a found [Pallet No.] before Update.")
            GTbxPackNo.Focus()
            Exit Sub
        End If

        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If

        ' PACK_NO, the new values, the old values, QTY and WT are written back. PACK_NO must stay
        ' unique, because the primary key rejects a value held by another row.
        Try
            ' The row is found again through the data source index, so a sorted grid still updates
            ' the right DataTable row.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("PACK_NO") = GTbxPackNo.Text.Trim
                .Item("NEW_MAT_SPEC") = GTbxNewSpec.Text.Trim
                .Item("NEW_MAT_CODE") = GTbxNewMatCode.Text.Trim
                .Item("NEW_SIZE") = GTbxNewSize.Text.Trim
                .Item("QTY") = GTbxQty.Text.Trim
                .Item("WT") = GTbxWt.Text.Trim
                .Item("OLD_MAT_CODE") = GTbxOldMatCode.Text.Trim
                .Item("OLD_MAT_SPEC") = GTbxOldSpec.Text.Trim
                .Item("OLD_SIZE") = GTbxOldSize.Text.Trim
            End With

            BtnUpdateRow.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A changed spec can make the chosen material code and size invalid, so both are cleared along
    ''' with their lists before the code list is rebuilt.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxNewSpec.Leave
        GTbxNewMatCode.Text = ""
        GTbxNewMatCode.Properties.Items.Clear()
        GTbxNewSize.Text = ""
        GTbxNewSize.Properties.Items.Clear()

        ' Spaces only are stored as an empty value, which then fails RowValidated.
        If GTbxNewSpec.Text.Trim = "" Then
            GTbxNewSpec.Text = ""
            Exit Sub
        End If

        GenMatCodeCbo(GTbxNewSpec.Text.Trim)
    End Sub

    ''' <summary>
    ''' Changing the material code clears the size and its list, then loads the sizes for the new
    ''' code.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxNewMatCode.Leave
        GTbxNewSize.Text = ""
        GTbxNewSize.Properties.Items.Clear()

        If GTbxNewMatCode.Text.Trim = "" Then
            GTbxNewMatCode.Text = ""
            Exit Sub
        End If

        GenSizeCbo(GTbxNewMatCode.Text.Trim)
    End Sub

    ''' <summary>
    ''' Clears every line field before the lookup, so values from an earlier pallet cannot be added
    ''' under this number. If the pallet is not found, the old material code stays empty and both
    ''' Add and Update refuse the row.
    ''' </summary>
    Private Sub GTbxPackNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxPackNo.Leave
        GTbxNewMatCode.Text = ""
        GTbxNewSpec.Text = ""
        GTbxNewSize.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxOldMatCode.Text = ""
        GTbxOldSpec.Text = ""
        GTbxOldSize.Text = ""

        If GTbxPackNo.Text.Trim = "" Then
            GTbxPackNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim cm As SqlCommand
            Dim dr As SqlDataReader

            cm = sqlconn.CreateCommand
            ' Returns the pallet only while it is still in stock: not out, not cancelled, and with
            ' no OUT_NO. The join to CS_MATERIAL supplies the spec for its material code.
            cm.CommandText = " SELECT FG.PACK_NO, FG.MAT_CODE MAT_CODE, M.MAT_SPEC, FG.SIZE, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                             "FROM CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                             " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                             "   AND FG.OUT_FLAG IS NULL " & _
                             "   AND FG.CANCEL_FLAG IS NULL " & _
                             "   AND FG.OUT_NO IS NULL " & _
                             "   AND FG.PACK_NO = @PACK_NO "
            cm.Parameters.AddWithValue("@PACK_NO", GTbxPackNo.Text.Trim)
            dr = cm.ExecuteReader

            If dr.Read Then
                ' Replaces the typed text with the pallet number as the database stores it.
                GTbxPackNo.Text = dr("PACK_NO").ToString
                GTbxOldMatCode.Text = dr("MAT_CODE").ToString
                GTbxOldSpec.Text = dr("MAT_SPEC").ToString
                GTbxOldSize.Text = dr("SIZE").ToString
                GTbxQty.Text = dr("REMAIN_QTY").ToString
                GTbxWt.Text = dr("REMAIN_WT").ToString
            Else
                MsgBox("This [Pallete No.] not Found.")
                GTbxPackNo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Saves all rows in one transaction, with one call to CS_CHGSPEC_UPDATE per row. The
    ''' parameters are created once, and only their values change on each pass.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidatedSave() = False Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim vProcessNo As String
            ' The first row sends whatever is in TbxProcessNo. This is empty for a new entry.
            vProcessNo = TbxProcessNo.Text.Trim

            Dim cm As SqlCommand
            Dim tn As SqlClient.SqlTransaction

            tn = sqlconn.BeginTransaction()
            cm = sqlconn.CreateCommand
            cm.Connection = sqlconn
            cm.Transaction = tn

            cm.CommandType = CommandType.StoredProcedure
            cm.CommandText = "[CS_CHGSPEC_UPDATE]"

            cm.Parameters.AddWithValue("@p_process_date", _
                                        ParamText(ThDate2DBDate(TbxProcessDate.Text.Trim)))
            cm.Parameters.AddWithValue("@p_ref_no", ParamText(TbxRefNo.Text))
            cm.Parameters.AddWithValue("@p_remark", ParamText(TbxRemark.Text))
            cm.Parameters.AddWithValue("@p_user_id", LoginUser)

            ' The procedure returns the process number here after each call.
            cm.Parameters.Add("@p_process_no_out", SqlDbType.VarChar, 255)
            cm.Parameters("@p_process_no_out").Direction = ParameterDirection.Output

            cm.Parameters.Add("@p_process_no", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_item", SqlDbType.VarChar, 255)

            cm.Parameters.Add("@p_pack_no01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_old_mat01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_old_spec01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_old_size01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_old_qty01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_old_wt01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_new_mat01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_new_spec01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_new_size01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_new_qty01", SqlDbType.VarChar, 255)
            cm.Parameters.Add("@p_new_wt01", SqlDbType.VarChar, 255)

            Dim MyRow As DataRow
            For Each MyRow In DataTable1.Rows
                cm.Parameters("@p_process_no").Value = ParamText(vProcessNo)

                cm.Parameters("@p_item").Value = MyRow("ITEM")
                cm.Parameters("@p_pack_no01").Value = MyRow("PACK_NO")
                cm.Parameters("@p_old_mat01").Value = MyRow("OLD_MAT_CODE")
                cm.Parameters("@p_old_spec01").Value = MyRow("OLD_MAT_SPEC")
                cm.Parameters("@p_old_size01").Value = MyRow("OLD_SIZE")
                ' The old and new quantity and weight both come from the same QTY and WT columns.
                cm.Parameters("@p_old_qty01").Value = MyRow("QTY")
                cm.Parameters("@p_old_wt01").Value = MyRow("WT")
                cm.Parameters("@p_new_mat01").Value = MyRow("NEW_MAT_CODE")
                cm.Parameters("@p_new_spec01").Value = MyRow("NEW_MAT_SPEC")
                cm.Parameters("@p_new_size01").Value = MyRow("NEW_SIZE")
                cm.Parameters("@p_new_qty01").Value = MyRow("QTY")
                cm.Parameters("@p_new_wt01").Value = MyRow("WT")

                cm.ExecuteNonQuery()

                ' Each returned number is sent with the next row, so every row shares one process
                ' number. With three rows, row 1 sends the box value and gets back N, and rows 2
                ' and 3 send N.
                vProcessNo = cm.Parameters("@p_process_no_out").Value
            Next

            ' If any call throws, Commit is never reached. Closing the connection in Finally then
            ' rolls back the open transaction, so no row is kept.
            tn.Commit()

            ' Shows the final process number. For an empty grid the loop never runs, and the box
            ' keeps its previous value.
            TbxProcessNo.Text = vProcessNo

            MsgBox("Data Save Completed.")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        ' ClearControl leaves the process number untouched, so it is emptied here to start a new
        ' entry.
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()
    End Sub

    ''' <summary>
    ''' Reopens a saved process. ClearControl runs first so the Fill below loads into an empty table
    ''' and does not merge with rows already there.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ClearControl()

        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            Exit Sub
        End If

        Try
            Dim da As SqlDataAdapter

            da = New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The aliases match DataTable1's column names so the rows go straight into the grid.
            ' The header columns repeat on every row, and style 103 formats the date as
            ' dd/mm/yyyy.
            da.SelectCommand.CommandText = " select PROCESS_NO, convert(VARCHAR(10),PROCESS_DATE,103) PROCESS_DATE, REF_NO, REMARK " & _
                                         " " & vbTab & ", ITEM, PACK_NO, OLD_MAT OLD_MAT_CODE, OLD_SPEC OLD_MAT_SPEC, OLD_SIZE, OLD_QTY QTY, OLD_WT WT " & _
                                         vbTab & ", NEW_MAT NEW_MAT_CODE, NEW_SPEC NEW_MAT_SPEC, NEW_SIZE, NEW_QTY, NEW_WT " & _
                                         " from CS_CHG_SPEC_SIZE_FG " & _
                                         " where CANCEL_FLAG is null " & _
                                         "   and PROCESS_NO = @PROCESS_NO "
            da.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

            ' With sqlconn closed, Fill opens and closes the connection itself. That is why no
            ' Finally is needed here.
            da.Fill(DataTable1)
            If DataTable1.Rows.Count > 0 Then
                ' The header values are taken from the first row, since every row of one process
                ' carries the same header.
                TbxProcessNo.Text = DataTable1.Rows(0)("PROCESS_NO").ToString
                TbxProcessDate.Text = DataTable1.Rows(0)("PROCESS_DATE").ToString
                TbxRefNo.Text = DataTable1.Rows(0)("REF_NO").ToString
                TbxRemark.Text = DataTable1.Rows(0)("REMARK").ToString

                ' Save stays off for a loaded process until ClearControl runs again.
                BtnSave.Enabled = False
            Else
                MsgBox("This [Process No.] not Found.")
                TbxProcessNo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TbxRefNo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRefNo.EditValueChanged

    End Sub

End Class
