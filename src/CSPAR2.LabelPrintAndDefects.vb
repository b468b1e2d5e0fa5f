' Handles the label-printing and defect side of the packing form: it cancels a packing result,
' previews finished-goods and coil labels, and builds defect rows. Every action reads the order
' sheet number and job number from the form's inputs and talks to the database through the shared
' sqlconn field. The cancel action opens and closes that connection itself. The previews instead
' rely on SqlDataAdapter.Fill, which opens a closed connection and closes it again. The 2D coil
' label adds a byte column to the report data after filling it and stores a Data Matrix GIF per
' row, while the defect builder copies over-quantity rows from DataTable1 into DataTable_defect.
Imports FenvoRix.ClassFunction
Imports System.Data.SqlClient

Partial Public Class CSPAR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The procedure runs only when the user answers Yes; on No nothing is sent and the inputs stay
    ''' as they are.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CS_PACKING_RESULT_CANCEL]"
                sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                ' Val turns blank or non-numeric text into 0, and "12abc" into 12, so a bad use
                ' quantity is sent as a number instead of raising an error.
                sqlcomm.Parameters.AddWithValue("@p_USE_QTY", Val(TbxUseQty.Text.Trim))
                ' The material weight is taken from the ACTUAL_WT column of whatever rows
                ' DataTable1 holds at the moment of cancelling.
                sqlcomm.Parameters.AddWithValue("@p_MAT_USE_WT", GetSummaryField(DataTable1, "ACTUAL_WT"))
                sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                sqlcomm.ExecuteNonQuery()

                MsgBox("Data Cancelled.")
                ' The reset runs only after the procedure succeeds; a failure jumps to Catch and
                ' leaves the inputs filled so the user can retry. Clearing the job list and
                ' focusing the order sheet box makes the next entry start from the order sheet.
                Call ClearControl()
                Me.TbxOrderSheetNo.Text = ""
                Me.CboJobNo.Text = ""
                Me.CboJobNo.Properties.Items.Clear()
                Me.TbxOrderSheetNo.Focus()
            Catch ex As Exception
                ' Any failure, whether opening the connection or running the procedure, is only
                ' shown as a message; nothing is rolled back here.
                MsgBox(ex.Message)
            Finally
                ' Closing in Finally leaves sqlconn closed on both paths, so the later Fill calls
                ' find it closed and manage it themselves.
                sqlconn.Close()
            End Try

        End If
    End Sub

    Private Sub BtnPreview2MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2MC.Click
        Dim rpt As New CSR030F_TEMP_FG_LABEL
        Try
            Dim sqlcomm As New SqlDataAdapter
            sqlcomm.SelectCommand = sqlconn.CreateCommand
            ' The *= conditions are old-style outer joins: goods rows are kept even when the
            ' customer, PO, part or mother coil has no match, and those columns come back null.
            ' The material join is an inner join, so goods without a matching material row are
            ' dropped. Rows with CANCEL_FLAG set are excluded, and packs print in PACK_NO order.
            sqlcomm.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO " & _
                                                "   	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                                "   	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB " & _
                                                "   FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                "   WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "     AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "     AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                                "     AND FG.PART_CODE *= P.PART_CODE " & _
                                                "     AND FG.MAT_NO *= MC.MAT_NO " & _
                                                "     AND FG.CANCEL_FLAG IS NULL " & _
                                                "     AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                                                "     AND FG.JOB_NO = @JOB_NO" & _
                                                "   ORDER BY FG.PACK_NO  "
            sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)
            ' Fill opens sqlconn if it is closed and closes it afterwards, so no explicit Open is
            ' needed here.
            sqlcomm.Fill(rpt.DataTable1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Supplies the Data Matrix payload for a row. A DBNull BARCODE becomes "" through ToString,
    ''' and a row without a BARCODE column raises an error.
    ''' </summary>
    Public Function Pack2DStr(ByVal row As DataRow) As String
        Dim str As String = ""
        str = row("BARCODE").ToString
        Return str
    End Function

    Private Sub BtnPreview3MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3MC.Click
        ' Customers DN1 and DN2 (after trimming, so " DN1 " also matches) get the 2D coil label
        ' with Data Matrix images. Every other customer gets the plain coil label built from the
        ' same stored procedure.
        If TbxCustCode.Text.Trim = "DN1" Or TbxCustCode.Text.Trim = "DN2" Then
            Try
                Dim sqlcomm As New SqlDataAdapter
                sqlcomm.SelectCommand = sqlconn.CreateCommand
                sqlcomm.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlcomm.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
                sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
                sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)
                Dim rpt As New CSR030D_COIL_LABEL_2D
                sqlcomm.Fill(rpt.DataSet1)


                Dim encoder As New DataMatrix.net.DmtxImageEncoder()
                Dim options As New DataMatrix.net.DmtxImageEncoderOptions()
                ' Each barcode cell is 2 units wide with a 2-unit quiet margin, drawn black on
                ' white.
                options.ModuleSize = 2
                options.MarginSize = 2
                options.ForeColor = System.Drawing.Color.Black
                options.BackColor = System.Drawing.Color.White


                'สร้าง Column รองรับ Column เก็บ Barcode 2D
                Dim dc As New DataColumn()
                dc.ColumnName = "barcode2d"
                dc.DataType = Type.GetType("System.Byte[]")
                ' The column is added after Fill, so it is empty on every row until the loop below
                ' writes the image bytes the report reads.
                rpt.DataSet1.Tables(0).Columns.Add(dc)


                Dim str As String = ""
                For iRow = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                    Dim row As DataRow = rpt.DataSet1.Tables(0).Rows(iRow)


                    str = Pack2DStr(row)
                    Dim ms As New System.IO.MemoryStream
                    ' An empty BARCODE is encoded as a single space, so every row still receives
                    ' an image.
                    Dim BCImage As System.Drawing.Bitmap = encoder.EncodeImage(IIf(str = "", " ", str), options)
                    ' The bitmap is saved as GIF into the memory stream and disposed at once. The
                    ' encoded bytes stay in the stream.
                    BCImage.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                    BCImage.Dispose()

                    ' The bytes are written back by index into the same table the row was read
                    ' from.
                    rpt.DataSet1.Tables(0).Rows(iRow).Item("barcode2d") = ms.ToArray

                Next

                ' ShowPreview returns without waiting, unlike the modal ShowPreviewDialog used in
                ' the other branch.
                rpt.ShowPreview()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' The non-DN path uses a different label layout and no image column.
            Dim rpt As New CSR030D_COIL_LABEL_1
            Try
                Dim sqlcomm As New SqlDataAdapter
                sqlcomm.SelectCommand = sqlconn.CreateCommand
                sqlcomm.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlcomm.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
                sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
                sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)

                sqlcomm.Fill(rpt.DataSet1)
                rpt.ShowPreviewDialog()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnPreview2A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2A4.Click
        ' Runs the same finished-goods query as the small label preview but binds it to the A4
        ' layout.
        Dim rpt As New CSR030F_TEMP_FG_LABEL_A4
        Try
            Dim sqlcomm As New SqlDataAdapter
            sqlcomm.SelectCommand = sqlconn.CreateCommand
            sqlcomm.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO " & _
                                                "   	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                                "   	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB " & _
                                                "   FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                "   WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "     AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "     AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                                "     AND FG.PART_CODE *= P.PART_CODE " & _
                                                "     AND FG.MAT_NO *= MC.MAT_NO " & _
                                                "     AND FG.CANCEL_FLAG IS NULL " & _
                                                "     AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                                                "     AND FG.JOB_NO = @JOB_NO" & _
                                                "   ORDER BY FG.PACK_NO  "
            sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)
            sqlcomm.Fill(rpt.DataTable1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Produces the same 2D coil label as the DN1/DN2 branch of BtnPreview3MC_Click, but without
    ''' checking the customer code.
    ''' </summary>
    Private Sub BtnPrintCoilLabel2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintCoilLabel2D.Click


        Try
            Dim sqlcomm As New SqlDataAdapter
            sqlcomm.SelectCommand = sqlconn.CreateCommand
            sqlcomm.SelectCommand.CommandType = CommandType.StoredProcedure
            sqlcomm.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)
            Dim rpt As New CSR030D_COIL_LABEL_2D
            sqlcomm.Fill(rpt.DataSet1)


            Dim encoder As New DataMatrix.net.DmtxImageEncoder()
            Dim options As New DataMatrix.net.DmtxImageEncoderOptions()
            options.ModuleSize = 2
            options.MarginSize = 2
            options.ForeColor = System.Drawing.Color.Black
            options.BackColor = System.Drawing.Color.White


            'สร้าง Column รองรับ Column เก็บ Barcode 2D
            Dim dc As New DataColumn()
            dc.ColumnName = "barcode2d"
            dc.DataType = Type.GetType("System.Byte[]")
            rpt.DataSet1.Tables(0).Columns.Add(dc)


            Dim str As String = ""
            For iRow = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                Dim row As DataRow = rpt.DataSet1.Tables(0).Rows(iRow)


                str = Pack2DStr(row)
                Dim ms As New System.IO.MemoryStream
                Dim BCImage As System.Drawing.Bitmap = encoder.EncodeImage(IIf(str = "", " ", str), options)
                BCImage.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                BCImage.Dispose()

                rpt.DataSet1.Tables(0).Rows(iRow).Item("barcode2d") = ms.ToArray

            Next

            rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' A third coil label layout fed by the same COIL_LABEL_SELECT call, with no barcode column
        ' added.
        Dim rpt As New CSR030D_COIL_LABEL_2
        Try
            Dim sqlcomm As New SqlDataAdapter
            sqlcomm.SelectCommand = sqlconn.CreateCommand
            sqlcomm.SelectCommand.CommandType = CommandType.StoredProcedure
            sqlcomm.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            sqlcomm.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            sqlcomm.SelectCommand.Parameters.AddWithValue("@JOB_NO", Me.CboJobNo.Text.Trim)

            sqlcomm.Fill(rpt.DataSet1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnMakeDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMakeDefect.Click
        ' Clearing first means each click rebuilds the defect list from the current DataTable1,
        ' and earlier defect rows are discarded.
        DataTable_defect.Clear()

        For Each row As DataRow In DataTable1.Rows
            ' Only rows where QTY exceeds TOTAL_QTY become defects; equal or lower quantities are
            ' skipped.
            If row.Item("QTY") > row.Item("TOTAL_QTY") Then
                Dim rowDefect As DataRow = DataTable_defect.NewRow
                ' ITEM is one more than FindMaxItem's result for the defect table, which grows as
                ' each row is added in this loop.
                rowDefect.Item("ITEM") = FindMaxItem(DataTable_defect, "ITEM") + 1
                ' DEFECT_NO joins the order sheet, a dash, the job number and the item as two
                ' digits with no separator. For example, order sheet "OS1", job "J5" and item 3
                ' give "OS1-J503". Items above 99 produce three digits.
                rowDefect.Item("DEFECT_NO") = TbxOrderSheetNo.Text.Trim + "-" + CboJobNo.Text.Trim + CInt(rowDefect.Item("ITEM")).ToString("00")
                rowDefect.Item("PACK_NO") = row.Item("PACK_NO")
                rowDefect.Item("CUST_PO_NO") = row.Item("ORDER_NO")
                rowDefect.Item("PART_CODE") = row.Item("PART_CODE")
                rowDefect.Item("SIZE") = row.Item("SIZE")
                ' The defect quantity is the excess: QTY 10 with TOTAL_QTY 7 gives 3. Val turns
                ' blank text into 0.
                rowDefect.Item("QTY") = Val(row.Item("QTY").ToString) - Val(row.Item("TOTAL_QTY").ToString)
                rowDefect.Item("WT") = row.Item("WT")
                rowDefect.Item("EYE") = row.Item("EYE")
                rowDefect.Item("ST_AREA") = row.Item("ST_AREA")
                ' Every defect row is assigned to the fixed warehouse code "01C3".
                rowDefect.Item("WH_CODE") = "01C3"
                rowDefect.Item("REMARK") = row.Item("REMARK")
                DataTable_defect.Rows.Add(rowDefect)
            End If
        Next

        ' Switches to the tab page that shows the freshly built defect rows.
        XtraTabControl1.SelectedTabPage = XtraTabPage4

    End Sub

    Private Sub BtnClearDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearDefect.Click
        ' Empties only the defect rows; DataTable1 is left untouched.
        DataTable_defect.Clear()
    End Sub
End Class
