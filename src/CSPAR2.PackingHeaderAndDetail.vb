' Keeps the packing header rows (DataTable1) and their coil detail rows (DataTable2) in step for
' the CSPAR2 form, matching them by PACK_NO, and loads both from SQL Server through the shared
' sqlconn. LoadPackingHeader fills the report text boxes and sets Save and Cancel from IN_FLAG.
' LoadPackingDetail fills both tables and then works out each header's TOTAL_WT, TOTAL_QTY and
' COIL_DETAIL. GridView2_CellValueChanged repeats those steps for one pack whenever a coil weight
' or quantity is edited. COIL_DETAIL groups consecutive coils of equal weight into ranges such as
' "A-1-2 = 10,A-3 = 12" by the same run-tracking steps in both places, so a change to that format
' must be made in both.
Imports System.Data.SqlClient

Partial Public Class CSPAR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every cell edit in GridView2 but acts only on COIL_WT or COIL_QTY. The pack it works
    ''' on comes from the focused row of GridControl1's focused view, so it relies on the edited row
    ''' being that focused row.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        Dim FocusView As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.FocusedView
        Dim TotalKey As DataRow, DetailKey As DataRow
        Dim indexghead As Integer

        ' For a weight edit, the new weight may first be spread over the pack; then TOTAL_WT and
        ' COIL_DETAIL are rebuilt on every header row with that PACK_NO.
        If e.Column Is FocusView.Columns("COIL_WT") = True Then
            TotalKey = DataTable2.Rows(0)
            ' indexghead is the edited row's position in the focused view's data source; only
            ' position 0 triggers the copy below.
            indexghead = FocusView.GetDataSourceRowIndex(e.RowHandle)

            ' Editing the weight at position 0 copies that weight, converted with Val, onto every
            ' non-deleted coil of the same pack. Editing any later row changes only that row. Val
            ' turns a blank or non-numeric start into 0.
            If indexghead = 0 Then

                For Each DetailKey In DataTable2.Rows
                    If DetailKey.RowState <> DataRowState.Deleted AndAlso DetailKey.Item("PACK_NO").ToString() = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                        DetailKey.Item("COIL_WT") = Val(FocusView.GetFocusedRowCellValue("COIL_WT").ToString())
                    End If
                Next

            End If

            Dim totalWT As Decimal = 0
            Dim stwt() As String
            Dim old_wt As Decimal
            Dim old_coil_no As String
            Dim current_coil_no As String
            Dim old_indexcoil As Integer
            Dim order As Integer
            Dim coil_count As Integer
            Dim header As DataRow
            Dim detail As DataRow

            ' Sums the pack's coil weights after the copy above, e.g. coils of 10, 10 and 12 give
            ' TOTAL_WT 32.
            For Each detail In DataTable2.Rows
                If detail.RowState <> DataRowState.Deleted AndAlso detail.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString() Then
                    totalWT += Val((detail.Item("COIL_WT").ToString))
                End If
            Next


            For Each header In DataTable1.Rows
                If header.RowState <> DataRowState.Deleted Then
                    If header.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                        header.Item("TOTAL_WT") = totalWT
                    End If
                End If
            Next


            ' current_coil_no is the text built so far, while old_wt and old_coil_no describe the
            ' last coil of the run that is still open.
            current_coil_no = ""
            old_wt = 0
            old_coil_no = ""
            old_indexcoil = 0

            current_coil_no = ""
            order = 1
            coil_count = 0

            ' coil_count is always 0 here, so the count always runs; order = coil_count then marks
            ' the pack's last coil.
            If coil_count = 0 Then
                For Each detail In DataTable2.Rows
                    If detail.RowState <> DataRowState.Deleted AndAlso detail.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                        coil_count += 1
                    End If
                Next
            End If

            ' Example for coils A-1 = 10, A-2 = 10, A-3 = 12: A-1 opens a run at 10 and A-2
            ' matches, so the run only moves on to A-2. A-3 is last and differs, so the run closes
            ' as "A-1-2 = 10" and "A-3 = 12" is appended, giving "A-1-2 = 10,A-3 = 12". Only the
            ' part of a coil number after its last "-" is used to close a run.
            For Each detail In DataTable2.Rows
                If detail.RowState <> DataRowState.Deleted AndAlso detail.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                    If current_coil_no = "" Then

                        ' A pack with a single coil gets just "COIL_NO = COIL_WT".
                        If order = coil_count Then
                            current_coil_no = detail.Item("COIL_NO").ToString & " = " & detail.Item("COIL_WT").ToString
                        Else
                            current_coil_no = detail.Item("COIL_NO").ToString
                            ' CoilWt counts a blank weight as 0, as the totals above do with
                            ' Val.
                            old_wt = CoilWt(detail)
                            old_coil_no = detail.Item("COIL_NO").ToString
                        End If

                    Else
                        If order = coil_count Then
                            ' When the last coil has a new weight, the open run closes with its
                            ' own last number and weight, and this coil is added on its own with
                            ' its raw COIL_WT text.
                            If old_wt <> CoilWt(detail) Then
                                stwt = old_coil_no.Split("-")
                                old_indexcoil = stwt.Length - 1

                                current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString & "," & _
                                                   detail.Item("COIL_NO").ToString & " = " & detail.Item("COIL_WT").ToString
                            Else
                                ' When the last coil has the same weight, the run ends at this
                                ' coil, so this coil's number closes it; A-1 = 10, A-2 = 10 gives
                                ' "A-1-2 = 10".
                                stwt = detail.Item("COIL_NO").ToString.Split("-")
                                old_indexcoil = stwt.Length - 1

                                current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString
                                old_wt = CoilWt(detail)
                                old_coil_no = detail.Item("COIL_NO").ToString
                            End If
                        Else
                            ' A middle coil of equal weight extends the run without writing
                            ' anything.
                            If old_wt = CoilWt(detail) Then
                                old_wt = CoilWt(detail)
                                old_coil_no = detail.Item("COIL_NO").ToString
                            Else
                                ' When the weight changes mid-pack, the run closes and a new one
                                ' starts with this coil. A run of one coil closes with its own
                                ' number twice, e.g. A-1 = 10, A-2 = 12, A-3 = 12 gives "A-1-1 =
                                ' 10,A-2-3 = 12".
                                stwt = old_coil_no.Split("-")
                                old_indexcoil = stwt.Length - 1

                                current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString & "," & detail.Item("COIL_NO").ToString
                                old_wt = CoilWt(detail)
                                old_coil_no = detail.Item("COIL_NO").ToString
                            End If
                        End If

                    End If

                    order += 1
                End If
            Next

            ' Overwrites COIL_DETAIL every time, unlike LoadPackingDetail, which only fills blank
            ' ones.
            For Each header In DataTable1.Rows
                If header.RowState <> DataRowState.Deleted Then
                    If header.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                        header.Item("COIL_DETAIL") = current_coil_no
                    End If
                End If
            Next

        End If

        ' A quantity edit recomputes only TOTAL_QTY; the weight copy and COIL_DETAIL are left
        ' untouched.
        If e.Column Is FocusView.Columns("COIL_QTY") = True Then
            TotalKey = DataTable2.Rows(0)
            indexghead = FocusView.GetDataSourceRowIndex(e.RowHandle)

            Dim totalQTY As Integer = 0
            Dim header As DataRow
            Dim detail As DataRow
            For Each detail In DataTable2.Rows
                If detail.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString() Then
                    ' Val returns a Double that is rounded back to Integer on each addition, so a
                    ' fractional quantity is rounded per row.
                    totalQTY += Val((detail.Item("COIL_QTY").ToString))
                End If
            Next

            For Each header In DataTable1.Rows
                If header.RowState <> DataRowState.Deleted Then
                    If header.Item("PACK_NO").ToString = FocusView.GetFocusedRowCellValue("PACK_NO").ToString Then
                        header.Item("TOTAL_QTY") = totalQTY
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Binds the ResPartCode lookup to the parts of one material, each with its material spec, last
    ''' size and part number.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal matcode As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT P.PART_CODE, M.MAT_SPEC, P.LAST_SIZE, P.PART_NO " & vbNewLine & _
                                           " FROM CS_PART_CODE P, CS_MATERIAL M " & vbNewLine & _
                                           " WHERE P.MAT_CODE = M.MAT_CODE " & vbNewLine & _
                                           " AND P.MAT_CODE = @MATCODE "
            da.SelectCommand.Parameters.AddWithValue("@MATCODE", matcode)
            Dim dt As New DataTable
            Dim newrow As DataRow
            ' The blank row is added while the table still has no columns. Fill then adds the
            ' columns and appends the query rows after it, so the list starts with an empty entry.
            newrow = dt.NewRow()
            dt.Rows.InsertAt(newrow, 0)
            ' Fill opens sqlconn itself when it is closed and closes it again. The Finally closes
            ' it in any case, including after an error shown by the message box.
            da.Fill(dt)
            ResPartCode.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its empty state. ActualPackDate gets THDateNow, the other text boxes are
    ''' blanked, tab page 3 is disabled, Save is enabled and Cancel disabled; these are the same
    ''' states LoadPackingHeader changes when IN_FLAG is "*".
    ''' </summary>
    Private Sub ClearControl()
        TbxActualPackDate.Text = THDateNow()
        TbxIssuedDate.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxPalleteNo.Text = ""
        TbxPONo.Text = ""
        TbxCondition.Text = ""

        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""

        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatTemper.Text = ""
        TbxMatAlloy.Text = ""
        TbxMatID.Text = ""
        TbxMatOD.Text = ""
        TbxCutL.Text = ""
        TbxUseL.Text = ""

        TbxScrapTo.Text = ""
        TbxEYE.Text = ""

        TbxPalleteNo_R.Text = ""
        TbxPONo_R.Text = ""
        TbxBeforeQty.Text = ""
        TbxBeforeWt.Text = ""
        TbxUseQty_R.Text = ""
        TbxUseWt_R.Text = ""
        TbxRemainQty_R.Text = ""
        TbxRemainWt_R.Text = ""

        XtraTabPage3.PageEnabled = False

        TbxMatCode.Text = ""

        BtnSave.Enabled = True
        BtnCancel.Enabled = False

        ' Clears the rows of every table in DataSet1; the tables' columns remain.
        Me.DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Fills the CboJobNo drop-down with the job numbers of one order sheet, limited to uncancelled
    ''' rows of JOB_TYPE 3.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' Convert(int, JOB_NO) sorts numerically, so "10" comes after "9". A selected JOB_NO
            ' that is not an integer makes the query fail, and the error message is shown instead.
            sqlcomm.CommandText = "select ORDER_SHEET_NO, JOB_NO" & _
                            " from CS_ORDER_SHEET" & _
                            " where CANCEL_FLAG is null and JOB_TYPE = 3 and ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                            " order by Convert(int,JOB_NO)"
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcomm.ExecuteReader

            ' The list is cleared only after the query has run, so a failing query leaves the
            ' previous entries in place.
            Me.CboJobNo.Properties.Items.Clear()

            While dr.Read = True
                Me.CboJobNo.Properties.Items.Add(dr("JOB_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the open data reader.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the packing-order row for one order sheet and job in the report text boxes; when no
    ''' row exists, nothing is changed.
    ''' </summary>
    Private Sub LoadPackingHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim inflag As String = ""
        Dim success As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' Style 103 returns the dates as dd/mm/yyyy text.
            sqlcomm.CommandText = " select ORDER_SHEET_NO, JOB_NO, CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE " & _
                                  " 	, IN_FLAG, BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT " & _
                                  " 	, CONVERT(VARCHAR(10),ACTUAL_PACK_DATE,103) ACTUAL_PACK_DATE, CANCEL_FLAG " & _
                                  " from CS_PACKING_ORDER " & _
                                  " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcomm.ExecuteReader
            If dr.Read = True Then

                inflag = dr("IN_FLAG").ToString
                ' IN_FLAG "*" shows the stored actual pack date; any other value, including null,
                ' shows THDateNow.
                If inflag = "*" Then
                    TbxActualPackDate.Text = dr("ACTUAL_PACK_DATE").ToString
                Else
                    TbxActualPackDate.Text = THDateNow()
                End If

                TbxIssuedDate.Text = dr("ISSUED_DATE").ToString

                ' The pallet and PO numbers are copied from the form's other text boxes, not read
                ' from the query, so they show whatever those boxes hold when this runs.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text
                TbxBeforeQty.Text = dr("BEFORE_QTY").ToString
                TbxBeforeWt.Text = dr("BEFORE_WT").ToString
                TbxUseQty_R.Text = dr("USE_QTY").ToString
                TbxUseWt_R.Text = dr("USE_WT").ToString
                TbxRemainQty_R.Text = dr("REMAIN_QTY").ToString
                TbxRemainWt_R.Text = dr("REMAIN_WT").ToString

                If inflag = "*" Then
                    XtraTabPage3.PageEnabled = True
                End If

                success = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Outside the Try, so it runs after the connection is closed. If the read failed before
        ' IN_FLAG was taken, inflag is still "" and the buttons are left as they were.
        If inflag = "*" Then
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Loads the pack headers into DataTable1 and, for coil orders, the coils into DataTable2, then
    ''' fills each header's totals and COIL_DETAIL. Fill opens and closes sqlconn as needed.
    ''' </summary>
    Private Sub LoadPackingDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "CSPAR2_LOAD_DETAIL"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            DataTable1.Clear()
            da.Fill(DataTable1)

            If DataTable1.Rows.Count > 0 Then
                ' Only the first header's SIZE decides, case-insensitively, whether the order is
                ' handled as coils.
                If DataTable1.Rows(0)("SIZE").ToString.ToUpper.Contains("COIL") = True Then
                    Dim da2 As New SqlDataAdapter
                    da2.SelectCommand = sqlconn.CreateCommand
                    da2.SelectCommand.CommandType = CommandType.StoredProcedure
                    da2.SelectCommand.CommandText = "CSPAR2_LOAD_COIL_DETAIL"
                    da2.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                    da2.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                    DataTable2.Clear()
                    da2.Fill(DataTable2)

                    GridView1.CollapseAllGroups()
                    GridView1.CollapseAllDetails()
                    GridView1.ExpandAllGroups()
                    ExpandAllRows(GridView1)

                    GridView2.CollapseAllGroups()
                    GridView2.ExpandAllGroups()
                Else
                    ' For non-coil orders, the header totals are the actual piece count and
                    ' weight.
                    For Each dr As DataRow In DataTable1.Rows
                        dr("TOTAL_QTY") = dr("ACTUAL_PC")
                        dr("TOTAL_WT") = dr("ACTUAL_WT")
                    Next
                End If
            End If

            ' Any header with an OUT_NO disables Cancel. LoadPackingHeader enables Cancel when
            ' IN_FLAG is "*", so the final state depends on which of the two runs last.
            For Each dr As DataRow In DataTable1.Rows
                If dr("OUT_NO").ToString <> "" Then
                    BtnCancel.Enabled = False
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The branch below depends on whether DataTable2 holds rows, not on SIZE. It recomputes
        ' each non-deleted header's totals from its coils, e.g. coils 10 and 12 with quantity 1
        ' each give TOTAL_WT 22 and TOTAL_QTY 2. The running totals reset after each header.
        Dim totalwt As Decimal = 0, totalQty As Integer = 0
        If DataTable2.Rows.Count > 0 Then
            'คำนวณ Total Qty และ Total Weight
            For Each header As DataRow In DataTable1.Rows
                If header.RowState <> DataRowState.Deleted Then
                    For Each detail As DataRow In DataTable2.Rows
                        If detail.RowState <> DataRowState.Deleted Then
                            If detail.Item("PACK_NO").ToString = header.Item("PACK_NO").ToString Then
                                totalwt = totalwt + Val((detail.Item("COIL_WT").ToString))
                                totalQty += Val((detail.Item("COIL_QTY").ToString))
                            End If
                        End If
                    Next

                    header.Item("TOTAL_WT") = totalwt
                    header.Item("TOTAL_QTY") = totalQty

                    totalwt = 0
                    totalQty = 0

                End If
            Next
        Else
            For Each dr As DataRow In DataTable1.Rows
                dr("TOTAL_QTY") = dr("ACTUAL_PC")
                dr("TOTAL_WT") = dr("ACTUAL_WT")
            Next
        End If


        Dim old_wt As Decimal = 0
        Dim old_coil_no As String = ""
        Dim current_coil_no As String = ""
        Dim old_indexcoil As Integer = 0
        Dim stwt() As String
        Dim order As Integer = 1
        Dim coil_count As Integer = 0


        'นับ Row ดีเทล แล้วเอา 
        current_coil_no = ""
        order = 1

        ' Here coil_count counts the detail rows that match any header, across all packs. Both
        ' order and coil_count are set again for each pack in the loop below, so order =
        ' coil_count is reached on the last coil of each pack.
        If coil_count = 0 Then
            For Each header As DataRow In DataTable1.Rows
                For Each detail As DataRow In DataTable2.Rows
                    If detail.Item("PACK_NO").ToString = header.Item("PACK_NO").ToString Then
                        coil_count += 1
                    End If
                Next
            Next
        End If


        ' For each header, coil_count is recounted from that pack's non-deleted coils and order
        ' restarts at 1. COIL_DETAIL is then built by the same run rules as in
        ' GridView2_CellValueChanged.
        For Each header As DataRow In DataTable1.Rows
            order = 1
            coil_count = 0
            For Each detail As DataRow In DataTable2.Rows
                If detail.RowState <> DataRowState.Deleted AndAlso detail.Item("PACK_NO").ToString = header.Item("PACK_NO").ToString Then
                    coil_count += 1
                End If
            Next
            For Each detail As DataRow In DataTable2.Rows
                If detail.RowState <> DataRowState.Deleted Then
                    ' A COIL_DETAIL already returned by CSPAR2_LOAD_DETAIL is kept; only blank
                    ' ones are built here.
                    If header.Item("COIL_DETAIL").ToString = "" Then
                        If detail.Item("PACK_NO").ToString = header.Item("PACK_NO").ToString Then
                            If current_coil_no = "" Then
                                If order = coil_count Then
                                    current_coil_no = detail.Item("COIL_NO").ToString & " = " & detail.Item("COIL_WT").ToString
                                Else
                                    current_coil_no = detail.Item("COIL_NO").ToString
                                    old_wt = CoilWt(detail)
                                    old_coil_no = detail.Item("COIL_NO").ToString
                                End If
                            Else
                                If order = coil_count Then
                                    If old_wt <> CoilWt(detail) Then
                                        stwt = old_coil_no.Split("-")
                                        old_indexcoil = stwt.Length - 1
                                        current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString & "," & _
                                                           detail.Item("COIL_NO").ToString & " = " & detail.Item("COIL_WT").ToString
                                    Else
                                        stwt = detail.Item("COIL_NO").ToString.Split("-")
                                        old_indexcoil = stwt.Length - 1
                                        current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString
                                        old_wt = CoilWt(detail)
                                        old_coil_no = detail.Item("COIL_NO").ToString
                                    End If
                                Else
                                    If old_wt = CoilWt(detail) Then
                                        old_wt = CoilWt(detail)
                                        old_coil_no = detail.Item("COIL_NO").ToString
                                    Else
                                        stwt = old_coil_no.Split("-")
                                        old_indexcoil = stwt.Length - 1
                                        current_coil_no = current_coil_no & "-" & stwt(old_indexcoil) & " = " & old_wt.ToString & "," & detail.Item("COIL_NO").ToString
                                        old_wt = CoilWt(detail)
                                        old_coil_no = detail.Item("COIL_NO").ToString
                                    End If
                                End If
                            End If

                            order += 1
                        End If
                    End If
                End If
            Next

            If header.Item("COIL_DETAIL").ToString = "" Then
                header.Item("COIL_DETAIL") = current_coil_no
            End If
            ' Reset so the next header starts a new string. old_wt and old_coil_no carry over, but
            ' the next pack's first coil sets them again whenever that pack has more than one
            ' coil.
            current_coil_no = ""
        Next

    End Sub

    ''' <summary>
    ''' Reads COIL_WT of a detail row as Decimal. A blank or null weight counts as 0.
    ''' </summary>
    Private Function CoilWt(ByVal detail As DataRow) As Decimal
        ' ToString turns a DBNull weight into "", which the next line treats as 0.
        Dim wt As String = detail.Item("COIL_WT").ToString
        If wt.Trim = "" Then Return 0
        ' CDec follows the current culture and throws on text that is not a number. Val, used for
        ' the totals, reads only a leading number with "." as the decimal point.
        Return CDec(wt)
    End Function
End Class
