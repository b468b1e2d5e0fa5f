Imports System.Data.SqlClient

''' <summary>
''' Adjust in: puts finished-goods packs or mother coils that are out of stock (OUT_FLAG '*') back
''' into stock under an adjust-in number, the reverse of CSCHSTK3 (adjust out). Saved through
''' [CS_ADJUST_IN_HEADER] and [CS_ADJUST_IN_DETAIL] in one transaction; a saved row is taken back
''' with [CS_ADJUST_IN_CANCEL]. The Report tab shows CSCHSTK5_Report for the number.
''' </summary>
Public Class CSCHSTK5

    ''' <summary>
    ''' Re-enables this form's menu entry when the form closes.
    ''' </summary>
    Private Sub CSCHSTK5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSCHSTK5.Enabled = True
    End Sub

    ''' <summary>
    ''' Points the shared connection at the configured database, starts the date at today and binds
    ''' the viewer to CSCHSTK5_Report once; BtnView only adds parameters afterwards.
    ''' </summary>
    Private Sub CSCHSTK5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        TbxDate.Text = DateFunction.THDateNow()
        ReportViewerMini1.InitReport(New CSCHSTK5_Report)
    End Sub

    ''' <summary>
    ''' Empties only the pack entry fields, so the rows already in the grid and the header fields
    ''' stay.
    ''' </summary>
    Private Sub ClearDetail()
        TbxPackNo.Text = ""
        TbxMatCode.Text = ""
        TbxSpec.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
    End Sub

    ''' <summary>
    ''' Puts the form back into new-entry mode: re-enabling Save is what makes BtnDel only remove
    ''' grid rows again instead of cancelling saved ones.
    ''' </summary>
    Private Sub ClearControl()
        BtnSave.Enabled = True
        ClearDetail()
        TbxProcessNo.Text = ""
        TbxRemark.Text = ""
        TbxDate.Text = DateFunction.THDateNow()
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Looks the number up as a finished-goods pack first, then as a mother coil, among those that
    ''' are out of stock. The type goes into TbxPackNo.Tag ("FG" or "MC").
    ''' </summary>
    Private Sub LoadDetail()
        ' Only the first row returned is examined, so a number present as both a pack and a coil
        ' is judged by whichever row comes first.
        Try
            sqlconn.Open()
            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = " SELECT 'FG' TYPE, FG.PACK_NO, FG.MAT_CODE, M.MAT_SPEC, FG.SIZE, FG.IN_QTY QTY, FG.IN_WT WT, FG.OUT_FLAG " & _
                " FROM CS_FINISH_GOODS FG LEFT JOIN CS_MATERIAL M ON FG.MAT_CODE = M.MAT_CODE WHERE FG.PACK_NO = @PACK_NO " & _
                " UNION SELECT 'MC' TYPE, MC.MAT_NO PACK_NO, MC.MAT_CODE, M.MAT_SPEC, MC.SIZE, MC.IN_QTY QTY, MC.IN_WT WT, MC.OUT_FLAG " & _
                " FROM CS_MOTHER_COIL MC LEFT JOIN CS_MATERIAL M ON MC.MAT_CODE = M.MAT_CODE WHERE MC.MAT_NO = @PACK_NO "
            Cmd.Parameters.AddWithValue("@PACK_NO", TbxPackNo.Text.Trim)
            Dim DR As SqlDataReader = Cmd.ExecuteReader
            ' A number that is missing or still in stock clears the detail, leaving TbxMatCode
            ' empty so BtnAdd refuses it.
            If Not DR.Read Then
                MsgBox("This Pallete No. Not Found")
                ClearDetail()
            ElseIf DR("OUT_FLAG").ToString <> "*" Then
                MsgBox("This Pallete No. is in Stock.")
                ClearDetail()
            Else
                ' The type kept in the Tag is what BtnAdd writes into the TYPE column of the row.
                TbxPackNo.Tag = DR("TYPE").ToString
                TbxMatCode.Text = DR("MAT_CODE").ToString
                TbxSpec.Text = DR("MAT_SPEC").ToString
                TbxSize.Text = DR("SIZE").ToString
                TbxQty.Text = DR("QTY").ToString
                TbxWt.Text = DR("WT").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the packs of a saved adjust-in number; a saved number cannot be saved again.
    ''' </summary>
    Private Sub LoadTable(ByVal ProcessNo As String)
        ' The grid is emptied before the not-found check, so a wrong number never leaves another
        ' number's rows on screen.
        Try
            Dim Da As New SqlDataAdapter
            Da.SelectCommand = sqlconn.CreateCommand
            Da.SelectCommand.CommandText = " SELECT I.ITEM, I.PACK_NO, I.TYPE, I.MAT_CODE, M.MAT_SPEC, I.SIZE, I.QTY, I.WT, CONVERT(VARCHAR(10), H.ADJ_DATE, 103) ADJ_DATE, H.REMARK " & _
                " FROM CS_ADJUST_IN H INNER JOIN CS_ADJUST_IN_ITEM I ON H.PROCESS_NO = I.PROCESS_NO " & _
                " LEFT JOIN CS_MATERIAL M ON I.MAT_CODE = M.MAT_CODE " & _
                " WHERE H.PROCESS_NO = @PROCESS_NO ORDER BY I.ITEM "
            Da.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", ProcessNo)
            Dim DT As New DataTable
            Da.Fill(DT)
            DataSet1.Clear()
            If DT.Rows.Count < 1 Then
                MsgBox("This Process No. Not Found.")
                ClearControl()
                Return
            End If
            For Each R As DataRow In DT.Rows
                ' Values are added by position, so their order must match DataTable1's columns:
                ' ITEM, PACK_NO, TYPE, MAT_CODE, MAT_SPEC, SIZE, QTY, WT.
                DataTable1.Rows.Add(R("ITEM"), R("PACK_NO"), R("TYPE"), R("MAT_CODE"), R("MAT_SPEC"), R("SIZE"), R("QTY"), R("WT"))
            Next
            ' Date and remark come from the header, so every row carries the same values and the
            ' first row is enough.
            TbxDate.Text = DT.Rows(0)("ADJ_DATE").ToString
            TbxRemark.Text = DT.Rows(0)("REMARK").ToString
            ' A disabled Save marks the grid as a saved number; BtnDel checks this flag to decide
            ' whether to cancel through the database.
            BtnSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        If TbxProcessNo.Text.Trim <> "" Then LoadTable(TbxProcessNo.Text.Trim)
    End Sub

    Private Sub TbxPackNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPackNo.Leave
        If TbxPackNo.Text.Trim = "" Then Return
        LoadDetail()
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' An empty MAT_CODE means LoadDetail did not accept the number, so this also blocks packs
        ' that were not found or are in stock.
        If TbxPackNo.Text.Trim = "" Or TbxMatCode.Text = "" Then
            MsgBox("Please Fill [Pallet No.] before Add.")
            TbxPackNo.Focus()
            Return
        End If
        For Each DR As DataRow In DataTable1.Rows
            If DR("PACK_NO").ToString = TbxPackNo.Text.Trim Then
                MsgBox("This Item was already Added.")
                Return
            End If
        Next
        ' The new item number is the row count plus one: with two rows the pack becomes item 3.
        DataTable1.Rows.Add(DataTable1.Rows.Count + 1, TbxPackNo.Text.Trim, TbxPackNo.Tag, TbxMatCode.Text, TbxSpec.Text, TbxSize.Text, TbxQty.Text, TbxWt.Text)
        ClearDetail()
        TbxPackNo.Focus()
    End Sub

    ''' <summary>
    ''' Removes the focused row; when the adjust-in is saved, its pack goes out of stock again.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView2.FocusedRowHandle < 0 Then Return
        Dim PackNo As String = GridView2.GetFocusedRowCellValue("PACK_NO").ToString
        ' Only a saved number reaches the database; an unsaved grid just loses the row.
        If Not BtnSave.Enabled Then
            Try
                sqlconn.Open()
                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandType = CommandType.StoredProcedure
                Cmd.CommandText = "[CS_ADJUST_IN_CANCEL]"
                Cmd.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim)
                Cmd.Parameters.AddWithValue("@P_PACK_NO", PackNo)
                Cmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                Cmd.ExecuteNonQuery()
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On a failed cancel the row is kept, so the grid still matches what is stored.
                Return
            Finally
                sqlconn.Close()
            End Try
        End If
        DataTable1.Rows(GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle)).Delete()
        ' AcceptChanges removes the deleted row from Rows, so the count and indexes in the
        ' renumbering loop cover only the remaining rows.
        DataTable1.AcceptChanges()
        ' Renumbers items from 1 without gaps: deleting item 2 of 1, 2, 3 leaves 1, 2.
        For I As Integer = 0 To DataTable1.Rows.Count - 1
            DataTable1.Rows(I)("ITEM") = I + 1
        Next
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill [Pack No.] before Save.")
            TbxPackNo.Focus()
            Return
        End If
        ' The header and every detail row share one transaction; an exception before Commit jumps
        ' to the Catch, so nothing is committed.
        Try
            sqlconn.Open()
            Dim Tran As SqlTransaction = sqlconn.BeginTransaction
            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.Transaction = Tran
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[CS_ADJUST_IN_HEADER]"
            ' An empty process number goes in as NULL; the number actually used is whatever the
            ' procedure returns in @P_OUT_PROCESS_NO.
            Cmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
            Cmd.Parameters.AddWithValue("@P_ADJ_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
            Cmd.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            Cmd.Parameters.AddWithValue("@p_user_id", LoginUser)
            Cmd.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
            Cmd.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
            Cmd.ExecuteNonQuery()
            ' Every detail row is filed under this returned number, not under the text typed in
            ' the box.
            Dim ProcessNo As String = Cmd.Parameters("@P_OUT_PROCESS_NO").Value.ToString

            ' One command is reused for all rows; only @P_ITEM and @P_PACK_NO change between
            ' calls.
            Dim Cmd2 As SqlCommand = sqlconn.CreateCommand
            Cmd2.Transaction = Tran
            Cmd2.CommandType = CommandType.StoredProcedure
            Cmd2.CommandText = "[CS_ADJUST_IN_DETAIL]"
            Cmd2.Parameters.AddWithValue("@P_PROCESS_NO", ProcessNo)
            Cmd2.Parameters.Add("@P_ITEM", SqlDbType.Int)
            Cmd2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            Cmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            For Each DR As DataRow In DataTable1.Rows
                Cmd2.Parameters("@P_ITEM").Value = DR("ITEM")
                Cmd2.Parameters("@P_PACK_NO").Value = DR("PACK_NO")
                Cmd2.ExecuteNonQuery()
            Next
            Tran.Commit()
            ' Showing the returned number and disabling Save turns the form into a saved number,
            ' which BtnView reports on and BtnDel cancels against.
            TbxProcessNo.Text = ProcessNo
            BtnSave.Enabled = False
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is filtered by the number in the box, so an unsaved adjust-in has no
            ' number to report on.
            ReportViewerMini1.AddParameterWithValue("InNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
