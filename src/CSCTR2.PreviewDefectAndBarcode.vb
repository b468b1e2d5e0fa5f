' Handles the cutting-result form's actions: cancelling a saved result, clearing inputs, reading
' an order sheet and job from a scanned barcode, saving the material check and defect/scrap weight
' split, and previewing pack and scrap labels. Every database step opens the shared sqlconn, runs
' one command or fill, and closes it in Finally, so the connection is closed again between
' handlers. The typical flow is scan barcode, which loads the order sheet and job list; then
' material check submit, which enables saving; then weights and labels. Label previews read
' finished-goods rows for the current order sheet and job into each report's DataSet1 before
' showing it.
Imports FenvoRix.Configuration
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A result whose scrap or top end has already gone out cannot be reversed, so cancelling
        ' stops here before any lock check or database call.
        If ChkScarpOutFlag.Checked Or CheckTopOutFlag.Checked Then
            MsgBox("Cannot Cancel, Scrap was already sold.")
            Exit Sub
        End If

        Dim chk_year As String = Val(TbxActualCutDate.ToString.Substring(6, 4)).ToString
        Dim chk_month As String = Val(TbxActualCutDate.ToString.Substring(3, 2)).ToString
        ' A locked year and month blocks the cancel, so closed periods are not changed.
        If IsYearMonthLocked(chk_year, chk_month) Then
            MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
            Exit Sub
        End If
        If MessageBox.Show("Do You Want to Cancel this Data ?", _
                            "Action Confirmation", _
                            MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' The stored procedure does the reversal; sqlconn is closed in Finally whether it
            ' succeeds or throws.
            Try
                sqlconn.Open()
                Dim sqlComm_selectScrap As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlComm_selectScrap.CommandType = CommandType.StoredProcedure
                sqlComm_selectScrap.CommandText = "[CS_CUTTING_RESULT_CANCEL]"
                sqlComm_selectScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_SCRAP_NO", TbxScrap.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_SCRAP_RETURN_NO", TbxScrapReturnNo.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_USE_QTY", TbxUseQty.Text.Trim)
                ' The material weight sent is the total weight of the result grid plus the weight
                ' of the defect table, both read by GetSummaryField.
                sqlComm_selectScrap.Parameters.AddWithValue("@p_MAT_USE_WT", (GetSummaryField(DataTable1, "TOTAL_WT") + GetSummaryField(DataTable_Defect, "WT")))
                ' A blank weight box is sent as a database NULL rather than an empty string; the
                ' same rule applies to the top-end weight below.
                sqlComm_selectScrap.Parameters.AddWithValue("@p_SCRAP_KG", IIf(TbxScrapKGs.Text.Trim = "", DBNull.Value, TbxScrapKGs.Text.Trim))
                sqlComm_selectScrap.Parameters.AddWithValue("@p_TOPEND_KG", IIf(TbxTopEndKG.Text.Trim = "", DBNull.Value, TbxTopEndKG.Text.Trim))
                sqlComm_selectScrap.Parameters.AddWithValue("@p_TOPEND_NO", TbxTop.Text.Trim)
                sqlComm_selectScrap.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                sqlComm_selectScrap.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ' After a successful cancel the form is reset to an empty order sheet and job
                ' list, ready for the next entry.
                ClearControl()
                ClearControlCheckMC()
                TbxOrderSheetNo.Text = ""
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()
                TbxOrderSheetNo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resets every input, including the job list and the scanned barcode, and returns focus to the
    ''' barcode box for the next scan.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ClearControlCheckMC()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        TbxBarcode.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxBarcode.Focus()
    End Sub

    Private Sub BtnClearDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearDefect.Click
        ' Empties the defect rows, which also removes their weight from the material weight sent
        ' on cancel.
        DataTable_Defect.Clear()
    End Sub

    Private Sub BtnMergePack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMergePack.Click
        Dim tmpTable As DataTable = DataTable_Defect.Clone
    End Sub

    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Try
            ' Builds the 2D pack label: rows are loaded from finished goods, then each row gets a
            ' Data Matrix image made from its QR_CODE text.
            Dim report As New CSR030B_PACK_LABEL_2D

            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' BARCODE joins quantity padded to 4 digits, weight in thousandths padded to 7, and
            ' the pack number; e.g. qty 25 and weight 1.234 give "0025" + "0001234" + pack no. STR
            ' returns asterisks when a value does not fit its width. When CHGSPEC_FLAG is set the
            ' new material, size and spec replace the stored ones. CS_MATERIAL is joined through
            ' WHERE, so packs without a material row are dropped, as are cancelled packs and
            ' IN_TYPE '16'.
            sqlda.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " _
                                          + "      , FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " _
                                          + "    " + vbTab + ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " _
                                          + "    " + vbTab + ", CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " _
                                          + "      , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                                          + "      , convert(varchar(10), fg.in_date, 103) in_date  " _
                                          + vbTab + vbTab + vbTab + ", 'PACK NO:' + FG.PACK_NO + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'MAT CODE:' + ISNULL(FG.MAT_CODE, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'CUST CODE:' + ISNULL(FG.CUST_CODE, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'SPEC:' + ISNULL(CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'SIZE:' + ISNULL(FG.SIZE, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'CONTRACT NO:' + ISNULL(FG.CONTRACT_NO, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'PO NO:' + ISNULL(PO.CUST_REF_NO, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'MAT NO:' + ISNULL(FG.COIL_NO, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'PART CODE:' + ISNULL(FG.PART_CODE, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'PART NO:' + ISNULL(P.PART_NO, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'PART NAME:' + ISNULL(P.PART_NAME, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'HRB:' + ISNULL(ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']', '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_QTY), '0') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_WT), '0') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'AREA:' + ISNULL(FG.ST_AREA, '') + '; '" _
                                          + "    " + vbTab + vbTab + "+ 'ROHS:' + case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE" + vbTab _
                                          + "  " + vbTab + "   , L.LOGO_IMG LOGO_TISI, T.TISI_QR_CODE QR_TISI, T.TISI_LINK, T.TISI_MESSAGE TISI_DESC " _
                                          + "   FROM CS_FINISH_GOODS FG LEFT JOIN CS_CUST_PO PO ON FG.ORDER_NO = PO.CUST_PO_NO " _
                                          + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + " LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE " _
                                          + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + " LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO " _
                                          + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + " LEFT JOIN CS_CUSTOMER C ON FG.CUST_CODE = C.CUST_CODE  " _
                                          + vbTab + vbTab + vbTab + ", CS_MATERIAL M LEFT JOIN CS_LOGO L ON M.TISI_LOGO = L.LOGO_ID " _
                                          + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + "LEFT JOIN CS_TISI_LINK T ON M.TISI_CUTTING_LICENSE = T.TISI_ID " _
                                          + "    WHERE FG.MAT_CODE = M.MAT_CODE " _
                                          + "      AND FG.CANCEL_FLAG IS NULL " _
                                          + "      AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                          + "     AND FG.JOB_NO = @JOB_NO " _
                                          + "   AND FG.IN_TYPE <> '16' " _
                                          + "   ORDER BY FG.PACK_NO  "
            ' Both values are trimmed from the form, so the label matches the order sheet and job
            ' currently shown.
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Filling the report's own DataSet1 creates Tables(0), which the image loop below
            ' extends.
            sqlda.Fill(report.DataSet1)

            Dim enc As DataMatrix.net.DmtxImageEncoder = New DataMatrix.net.DmtxImageEncoder
            Dim opt As DataMatrix.net.DmtxImageEncoderOptions = New DataMatrix.net.DmtxImageEncoderOptions
            Dim i As Integer
            Dim ms As MemoryStream
            Dim bmp As System.Drawing.Bitmap
            ' Module and margin size set the image scale; black on white keeps the code readable
            ' on the printed label.
            opt.ModuleSize = 4
            opt.MarginSize = 4
            opt.ForeColor = System.Drawing.Color.Black
            opt.BackColor = System.Drawing.Color.White
            ' The byte-array column must exist before the loop writes into it; the report reads
            ' each row's image from barcode2d.
            Dim col2d = New DataColumn
            col2d.ColumnName = "barcode2d"
            col2d.DataType = System.Type.GetType("System.Byte[]")
            report.DataSet1.Tables(0).Columns.Add(col2d)
            Dim strBarcode As String = ""
            Dim row As DataRow
            For i = 0 To report.DataSet1.Tables(0).Rows.Count - 1
                row = report.DataSet1.Tables(0).Rows(i)
                strBarcode = row.Item("QR_CODE").ToString
                ms = New MemoryStream
                ' An empty QR text is replaced by one space so the encoder always receives at
                ' least one character.
                bmp = enc.EncodeImage(CStr(IIf(strBarcode = "", " ", strBarcode)), opt)
                ' Each image is saved as GIF into a fresh stream and stored as raw bytes; bitmap
                ' and stream are disposed per row.
                bmp.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                report.DataSet1.Tables(0).Rows(i).Item("barcode2d") = ms.ToArray
                bmp.Dispose()
                ms.Dispose()
            Next

            ' ShowPreview opens the preview without blocking, unlike the A4 and scrap labels,
            ' which use ShowPreviewDialog.
            report.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnPreviewLabelA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewLabelA4.Click
        ' Prints pack labels on A4 for the same order sheet and job, using the same BARCODE format
        ' as the 2D label.
        Dim report As New CSR030B_PACK_LABEL_A4

        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' Unlike the 2D label this takes material code, size and spec as stored, without the
            ' changed-spec substitution, and has no QR or TISI columns. The *= conditions are
            ' outer joins, so missing customer, PO, part or coil rows leave those columns null,
            ' while material stays required.
            sqlda.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE  " _
                                          + "  , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " _
                                          + vbTab + ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " _
                                          + vbTab + ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB  " _
                                          + "  , case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2  " _
                                          + "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " _
                                          + "WHERE FG.MAT_CODE = M.MAT_CODE  " _
                                          + "  AND FG.CUST_CODE *= C.CUST_CODE  " _
                                          + "  AND FG.ORDER_NO *= PO.CUST_PO_NO  " _
                                          + "  AND FG.PART_CODE *= P.PART_CODE  " _
                                          + "  AND FG.MAT_NO *= MC.MAT_NO  " _
                                          + "  AND FG.CANCEL_FLAG IS NULL  " _
                                          + "  AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " _
                                          + "  AND FG.JOB_NO = @JOB_NO  " _
                                          + "  AND FG.IN_TYPE <> '16' " _
                                          + "  ORDER BY FG.PACK_NO "
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            sqlda.Fill(report.DataSet1)

            report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds a scrap label from the order sheet row for the current order sheet and job.
        Dim report As New CSR030G_SCRAP_LABEL

        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandText = " SELECT * FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO"
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            sqlda.Fill(report.DataSet1)

            ' The first row's number is rewritten as the scrap label number, e.g. "OS1234567" with
            ' job 3 becomes "SCR1234567-3". If no row was found, Rows(0) throws and the message is
            ' shown instead of a preview.
            report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "SCR") & "-" & report.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString

            report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ChkScrapReturn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkScrapReturn.CheckedChanged
        ' Checking enables the scrap return number and derives it from the order sheet; unchecking
        ' clears number, quantity and weight.
        If ChkScrapReturn.Checked = True Then
            TbxScrapReturnNo.Enabled = True
            ' Any prefix other than "OS" is handled as "BS".
            If TbxOrderSheetNo.Text.Trim.StartsWith("OS") Then
                ' E.g. order sheet "OS1234567" with job "2" gives "RTN1234567-2".
                TbxScrapReturnNo.Text = TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") & "-" & CboJobNo.Text.Trim
            Else
                TbxScrapReturnNo.Text = TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") & "-" & CboJobNo.Text.Trim
            End If
        Else
            TbxScrapReturnNo.Enabled = False
            TbxScrapReturnNo.Text = ""
            TbxScrapReturnQty.Text = ""
            TbxScrapReturnWg.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Scrap weight is checked again each time the user leaves the box.
    ''' </summary>
    Private Sub TbxScrapKGs_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScrapKGs.Leave
        CheckScrap()
    End Sub

    Private Sub TbxTopEndKG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTopEndKG.Leave
        ' CheckScrap runs before a blank top-end weight is replaced with "0.00", so the check sees
        ' the blank value.
        CheckScrap()
        If TbxTopEndKG.Text.Trim = "" Then
            TbxTopEndKG.Text = "0.00"
        End If

    End Sub
    Private Sub TbxDefectWT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDefectWT.EditValueChanged
        ' Total scrap weight is defect plus scrap weight, with Val reading non-numeric text as 0;
        ' e.g. "12.5" and "3" give "15.5". A box cleared to blank leaves the total unchanged.
        If TbxDefectWT.Text.Trim <> "" Then
            TbxTotalScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString
        End If
    End Sub
    Private Sub TbxScrapWT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxScrapWT.EditValueChanged
        If TbxScrapWT.Text.Trim <> "" Then
            TbxTotalScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a finished-goods pack with this number exists and has no OUT_NO. A
    ''' database error is shown and gives False.
    ''' </summary>
    Private Function CheckDefectNo(ByVal defectno As String)
        Dim ret As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT PACK_NO FROM CS_FINISH_GOODS WHERE OUT_NO IS NULL AND PACK_NO = @PACKNO"
            sqlComm.Parameters.AddWithValue("@PACKNO", defectno)
            Dim readerScrap As SqlDataReader = sqlComm.ExecuteReader()
            If readerScrap.Read Then
                ret = True
            Else
                ret = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return (ret)
    End Function
    Private Sub BtnSaveDefectWT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveDefectWT.Click
        ' Scrap number, order sheet and job are all required; a missing one ends the save without
        ' a message.
        If TbxScrapNo.Text.Trim = "" Then Exit Sub
        If TbxOrderSheetNo.Text.Trim = "" Then Exit Sub
        If CboJobNo.Text.Trim = "" Then Exit Sub
        ' The new defect and scrap weights must add up to the original total; e.g. an original 100
        ' allows defect 30 with scrap 70 but not 30 with 60.
        If Val(TbxtmpScrapWT.Text.Trim) <> Val(TbxTotalScrapWT.Text.Trim) Then
            MessageBox.Show("น้ำหนักต้องเท่ากับน้ำหนักเดิม", "Error1", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim found As Boolean = False
        ' Only a pack that has not gone out may have its weights re-split.
        found = CheckDefectNo(TbxScrapNo.Text.Trim)

        If found Then
            Try
                sqlconn.Open()
                Dim tran As SqlTransaction
                ' The stored procedure runs inside a transaction; if it throws, Commit is skipped
                ' and closing the connection in Finally rolls the work back.
                tran = sqlconn.BeginTransaction()
                Dim sqlComm_CS_MAT_CHECK As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlComm_CS_MAT_CHECK.Connection = sqlconn
                sqlComm_CS_MAT_CHECK.Transaction = tran
                sqlComm_CS_MAT_CHECK.CommandType = CommandType.StoredProcedure
                sqlComm_CS_MAT_CHECK.CommandText = "[CS_CUTTING_RESULT_DEFECT_CHANGE_SAVE]"
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_DEFECT_NO", TbxScrapNo.Text.Trim)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_ORDERSHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_JOBNO", CboJobNo.Text.Trim)
                ' Val turns the box text into a number and back to text, so non-numeric input is
                ' sent as "0".
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_DEFECT_WT", Val(TbxDefectWT.Text.Trim).ToString)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_SCRAP_WT", Val(TbxScrapWT.Text.Trim).ToString)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlComm_CS_MAT_CHECK.ExecuteNonQuery()
                tran.Commit()
                MsgBox("Data Save Completed.", MsgBoxStyle.OkOnly)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try
        Else
            Exit Sub
        End If

    End Sub



    Private Sub TbxBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TbxBarcode.Text.Trim <> "" Then
                ' The first 9 characters of the barcode are the order sheet number; a shorter
                ' barcode is taken whole.
                TbxOrderSheetNo.Text = TbxBarcode.Text.Substring(0, Math.Min(9, TbxBarcode.Text.Length)).ToUpper
                ' Controls and the job list are cleared before the lookup, so a failed lookup
                ' leaves no data from the previous order sheet.
                ClearControl()
                ClearControlCheckMC()
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()
                ' Only a barcode whose first characters are spaces reaches here, since the barcode
                ' box is known not to be blank.
                If TbxOrderSheetNo.Text.Trim = "" Then
                    TbxOrderSheetNo.Text = ""
                    Exit Sub
                Else
                    Dim found As Boolean = False
                    Try
                        sqlconn.Open()
                        Dim sqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
                        sqlComm.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                        sqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                        Dim readerScrap As SqlDataReader = sqlComm.ExecuteReader()
                        If readerScrap.Read Then
                            ' The order sheet box takes the number as stored, replacing the
                            ' scanned text.
                            TbxOrderSheetNo.Text = readerScrap.Item("ORDER_SHEET_NO").ToString
                        Else
                            MsgBox("This [Order Sheet No.]not Found.")
                            TbxOrderSheetNo.Focus()
                            ' Exit Sub inside Try still runs Finally, so the connection closes and
                            ' focus stays on the order sheet box.
                            Exit Sub
                        End If
                        found = True
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                    If found Then
                        ' The job list is filled only after the order sheet was found; after a
                        ' database error it stays empty.
                        GenJobNoList(TbxOrderSheetNo.Text.Trim)
                    End If
                    ' An 11-character barcode carries the job number in its last two characters.
                    ' CInt drops a leading zero, e.g. "03" becomes "3". Non-digits leave the job empty,
                    ' as a barcode of another length does.
                    If TbxBarcode.Text.Length = 11 AndAlso IsNumeric(TbxBarcode.Text.Substring(9, 2)) Then
                        CboJobNo.Text = CStr(CInt(TbxBarcode.Text.Substring(9, 2).ToUpper))
                    End If
                End If
            End If
            ' Reached after a successful lookup or a database error, moving the operator on to the
            ' cut date.
            TbxActualCutDate.Focus()
        End If
    End Sub

    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit.Click
        ' Saving the material check needs a material number and a check result of exactly "OK".
        If TbxMatNo.Text.Trim <> "" And lblCuttingMatCheckResult.Text.Trim = "OK" Then
            Try
                sqlconn.Open()
                Dim tran As SqlTransaction
                ' The save runs in a transaction committed only after the stored procedure
                ' succeeds; an error skips Commit and the connection close rolls it back.
                tran = sqlconn.BeginTransaction()
                Dim sqlComm_CS_MAT_CHECK As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlComm_CS_MAT_CHECK.Connection = sqlconn
                sqlComm_CS_MAT_CHECK.Transaction = tran
                sqlComm_CS_MAT_CHECK.CommandType = CommandType.StoredProcedure
                sqlComm_CS_MAT_CHECK.CommandText = "[CS_CUTTING_MAT_CHECKED_SAVE]"
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@PLANNING_NO", TbxOrderSheetNo.Text.Trim)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@MAT_NO", TbxMatNo.Text.Trim)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                sqlComm_CS_MAT_CHECK.Parameters.AddWithValue("@USER_ID", LoginUser)
                sqlComm_CS_MAT_CHECK.ExecuteNonQuery()
                tran.Commit()
                MsgBox("Data Save Completed.", MsgBoxStyle.OkOnly)
                ' After a successful save, the Save button is enabled only when
                ' IsInspectionCustomer is False.
                If IsInspectionCustomer Then
                    BtnSave.Enabled = False
                Else
                    BtnSave.Enabled = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only a change to TOTAL_QTY recalculates the row weight; edits to other cells change
        ' nothing here.
        If e.Column Is GridView1.Columns("TOTAL_QTY") Then
            Dim row As DataRow = Nothing

            ' A handle of -999998 is read straight from the view; any other handle is mapped to
            ' DataTable1 through its data source index.
            If e.RowHandle = -999998 Then
                row = GridView1.GetDataRow(e.RowHandle)
            Else
                row = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' Row weight is piece weight times quantity, e.g. PC_WT 2.5 and TOTAL_QTY 40 give 100;
            ' Val treats blank or non-numeric text as 0.
            Dim total_wt As Decimal = Val(row("PC_WT").ToString) * Val(row("TOTAL_QTY").ToString)

            ' Rows whose SIZE contains "COIL" keep their existing TOTAL_WT.
            If Not row("SIZE").ToString.Contains("COIL") Then
                row("TOTAL_WT") = total_wt
            End If
        End If
    End Sub


End Class
