' Event handlers of the CSCTR2 form keep pack totals in step with coil rows, check a scanned
' material number, and preview label reports. Coil rows sit in DataTable2 and pack rows in
' DataTable1, linked by PACK_NO. Expanding a pack, or editing a coil's weight or quantity,
' recomputes TOTAL_QTY, TOTAL_WT and, for weight edits, COIL_DETAIL on each non-deleted pack row
' with that PACK_NO. A matching Enter-key scan records the check through a stored procedure on the
' shared sqlconn connection, which the handler opens and closes itself. The preview buttons fill
' report data by order sheet number and job number.
Imports System.Data.SqlClient

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the expanded pack's totals from its coil rows, so the pack row shows current sums
    ''' as soon as its detail grid opens.
    ''' </summary>
    Private Sub GridView1_MasterRowExpanded(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles GridView1.MasterRowExpanded
        ' The opened detail view becomes the focused view, and GridView2_CellValueChanged relies
        ' on that. main_row is that view's focused coil row, whose PACK_NO selects the pack.
        Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = CType(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetDetailView(e.RowHandle, e.RelationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
        GridControl1.FocusedView = gridview
        Dim main_row As DataRow = gridview.GetDataRow(gridview.FocusedRowHandle)
        Dim TOTAL_QTY As Integer = 0
        ' Val reads the leading number of the text and gives 0 for blank or non-numeric text. For
        ' example, coils with quantities 3 and 5 give a TOTAL_QTY of 8.
        For Each row As DataRow In DataTable2.Rows
            If row("PACK_NO").ToString = main_row("PACK_NO").ToString Then
                TOTAL_QTY += Val(row("COIL_QTY").ToString)
            End If
        Next
        ' Deleted rows are skipped because reading fields of a deleted DataRow throws.
        For Each row As DataRow In DataTable1.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("PACK_NO").ToString = main_row("PACK_NO") Then
                    row("TOTAL_QTY") = TOTAL_QTY
                End If
            End If
        Next

        ' Weights are summed the same way as quantities. For example, 120.5 and 99.5 give a
        ' TOTAL_WT of 220.
        Dim TOTAL_WT As Decimal = 0
        For Each row As DataRow In DataTable2.Rows
            If row("PACK_NO").ToString = main_row("PACK_NO").ToString Then
                TOTAL_WT += Val(row("COIL_WT").ToString)
            End If
        Next

        For Each row As DataRow In DataTable1.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("PACK_NO").ToString = main_row("PACK_NO") Then
                    row("TOTAL_WT") = TOTAL_WT
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Handles edits in the coil detail grid. The pack is taken from the focused row's PACK_NO.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = CType(GridControl1.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim main_row As DataRow

        'Coil Wt 가 수정되면 ...
        If e.Column Is gridview.Columns("COIL_WT") Then
            main_row = DataTable2.Rows(0)
            Dim index As Integer = gridview.GetDataSourceRowIndex(e.RowHandle)
            ' When the coil at data source index 0 gets a non-zero weight, that weight is copied
            ' to every coil of the pack. For example, setting 150 on the first of four coils makes
            ' each coil 150 and gives a TOTAL_WT of 600. Edits to other coils change only that
            ' coil.
            If index = 0 And e.Value <> 0 Then
                For Each row As DataRow In DataTable2.Rows
                    If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                        row("COIL_WT") = Val(CType(gridview.GetFocusedRowCellValue("COIL_WT"), Object).ToString)
                    End If
                Next
            End If

            '---------------------------------------------------------
            'PACK 총 WEIGHT 계산해서 DataTable1 에 반영
            Dim TOTAL_WT As Decimal = 0
            ' The total is computed after the copy above, so it already includes the copied
            ' weights.
            For Each row As DataRow In DataTable2.Rows
                If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                    TOTAL_WT += Val(row("COIL_WT").ToString)
                End If
            Next

            For Each row As DataRow In DataTable1.Rows
                If row.RowState <> DataRowState.Deleted Then
                    If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                        row("TOTAL_WT") = TOTAL_WT
                    End If
                End If
            Next
            '--------------------------------------------------------

            ' COIL NO 취합해서 DataTable1 에 반영.
            Dim COIL_DETAIL As String = ""
            ' wOLD_COIL_WT holds the weight of the current run of equal-weight coils and
            ' COIL_LENGTH the last coil number in that run. lf_cnt is the 1-based position within
            ' the pack and end_point is the pack's coil count.
            Dim wOLD_COIL_WT As Decimal = 0
            Dim COIL_LENGTH As String = ""

            Dim arr As String()
            Dim arr_index As Integer = 0
            COIL_DETAIL = ""
            '--2010.12.13-----------------------
            Dim lf_cnt As Integer = 1
            Dim end_point As Integer = 0
            '----------------------------------
            If end_point = 0 Then
                ' Counts the pack's coils so the loop below can tell when it reaches the last one.
                For Each row As DataRow In DataTable2.Rows
                    If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                        end_point = end_point + 1
                    End If
                Next
            End If

            ' Walks the pack's coils in DataTable2 row order and merges neighbouring coils of
            ' equal weight into ranges. Each range is the first coil number, "-", the last
            ' hyphen-separated segment of the final coil in the range, " = " and the weight.
            ' Ranges are joined by commas. For example, A-1, A-2 and A-3 weighing 100, 100 and 200
            ' give "A-1-2 = 100,A-3 = 200".
            For Each row As DataRow In DataTable2.Rows
                If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                    If COIL_DETAIL = "" Then
                        If lf_cnt = end_point Then
                            ' A pack with a single coil gets just "coil = weight".
                            COIL_DETAIL = row("COIL_NO").ToString & " = " & row("COIL_WT").ToString
                        Else
                            COIL_DETAIL = row("COIL_NO").ToString
                            wOLD_COIL_WT = row("COIL_WT").ToString
                            COIL_LENGTH = row("COIL_NO").ToString
                        End If
                    Else
                        If lf_cnt = end_point Then
                            ' Weights are compared numerically. On the last coil, a different
                            ' weight closes the open run and appends the last coil as its own
                            ' "coil = weight" entry.
                            If wOLD_COIL_WT <> row("COIL_WT").ToString Then
                                ' Split on "-" keeps only the final segment as the range end. A
                                ' coil number with no hyphen is used whole.
                                arr = COIL_LENGTH.Split("-")
                                arr_index = arr.Length - 1
                                COIL_DETAIL = COIL_DETAIL & "-" & arr(arr_index) & " = " & wOLD_COIL_WT.ToString & "," & row("COIL_NO").ToString & " = " & row("COIL_WT").ToString
                            Else
                                ' A last coil with the same weight closes the run using its own
                                ' number's final segment.
                                arr = row("COIL_NO").ToString.Split("-")
                                arr_index = arr.Length - 1
                                COIL_DETAIL = COIL_DETAIL & "-" & arr(arr_index) & " = " & wOLD_COIL_WT.ToString
                                wOLD_COIL_WT = row("COIL_WT").ToString
                                COIL_LENGTH = row("COIL_NO").ToString
                            End If
                        Else
                            ' On a middle coil, a weight change closes the open run and starts a
                            ' new run at this coil.
                            If wOLD_COIL_WT <> row("COIL_WT").ToString Then
                                arr = COIL_LENGTH.Split("-")
                                arr_index = arr.Length - 1
                                COIL_DETAIL = COIL_DETAIL & "-" & arr(arr_index) & " = " & wOLD_COIL_WT.ToString & "," & row("COIL_NO").ToString
                                wOLD_COIL_WT = row("COIL_WT").ToString
                                COIL_LENGTH = row("COIL_NO").ToString
                            Else
                                ' An equal weight only extends the run, so nothing is appended
                                ' until the run ends.
                                wOLD_COIL_WT = row("COIL_WT").ToString
                                COIL_LENGTH = row("COIL_NO").ToString
                            End If
                        End If
                    End If
                    ' Counts only this pack's rows, so lf_cnt reaches end_point exactly on the
                    ' pack's last coil.
                    lf_cnt = lf_cnt + 1
                End If
            Next
            ' The finished summary replaces COIL_DETAIL on the matching non-deleted pack rows.
            For Each row As DataRow In DataTable1.Rows
                If row.RowState <> DataRowState.Deleted Then
                    If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                        row("COIL_DETAIL") = COIL_DETAIL
                    End If
                End If
            Next
            '---------------------------------------------------------
        End If


        'COIL QTY 가 수정되면 ...
        If e.Column Is gridview.Columns("COIL_QTY") Then
            main_row = DataTable2.Rows(0)
            Dim index As Integer = gridview.GetDataSourceRowIndex(e.RowHandle)

            'PACK 총 QTY 계산해서 DataTable1 에 반영
            '---------------------------------------------------------
            Dim TOTAL_QTY As Integer = 0
            ' A quantity edit only re-sums TOTAL_QTY. The weights and COIL_DETAIL are left as they
            ' are.
            For Each row As DataRow In DataTable2.Rows
                If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                    TOTAL_QTY += Val(row("COIL_QTY").ToString)
                End If
            Next

            For Each row As DataRow In DataTable1.Rows
                If row.RowState <> DataRowState.Deleted Then
                    If row("PACK_NO").ToString = CType(gridview.GetFocusedRowCellValue("PACK_NO"), Object).ToString Then
                        row("TOTAL_QTY") = TOTAL_QTY
                    End If
                End If
            Next
            '--------------------------------------------------------

        End If
    End Sub

    ''' <summary>
    ''' The check runs only on Enter with non-blank text.
    ''' </summary>
    Private Sub TbxMatNoCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxMatNoCheck.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TbxMatNoCheck.Text.Trim <> "" Then
                ' The first 11 characters of the scan are skipped and the material number is
                ' compared with the characters that follow, ignoring case. For example, material
                ' number "AB123" is matched against scan characters 12 to 16. A scan shorter than
                ' 11 plus that length is reported as a mismatch.
                If TbxMatNoCheck.Text.Trim.Length >= 11 + TbxMatNo.Text.Length AndAlso TbxMatNo.Text.Trim.ToUpper = TbxMatNoCheck.Text.Trim.ToUpper.Substring(11, TbxMatNo.Text.Length) Then
                    ' The screen shows OK and enables BtnSubmit before the save below runs. If the
                    ' save fails, that state stays as it is.
                    lblCuttingMatCheckResult.Text = "OK"
                    lblCuttingMatCheckResult.BackColor = Color.Green
                    TbxMatNoCheck.Visible = False
                    BtnSubmit.Enabled = True
                    TbxMatNoCheck.Text = ""

                    'Matno is scanned, so save 'CS_CUTTING_MAT_CHECKED_SAVE'
                    Try
                        ' sqlconn must be closed on entry, because Open on an already open
                        ' SqlConnection throws.
                        sqlconn.Open()
                        ' Command and transaction share the connection. Closing it in Finally
                        ' without a commit rolls back any uncommitted work.
                        Dim tx As SqlTransaction = sqlconn.BeginTransaction
                        Dim cmd As SqlCommand = sqlconn.CreateCommand
                        cmd.Connection = sqlconn
                        cmd.Transaction = tx
                        cmd.CommandType = CommandType.StoredProcedure
                        cmd.CommandText = "[CS_CUTTING_MAT_CHECKED_SAVE]"
                        cmd.Parameters.AddWithValue("@PLANNING_NO", TbxOrderSheetNo.Text.Trim)
                        ' The @MAT_NO parameter takes the pallet number box, not TbxMatNo.
                        cmd.Parameters.AddWithValue("@MAT_NO", TbxPalleteNo.Text.Trim)
                        cmd.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                        cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                        cmd.ExecuteNonQuery()
                        tx.Commit()

                        MsgBox("Data Save Completed.")

                        ' After a successful save, BtnSave is enabled only for customers that are
                        ' not inspection customers.
                        If IsInspectionCustomer = True Then
                            BtnSave.Enabled = False
                        Else
                            BtnSave.Enabled = True
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ' Closing in Finally leaves the shared connection closed for the other
                        ' handlers, whether the save succeeds or not.
                        sqlconn.Close()
                    End Try
                Else
                    ' A mismatch clears and shows the scan box again and disables both submit and
                    ' save until a matching scan.
                    lblCuttingMatCheckResult.Text = "NOT OK"
                    lblCuttingMatCheckResult.BackColor = Color.Red
                    TbxMatNoCheck.Text = ""
                    TbxMatNoCheck.Visible = True
                    BtnSubmit.Enabled = False
                    BtnSave.Enabled = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Previews the temporary material label for the current order sheet and job.
    ''' </summary>
    Private Sub BtnPreview1MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1MC.Click
        Dim report As New CSR030C_TEMP_LABEL
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Fill opens the closed shared connection for the query and closes it again.
            da.Fill(report.DataSet1)

            report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnPreview2MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2MC.Click
        Dim report As New CSR030F_TEMP_FG_LABEL
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' "*=" is the legacy outer-join syntax, so goods rows are kept even without a matching
            ' customer, PO, part or mother-coil row. The material join is inner, so each row needs
            ' a matching MAT_CODE. Cancelled rows and IN_TYPE '16' are excluded, and rows come out
            ' ordered by PACK_NO.
            da.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO" & _
            "    " & vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA" & _
            "    " & vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB" & _
            "    FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC" & _
            "    WHERE FG.MAT_CODE = M.MAT_CODE" & _
            "      AND FG.CUST_CODE *= C.CUST_CODE" & _
            "      AND FG.ORDER_NO *= PO.CUST_PO_NO" & _
            "      AND FG.PART_CODE *= P.PART_CODE" & _
            "      AND FG.MAT_NO *= MC.MAT_NO" & _
            "      AND FG.CANCEL_FLAG IS NULL" & _
            "      AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
            "     AND FG.JOB_NO = @JOB_NO" & _
            "     AND FG.IN_TYPE <> '16'" & _
            "   ORDER BY FG.PACK_NO  "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            da.Fill(report.DataTable1)

            report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the BARCODE column as text. A DBNull value becomes an empty string.
    ''' </summary>
    Function Pack2DStr(ByVal row As DataRow) As String
        Dim str2d As String = ""
        str2d = row("BARCODE").ToString
        Return str2d
    End Function

    Private Sub BtnPreview3MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3MC.Click
        ' Customer codes DN1 and DN2 get the label with a Data Matrix image. Every other code gets
        ' CSR030D_COIL_LABEL_1. Both read the same stored procedure.
        If (TbxCustCode.Text.Trim = "DN1") Or (TbxCustCode.Text.Trim = "DN2") Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
                da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

                Dim v_rpt As New CSR030D_COIL_LABEL_2D
                da.Fill(v_rpt.DataSet1)

                ' The encoder settings apply to every row: module and margin size 2, black on
                ' white.
                Dim encoder As New DataMatrix.net.DmtxImageEncoder()
                Dim options As New DataMatrix.net.DmtxImageEncoderOptions()
                options.ModuleSize = 2
                options.MarginSize = 2
                options.ForeColor = Color.Black
                options.BackColor = Color.White

                '----------------------------------------

                Dim c1pic As System.Data.DataColumn = New System.Data.DataColumn
                ' The byte-array column is added after Fill so the report table exists with its
                ' rows, and each row's image is stored in it.
                c1pic.ColumnName = "barcode2d"
                c1pic.DataType = Type.GetType("System.Byte[]")
                v_rpt.DataSet1.Tables(0).Columns.Add(c1pic)

                Dim d2_str As String = ""
                Dim i2 As Integer
                Dim r2 As DataRow
                Dim pic As System.Drawing.Bitmap
                Dim ms As System.IO.MemoryStream

                ' For each label row, the BARCODE text is encoded as a Data Matrix bitmap and
                ' stored as GIF bytes in barcode2d.
                For i2 = 0 To v_rpt.DataSet1.Tables(0).Rows.Count - 1
                    r2 = v_rpt.DataSet1.Tables(0).Rows(i2)
                    d2_str = Pack2DStr(r2)
                    ms = New System.IO.MemoryStream
                    ' A blank barcode is encoded as a single space, so each row still gets an
                    ' image.
                    pic = encoder.EncodeImage(IIf(d2_str = "", " ", d2_str), options)
                    pic.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                    v_rpt.DataSet1.Tables(0).Rows(i2).Item("barcode2d") = ms.ToArray
                    ' The stream and bitmap are disposed each pass, because only the byte array is
                    ' kept.
                    ms.Dispose()
                    pic.Dispose()
                Next
                '------------------------------------------
                v_rpt.ShowPreview()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Dim v_rpt As New CSR030D_COIL_LABEL_1
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
                da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ' This branch fills the same data without adding images and opens the preview as a
                ' dialog.
                da.Fill(v_rpt.DataSet1)


                v_rpt.ShowPreviewDialog()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
