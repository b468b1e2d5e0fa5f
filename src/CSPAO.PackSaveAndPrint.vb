' Runs a packing-order screen. An order sheet number is checked against non-cancelled order sheets
' before the job list is built, and leaving the job box loads the job detail, the packing header
' and the existing pack rows. Packs are split into DataTable1 rows and edited in the grid, where
' the quantity is held to the delivery pieces. Saving writes one header call and one detail call
' per row, all in a single transaction. Other buttons cancel the packing order, open a report
' viewer and preview labels, one of which draws a Data Matrix image for each row. Every handler
' shares the form's sqlconn.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Imports System.Drawing.Imaging
Imports System.IO
Imports DataMatrix.net

Partial Public Class CSPAO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaving the sheet box first wipes the dependent controls and the job list, so no job from an
    ''' earlier sheet stays selectable while the new number is checked.
    ''' </summary>
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ClearControl()
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        ' Text made only of spaces is cleared and no lookup is made.
        If TbxOrderSheetNo.Text.Trim = "" Then
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        ' Complete becomes True only after a matching sheet is read, so the job list is built only
        ' for a sheet that exists. GenJobNoList runs after the Finally block has closed the shared
        ' connection.
        Dim Complete As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
            sqlcomm.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)

            Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
            If sqldr.Read Then
                ' The box takes the number exactly as the database returned it.
                TbxOrderSheetNo.Text = sqldr("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Exit Sub inside Try still runs the Finally block, so the connection is closed.
                ' Complete stays False, so the job list stays empty.
                Exit Sub
            End If
            Complete = True
        Catch ex As Exception
            ' On any database error the message is shown and Complete stays False, so no job list
            ' is built.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If Complete Then
            GenJobNoList(TbxOrderSheetNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Each loader receives the trimmed sheet and job numbers. If the job box is empty, the screen
    ''' is only cleared.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearControl()

        If CboJobNo.Text = "" Then Exit Sub

        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadPackingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only QTY edits are checked. The column total from GetSummaryField is compared with the
        ' delivery pieces. For example, with DELI PC 10 and another row holding 4, entering 7
        ' makes 11. The edited row is then reset to QTY 0 and WT 0. A valid entry instead gets a
        ' weight from CalPackWt, rounded to 3 decimals.
        If e.Column Is GridView1.Columns("QTY") Then
            If Convert.ToDouble(GetSummaryField(DataTable1, "QTY")) > Val(TbxDeliPC.Text) Then
                MsgBox("Total Qty Must not More than DELI PC.")
                ' GetDataSourceRowIndex turns the grid's row handle, which follows sorting and
                ' filtering, into the row's position in DataTable1.
                DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle)).Item("QTY") = 0
                DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle)).Item("WT") = 0
                Exit Sub
            Else
                DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle)).Item("WT") = Decimal.Round(CalPackWt(CInt(e.Value)), 3)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the pack table from scratch. When rows already exist, the user must confirm, and
    ''' Cancel is the default button.
    ''' </summary>
    Private Sub BtnSetPack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSetPack.Click
        If CInt(SpnPack.EditValue) = 0 Then Exit Sub
        If DataTable1.Rows.Count > 0 Then
            If MessageBox.Show("Set Split Pack result in Reset All Data in Table." & vbCrLf & _
                               "Accept Change ?", _
                               "Confirm Changing Data", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) <> _
                              Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
        End If

        DataTable1.Clear()

        Dim qty As Integer = Val(TbxDeliPC.Text.Trim)
        ' Integer division gives each pack the rounded-down share, and the last pack takes the
        ' rest, so the packs always add up to the delivery quantity. For example, 10 pieces in 3
        ' packs gives 3, 3 and 4. A pack count of zero, which would make this division fail, is
        ' turned back at the top.
        Dim split As Integer = qty \ SpnPack.EditValue
        Dim remain As Integer = qty - (split * (SpnPack.EditValue - 1))

        For i As Integer = 1 To SpnPack.EditValue
            Dim dr As DataRow = DataTable1.NewRow

            ' Each new row is numbered from FindMaxItem over the rows already added in this loop,
            ' plus one.
            dr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            ' Only the final pack takes the remainder computed above.
            dr("QTY") = IIf(i = SpnPack.EditValue, remain, split)
            dr("WT") = Decimal.Round(CalPackWt(Val(dr("QTY"))), 3)
            ' EYE is set to "SKY" only when GetLength of the size text gives "COIL", and is null
            ' otherwise. Every row copies the delivery date text and the chosen pack style, or
            ' null when no style is selected.
            dr("EYE") = IIf(GetLength(TbxSize.Text.Trim) = "COIL", "SKY", DBNull.Value)
            dr("DELI_DATE") = TbxDeliveryDate.Text
            dr("PACK_TYPE") = IIf(LuePackStyle.EditValue Is Nothing, DBNull.Value, LuePackStyle.EditValue)

            DataTable1.Rows.Add(dr)
        Next
    End Sub

    ''' <summary>
    ''' Caps the pack count when focus leaves. A count above the delivery pieces is reset to that
    ''' number, and focus returns to the box, so with DELI PC 5 an entry of 8 becomes 5. Otherwise a
    ''' count above the control's MaxValue is clamped to it.
    ''' </summary>
    Private Sub SpnPack_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpnPack.Leave
        Dim tmpvalue As Integer = SpnPack.EditValue
        If tmpvalue > Val(TbxDeliPC.Text) Then
            MsgBox("Number of Split Pack Must not more than Remain Qty.")
            SpnPack.EditValue = Val(TbxDeliPC.Text)
            SpnPack.Focus()
        ElseIf tmpvalue > SpnPack.Properties.MaxValue Then
            SpnPack.EditValue = SpnPack.Properties.MaxValue
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written unless ValidatedSave passes. The header procedure runs first, then the
    ''' detail procedure once per grid row, all inside one transaction. The screen is reloaded only
    ''' after the commit succeeds.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() Then
            Dim Complete As Boolean = False

            Try
                sqlconn.Open()
                ' If any call throws before Commit, the transaction is never committed. Closing
                ' the connection in Finally then rolls back the header and any detail rows already
                ' sent.
                Dim sqltran As SqlTransaction = sqlconn.BeginTransaction

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
                sqlcomm.Connection = sqlconn
                sqlcomm.Transaction = sqltran
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CS_PACKING_ORDER_HEADER]"
                sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                ' In the header call, a blank issued date or mat number is sent as DBNull instead
                ' of being converted.
                sqlcomm.Parameters.AddWithValue("@p_DATE", IIf(TbxIssuedDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxIssuedDate.Text.Trim)))
                sqlcomm.Parameters.AddWithValue("@p_PALLETE_NO", IIf(TbxMatNo.Text.Trim = "", DBNull.Value, TbxMatNo.Text.Trim))
                sqlcomm.Parameters.AddWithValue("@p_SPLIT_PACK", SpnPack.EditValue)
                sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                sqlcomm.ExecuteNonQuery()

                Dim sqlcommDetail As SqlCommand = sqlconn.CreateCommand()
                sqlcommDetail.Connection = sqlconn
                sqlcommDetail.Transaction = sqltran
                sqlcommDetail.CommandType = CommandType.StoredProcedure
                sqlcommDetail.CommandText = "[CS_PACKING_ORDER_DETAIL]"
                sqlcommDetail.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcommDetail.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcommDetail.Parameters.AddWithValue("@p_DATE", ThDate2DBDate(TbxIssuedDate.Text.Trim))
                sqlcommDetail.Parameters.AddWithValue("@p_PALLETE_NO", TbxMatNo.Text.Trim)
                ' The per-row parameters are declared once with no value. The loop below fills
                ' them for each row and reruns the same command.
                sqlcommDetail.Parameters.Add("@p_ITEM", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_SPLIT_QTY", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_SPLIT_WT", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_EYE", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_DELI_DATE", SqlDbType.VarChar)
                sqlcommDetail.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
                sqlcommDetail.Parameters.AddWithValue("@p_PACK_TYPE", IIf(LuePackStyle.EditValue Is Nothing, DBNull.Value, LuePackStyle.EditValue))
                sqlcommDetail.Parameters.AddWithValue("@p_CUST_PO_NO", TbxCustPoNo.Text.Trim)
                sqlcommDetail.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                For Each ord As DataRow In DataTable1.Rows
                    sqlcommDetail.Parameters("@p_ITEM").Value = ord.Item("ITEM")
                    sqlcommDetail.Parameters("@p_PACK_NO").Value = ord.Item("PACK_NO")
                    sqlcommDetail.Parameters("@p_SPLIT_QTY").Value = ord.Item("QTY")
                    sqlcommDetail.Parameters("@p_SPLIT_WT").Value = ord.Item("WT")
                    sqlcommDetail.Parameters("@p_EYE").Value = ord.Item("EYE")
                    ' Each row's delivery date text goes through ThDate2DBDate on its own, so rows
                    ' can carry different dates.
                    sqlcommDetail.Parameters("@p_DELI_DATE").Value = ThDate2DBDate(ord.Item("DELI_DATE").ToString)
                    sqlcommDetail.Parameters("@p_REMARK").Value = ord.Item("REMARK")
                    sqlcommDetail.ExecuteNonQuery()
                Next
                sqltran.Commit()
                Complete = True
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Reloading after a successful save shows what the procedures stored, not the values
            ' still held in the grid.
            If Complete Then
                LoadPackingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
                LoadPackingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            End If
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxOrderSheetNo.Focus()

    End Sub

    ''' <summary>
    ''' Only a Yes answer continues.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", _
                           "Action Confirmation", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
        Else
            Exit Sub
        End If

        Try
            sqlconn.Open()

            ' The cancel is a single procedure call, outside any transaction. On success the
            ' controls and TbxPONo are cleared, while the sheet and job boxes keep their text.
            Dim sqlCancelHeader As SqlCommand = sqlconn.CreateCommand()
            sqlCancelHeader.CommandType = CommandType.StoredProcedure
            sqlCancelHeader.CommandText = "[CS_PACKING_ORDER_CANCEL]"
            sqlCancelHeader.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlCancelHeader.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
            sqlCancelHeader.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlCancelHeader.ExecuteNonQuery()

            MsgBox("Data Cancelled.")

            ClearControl()
            TbxPONo.Text = ""

            TbxPONo.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The report is chosen by what GetLength returns for the size text: "COIL" gets CSPAO_Report,
    ''' and anything else gets CSPAO_SHEET_Report. Both are filtered by sheet and job. The Finally
    ''' block restores the cursor on either path.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click

        If GetLength(TbxSize.Text.Trim) = "COIL" Then
            Try
                Cursor = Cursors.WaitCursor
                ReportViewerMini1.InitReport(New CSPAO_Report)
                ReportViewerMini1.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini1.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Cursor = Cursors.Default
            End Try
        Else
            Try
                Cursor = Cursors.WaitCursor
                ReportViewerMini1.InitReport(New CSPAO_SHEET_Report)
                ReportViewerMini1.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini1.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini1.ViewReport()
            Catch ex As Exception
                Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                Cursor = Cursors.Default
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Loads the temporary material label data into the report's DataSet1 and shows a modal
    ''' preview. The connection is not opened here, because SqlDataAdapter.Fill opens a closed
    ''' connection itself and closes it again.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim report As New CSR030C_TEMP_LABEL

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(report.DataSet1)

            report.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim report As New CSR030F_TEMP_FG_LABEL

        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            ' The *= joins are outer joins. Finish-goods rows are kept even with no matching
            ' customer, PO, part code or mother coil, and those columns come back null. Material
            ' is an inner join, so rows without a material are dropped. Only non-cancelled rows
            ' for the sheet and job are returned, ordered by pack number. COIL_NO is returned as
            ' MAT_NO, and CUST_REF_NO is returned twice, once as ORDER_NO.
            da.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
              "  " & vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
              "  " & vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB, FG.CONSIGN_FLAG  " & _
              "  FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
              "  WHERE FG.MAT_CODE = M.MAT_CODE    " & _
              "  AND FG.CUST_CODE *= C.CUST_CODE    " & _
              "  AND FG.ORDER_NO *= PO.CUST_PO_NO    " & _
              "  AND FG.PART_CODE *= P.PART_CODE  " & _
              "    AND FG.MAT_NO *= MC.MAT_NO  " & _
              "    AND FG.CANCEL_FLAG IS NULL    " & _
              "  AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
              "   AND FG.JOB_NO = @JOB_NO  " & _
              " ORDER BY FG.PACK_NO  "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            da.Fill(report.DataTable1)

            report.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnPreview3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3.Click
        ' Same pattern as the temporary label preview, but it fills the coil label report from
        ' COIL_LABEL_SELECT.
        Dim report As New CSR030D_COIL_LABEL

        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(report.DataSet1)

            report.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same stored procedure and parameters as BtnPreview1, bound to the A4 label layout.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim report As New CSR030C_TEMP_LABEL_A4

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(report.DataSet1)

            report.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The query text matches BtnPreview2 word for word, so a change to one should be made in both
    ''' to keep the two layouts showing the same rows.
    ''' </summary>
    Private Sub BtnPreview2A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2A4.Click
        Dim report As New CSR030F_TEMP_FG_LABEL_A4

        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
              "  " & vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
              "  " & vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB, FG.CONSIGN_FLAG  " & _
              "  FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
              "  WHERE FG.MAT_CODE = M.MAT_CODE    " & _
              "  AND FG.CUST_CODE *= C.CUST_CODE    " & _
              "  AND FG.ORDER_NO *= PO.CUST_PO_NO    " & _
              "  AND FG.PART_CODE *= P.PART_CODE  " & _
              "    AND FG.MAT_NO *= MC.MAT_NO  " & _
              "    AND FG.CANCEL_FLAG IS NULL    " & _
              "  AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
              "   AND FG.JOB_NO = @JOB_NO  " & _
              " ORDER BY FG.PACK_NO  "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            da.Fill(report.DataTable1)

            report.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Fills the coil label data, then adds a barcode2d column. Each row's BARCODE value is encoded
    ''' as a Data Matrix bitmap, and the GIF bytes are stored in that column for the report to draw.
    ''' The preview opens without blocking the form.
    ''' </summary>
    Private Sub BtnPrintCoilLabel2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintCoilLabel2D.Click
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            Dim report As New CSR030D_COIL_LABEL_2D
            da.Fill(report.DataSet1)

            ' One encoder and one options object serve every row, so all codes share the same
            ' module size, margin and colours.
            Dim DmEnc As New DmtxImageEncoder()
            Dim DmEncOpts As New DmtxImageEncoderOptions()
            DmEncOpts.ModuleSize = 2 'ขนาดของ รังผื้งเล็กๆ ของ barcode <ขาดได้ถึง 4>
            DmEncOpts.MarginSize = 2
            DmEncOpts.ForeColor = System.Drawing.Color.Black
            DmEncOpts.BackColor = System.Drawing.Color.White

            Dim EncCol As New DataColumn
            EncCol.ColumnName = "barcode2d"
            ' A byte-array column lets the report bind the stored GIF data as an image.
            EncCol.DataType = Type.GetType("System.Byte[]")
            report.DataSet1.Tables(0).Columns.Add(EncCol)

            Dim EncValue As String = ""
            Dim dr As DataRow
            For i As Integer = 0 To report.DataSet1.Tables(0).Rows.Count - 1
                dr = report.DataSet1.Tables(0).Rows(i)

                EncValue = dr("BARCODE").ToString

                Dim EncMemoryStream As New MemoryStream

                ' An empty BARCODE is swapped for a single space, so the encoder always gets at
                ' least one character.
                Dim EncBitmap As Bitmap = DmEnc.EncodeImage(CStr(IIf(EncValue = "", " ", EncValue)), DmEncOpts)

                EncBitmap.Save(EncMemoryStream, ImageFormat.Gif)

                report.DataSet1.Tables(0).Rows(i)("barcode2d") = EncMemoryStream.ToArray
                ' The bitmap and stream are disposed each time round, after ToArray has copied the
                ' bytes into the row.
                EncBitmap.Dispose()
                EncMemoryStream.Dispose()
            Next
            report.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
