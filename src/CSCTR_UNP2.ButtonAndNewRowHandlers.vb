' Drives a form that looks up an order sheet and job, cancels or confirms their data through
' stored procedures, numbers new grid rows and previews pack and coil labels. Every database step
' shares the form's sqlconn connection. Command handlers open it and close it in Finally, while
' label previews leave it closed and let SqlDataAdapter.Fill open and close it. The order sheet
' text box and job combo are the key passed to most queries, so the barcode handler normally runs
' first: it fills both and then calls GenJobNoList. Label previews load rows into the report's
' DataSet1, add a barcode2d byte column and fill it with a Data Matrix GIF for each row before
' showing the report.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks Yes/No first. On Yes, one procedure call cancels everything keyed by the order sheet,
    ''' job, scrap, top-end, scrap-return and pallet numbers, and the form is then reset to an empty
    ''' order sheet. On failure the message is shown and every field is kept, so the user can try
    ''' again.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_RESULT_SPECIAL_CANCEL]"
                sqlcmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_SCRAP_NO", TbxScrap.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_TOPEND_NO", TbxTop.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_SCRAP_RETURN_NO", TbxScrapReturnNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                sqlcmd.ExecuteNonQuery()

                MsgBox("Data Cancelled.")

                ' ClearControl is followed by clearing the order sheet and job, so the next
                ' barcode or order sheet entry starts from a blank key; BtnClear repeats the same
                ' sequence.
                ClearControl()

                TbxOrderSheetNo.Text = ""
                CboJobNo.Text = ""
                CboJobNo.Properties.Items.Clear()
                TbxOrderSheetNo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs even when ExecuteNonQuery throws, so later handlers can call Open again on
                ' the shared connection.
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same reset as after a successful cancel, without touching the database.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()
        TbxOrderSheetNo.Focus()
    End Sub


    ''' <summary>
    ''' Builds the pack label preview for the packs of the current order sheet and job: the query
    ''' returns one row per pack, and each row gets a Data Matrix image of its QR_CODE text.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click

        Try
            Dim rpt As New CSR030B_PACK_LABEL_2D

            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' BARCODE example: quantity 12 and weight 1.5 give "0012" + "0001500" + the pack
            ' number. str pads to 4 and 7 characters with spaces, the weight is scaled by 1000 and
            ' rounded, and replace turns the spaces into zeros. Rows need a matching CS_MATERIAL
            ' row, because the comma join with the WHERE equality acts as an inner join. They must
            ' also have no CANCEL_FLAG and an IN_TYPE other than '16'. The other tables are
            ' left-joined, so a missing PO, part, coil or customer leaves those columns null.
            sqlda.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                              "       , FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], " & _
                                              "       FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO     " & _
                                              "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                              "    	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                              "      , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                              "      , convert(varchar(10), fg.in_date, 103) in_date  " & _
                                              "			, 'PACK NO:' + FG.PACK_NO + '; '    " & _
                                              "		+ 'MAT CODE:' + ISNULL(FG.MAT_CODE, '') + '; '    " & _
                                              "		+ 'CUST CODE:' + ISNULL(FG.CUST_CODE, '') + '; '    " & _
                                              "		+ 'SPEC:' + ISNULL(CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END, '') + '; '    " & _
                                              "		+ 'SIZE:' + ISNULL(FG.SIZE, '') + '; '    " & _
                                              "		+ 'CONTRACT NO:' + ISNULL(FG.CONTRACT_NO, '') + '; '    " & _
                                              "		+ 'PO NO:' + ISNULL(PO.CUST_REF_NO, '') + '; '    " & _
                                              "		+ 'MAT NO:' + ISNULL(FG.COIL_NO, '') + '; '    " & _
                                              "		+ 'PART CODE:' + ISNULL(FG.PART_CODE, '') + '; '    " & _
                                              "		+ 'PART NO:' + ISNULL(P.PART_NO, '') + '; '    " & _
                                              "		+ 'PART NAME:' + ISNULL(P.PART_NAME, '') + '; '    " & _
                                              "		+ 'HRB:' + ISNULL(ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']', '') + '; '    " & _
                                              "		+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_QTY), '0') + '; '    " & _
                                              "		+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_WT), '0') + '; '    " & _
                                              "		+ 'AREA:' + ISNULL(FG.ST_AREA, '') + '; '    " & _
                                              "		+ 'ROHS:' + case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE" & _
                                              "	  	   , L.LOGO_IMG LOGO_TISI, T.TISI_QR_CODE QR_TISI, T.TISI_LINK, T.TISI_MESSAGE TISI_DESC" & _
                                              "    FROM CS_FINISH_GOODS FG LEFT JOIN CS_CUST_PO PO ON FG.ORDER_NO = PO.CUST_PO_NO " & _
                                              "							 LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE " & _
                                              "							 LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO " & _
                                              "							 LEFT JOIN CS_CUSTOMER C ON FG.CUST_CODE = C.CUST_CODE  " & _
                                              "			, CS_MATERIAL M LEFT JOIN CS_LOGO L ON M.TISI_LOGO = L.LOGO_ID " & _
                                              "							LEFT JOIN CS_TISI_LINK T ON M.TISI_CUTTING_LICENSE = T.TISI_ID" & _
                                              "     WHERE FG.MAT_CODE = M.MAT_CODE  " & _
                                              "     AND FG.CANCEL_FLAG IS NULL   " & _
                                              "    AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                              "    AND FG.JOB_NO = @JOB_NO  " & _
                                              "    AND FG.IN_TYPE <> '16'" & _
                                              "    ORDER BY FG.PACK_NO  "

            ' Whenever CHGSPEC_FLAG is set, the SELECT switches MAT_CODE, SIZE and MAT_SPEC to
            ' NEW_MAT, NEW_SIZE and NEW_SPEC. It builds QR_CODE as "KEY:value; " pairs with ISNULL
            ' defaults. HRB reads like B65[H1], and a null HEAT_NO makes the HRB column null and
            ' its QR part empty.
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            ' Fill creates Tables(0) in the report's data set from the result, opening and closing
            ' the closed shared connection itself.
            sqlda.Fill(rpt.DataSet1)

            Dim bcenc As New DataMatrix.net.DmtxImageEncoder
            Dim bcopt As New DataMatrix.net.DmtxImageEncoderOptions

            ' Module and margin size 4 give a larger symbol than the coil labels below, which use
            ' 2.
            bcopt.ModuleSize = 4
            bcopt.MarginSize = 4
            bcopt.ForeColor = Color.Black
            bcopt.BackColor = Color.White

            Dim qrCol As New DataColumn
            qrCol.ColumnName = "barcode2d"
            qrCol.DataType = Type.GetType("System.Byte[]")

            ' The byte-array column is added after Fill, so it exists only in this in-memory table
            ' and is filled row by row below.
            rpt.DataSet1.Tables(0).Columns.Add(qrCol)

            Dim strQRCode As String = ""
            Dim PartImg As Image
            Dim iRow As Integer
            For iRow = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                Dim dr As DataRow = rpt.DataSet1.Tables(0).Rows(iRow)
                strQRCode = dr("QR_CODE").ToString

                Dim MMS As New MemoryStream

                ' An empty QR_CODE is replaced by a single space, so the encoder always gets at
                ' least one character and every row gets an image.
                PartImg = bcenc.EncodeImage(IIf(strQRCode = "", " ", strQRCode), bcopt)
                ' The GIF bytes are copied out of the stream with ToArray before being stored, and
                ' the image is disposed right after saving.
                PartImg.Save(MMS, ImageFormat.Gif)
                PartImg.Dispose()
                rpt.DataSet1.Tables(0).Rows(iRow).Item("barcode2d") = MMS.ToArray()
            Next

            ' ShowPreview opens the preview without waiting, unlike the ShowPreviewDialog used for
            ' the plain coil label.
            rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box fills the scrap-return number once, from the order sheet and job current at
    ''' that moment. Unchecking empties the number, quantity and weight boxes. Text that does not
    ''' start with "OS" gets the "BS" replacement, and if it has no "BS" either, the order sheet
    ''' text is used unchanged before "-job".
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked Then
            TbxScrapReturnNo.Enabled = True
            ' For example, OS1234567 with job 3 gives RTN1234567-3. Replace changes every "OS" or
            ' "BS" in the text, not only the prefix.
            If TbxOrderSheetNo.Text.Trim.StartsWith("OS") Then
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
    ''' Leaving either the scrap weight box or the top-end weight box runs the same CheckScrap step.
    ''' </summary>
    Private Sub TbxScrapKGs_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxScrapKGs.Leave
        CheckScrap()

    End Sub

    Private Sub TbxTopEndKG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxTopEndKG.Leave
        CheckScrap()
    End Sub

    ''' <summary>
    ''' Only Enter is acted on; every other key leaves the form as it is.
    ''' </summary>
    Private Sub TbxBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxBarcode.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub

        If TbxBarcode.Text.Trim <> "" Then
            ' The first 9 characters are the order sheet number. A barcode shorter than 9
            ' characters is taken whole.
            TbxOrderSheetNo.Text = Mid(TbxBarcode.Text, 1, 9).ToUpper
            ' Controls are cleared before the lookup, so a failed lookup still leaves the form
            ' empty apart from the order sheet text.
            ClearControl()

            ' Becomes True only when the order sheet is found and no exception occurs, and it
            ' gates filling the job list.
            Dim b As Boolean = False

            '---------------------------------
            '----- Check Order Sheet No. -----
            '---------------------------------
            CboJobNo.Text = ""
            CboJobNo.Properties.Items.Clear()
            If TbxOrderSheetNo.Text.Trim = "" Then
                TbxOrderSheetNo.Text = ""
                Exit Sub
            Else
                Try
                    sqlconn.Open()
                    Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
                    sqlCmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                    sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    Dim rd As SqlDataReader = sqlCmd.ExecuteReader
                    If rd.Read Then
                        ' The database value replaces the scanned text, so the box holds the
                        ' number as stored.
                        TbxOrderSheetNo.Text = rd("ORDER_SHEET_NO").ToString
                    Else
                        MsgBox("This [Order Sheet No.]not Found.")
                        TbxOrderSheetNo.Focus()
                        ' Exit Sub here still runs Finally, closing the connection, but skips the
                        ' focus on the cut date, so the cursor stays on the order sheet.
                        Exit Sub
                    End If
                    b = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If

            ' GenJobNoList receives the confirmed number. After a database error b stays False and
            ' the job list stays empty, yet the job can still be set from the barcode below.
            If b Then GenJobNoList(TbxOrderSheetNo.Text.Trim)


            ' An 11-character barcode carries the job number in its last two digits. CInt drops a
            ' leading zero, so "03" gives job "3". Non-digits leave the job empty, as a barcode of
            ' another length does.
            If TbxBarcode.Text.Length = 11 AndAlso IsNumeric(TbxBarcode.Text.Substring(9, 2)) Then
                CboJobNo.Text = CInt(TbxBarcode.Text.Substring(9, 2).ToUpper)
            End If


        End If

        ' Reached after an empty barcode as well as after a lookup, moving entry on to the cut
        ' date.
        TbxActualCutDate.Focus()

    End Sub

    Private Sub DataTable_Defect_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable_Defect.TableNewRow

    End Sub

    ''' <summary>
    ''' Each new remaining-material row asks the procedure for a generated number and stores it in
    ''' PALLETE_NO; with no cut date the row gets none. The finished-goods handler below calls the
    ''' same procedure but writes to PACK_NO.
    ''' </summary>
    Private Sub DataTable_RemainMat_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable_RemainMat.TableNewRow
        If TbxActualCutDate.Text.Trim <> "" Then

            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

                sqlcmd.Connection = sqlconn

                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_GEN_PACK]"

                sqlcmd.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' Output parameter of up to 255 characters; after ExecuteNonQuery its Value is
                ' whatever the procedure assigned, or DBNull if it assigned nothing.
                sqlcmd.Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                sqlcmd.Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output
                sqlcmd.ExecuteNonQuery()
                e.Row("PALLETE_NO") = sqlcmd.Parameters("@p_OUT_PACK_NO").Value
            Catch ex As Exception
                ' The exception is caught here, so the new row is still created, only without a
                ' number.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Works like the remaining-material handler, but the generated number goes to PACK_NO of the
    ''' finished-goods row.
    ''' </summary>
    Private Sub DataTable_FG_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable_FG.TableNewRow
        If TbxActualCutDate.Text.Trim <> "" Then

            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

                sqlcmd.Connection = sqlconn

                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_RESULT_SPECIAL2_GEN_PACK]"

                sqlcmd.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                sqlcmd.Parameters.Add("@p_OUT_PACK_NO", SqlDbType.VarChar, 255)
                sqlcmd.Parameters("@p_OUT_PACK_NO").Direction = ParameterDirection.Output
                sqlcmd.ExecuteNonQuery()
                e.Row("PACK_NO") = sqlcmd.Parameters("@p_OUT_PACK_NO").Value
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Acts only when there is a pallet number and the check label reads "OK"; otherwise nothing
    ''' happens and no message is shown. The procedure saves within a transaction, with the order
    ''' sheet passed as PLANNING_NO, the pallet as MAT_NO, and the job. And evaluates both
    ''' conditions before deciding.
    ''' </summary>
    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit.Click
        If TbxPalleteNo.Text.Trim <> "" And lblCuttingMatCheckResult.Text.Trim = "OK" Then
            Try
                sqlconn.Open()
                Dim sqlTran As SqlTransaction
                sqlTran = sqlconn.BeginTransaction
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = sqlTran

                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_MAT_CHECKED_SAVE]"

                sqlcmd.Parameters.AddWithValue("@PLANNING_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxPalleteNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

                sqlcmd.ExecuteNonQuery()

                ' Commit comes only after the procedure succeeds. If it throws, Commit is skipped
                ' and Close in Finally ends the connection with the transaction uncommitted, which
                ' SqlClient rolls back.
                sqlTran.Commit()
                MsgBox("Data Save Completed.")
                ' BtnSave becomes usable only after a submit has been committed.
                BtnSave.Enabled = True

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Only edits in the SIZE column are checked; every other column passes untouched.
    ''' </summary>
    Private Sub GridView_MAT_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView_MAT.ValidatingEditor
        If GridView_MAT.FocusedColumn Is GridView_MAT.Columns("SIZE") Then

            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            Dim s As String = e.Value.ToString
            ' Rejects a size whose third X-separated part is "0", such as "1.2X100X0". The split
            ' is case-sensitive, and a size with fewer than three parts is rejected too.
            If s.Split("X").Length < 3 OrElse s.Split("X")(2) = "0" Then
                ' Setting Valid to False keeps the editor open with this error text shown until
                ' the size is corrected or cleared.
                e.ErrorText = "กรอก size ไม่ถูกต้อง"
                e.Valid = False
                Exit Sub
            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns the row's BARCODE column as text, and a DBNull value gives an empty string. The coil
    ''' label handlers use the result as the Data Matrix content and turn an empty string into a
    ''' single space.
    ''' </summary>
    Public Function Pack2DStr(ByVal row As DataRow) As String

        Dim strQR As String = ""

        strQR = row("BARCODE").ToString


        Return strQR
    End Function
    ''' <summary>
    ''' Customers DN1 and DN2 get the Data Matrix coil label in a non-modal preview. Every other
    ''' customer gets the plain coil label in a modal preview. Both branches read the same procedure
    ''' with the order sheet and job.
    ''' </summary>
    Private Sub BtnPreview3MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3MC.Click

        If TbxCustCode.Text.Trim = "DN1" Or TbxCustCode.Text.Trim = "DN2" Then

            Try

                Dim sqlda As New SqlDataAdapter
                sqlda.SelectCommand = sqlconn.CreateCommand
                sqlda.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlda.SelectCommand.CommandText = "[COIL_LABEL_UNP_SELECT]"
                sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                Dim rpt As New CSR030D_COIL_LABEL_2D
                sqlda.Fill(rpt.DataSet1)


                Dim bcenc As New DataMatrix.net.DmtxImageEncoder
                Dim bcopt As New DataMatrix.net.DmtxImageEncoderOptions

                ' Smaller modules and margin than the pack label's 4, sized for the coil label.
                bcopt.ModuleSize = 2
                bcopt.MarginSize = 2
                bcopt.ForeColor = Color.Black
                bcopt.BackColor = Color.White

                Dim qrCol As New DataColumn
                qrCol.ColumnName = "barcode2d"
                qrCol.DataType = Type.GetType("System.Byte[]")

                rpt.DataSet1.Tables(0).Columns.Add(qrCol)

                Dim strQRCode As String = ""
                Dim PartImg As Image
                Dim iRow As Integer
                For iRow = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                    Dim dr As DataRow = rpt.DataSet1.Tables(0).Rows(iRow)
                    strQRCode = Pack2DStr(dr)

                    Dim MMS As New MemoryStream

                    PartImg = bcenc.EncodeImage(IIf(strQRCode = "", " ", strQRCode), bcopt)
                    PartImg.Save(MMS, ImageFormat.Gif)
                    PartImg.Dispose()
                    rpt.DataSet1.Tables(0).Rows(iRow).Item("barcode2d") = MMS.ToArray()
                Next

                rpt.ShowPreview()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else


            ' The plain label needs no barcode2d column; the report is filled straight from the
            ' procedure.
            Dim rpt As New CSR030D_COIL_LABEL_1
            Try

                Dim sqlda As New SqlDataAdapter
                sqlda.SelectCommand = sqlconn.CreateCommand
                sqlda.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlda.SelectCommand.CommandText = "[COIL_LABEL_UNP_SELECT]"
                sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                sqlda.Fill(rpt.DataSet1)
                rpt.ShowPreviewDialog()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the DN1/DN2 branch of BtnPreview3MC, but for any customer, because the
    ''' customer code is not checked.
    ''' </summary>
    Private Sub BtnPrintCoilLabel2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintCoilLabel2D.Click


        Try

            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandType = CommandType.StoredProcedure
            sqlda.SelectCommand.CommandText = "[COIL_LABEL_UNP_SELECT]"
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            Dim rpt As New CSR030D_COIL_LABEL_2D
            sqlda.Fill(rpt.DataSet1)


            Dim bcenc As New DataMatrix.net.DmtxImageEncoder
            Dim bcopt As New DataMatrix.net.DmtxImageEncoderOptions

            bcopt.ModuleSize = 2
            bcopt.MarginSize = 2
            bcopt.ForeColor = Color.Black
            bcopt.BackColor = Color.White

            Dim qrCol As New DataColumn
            qrCol.ColumnName = "barcode2d"
            qrCol.DataType = Type.GetType("System.Byte[]")

            rpt.DataSet1.Tables(0).Columns.Add(qrCol)

            Dim strQRCode As String = ""
            Dim PartImg As Image
            Dim iRow As Integer
            For iRow = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                Dim dr As DataRow = rpt.DataSet1.Tables(0).Rows(iRow)
                strQRCode = Pack2DStr(dr)

                Dim MMS As New MemoryStream

                PartImg = bcenc.EncodeImage(IIf(strQRCode = "", " ", strQRCode), bcopt)
                PartImg.Save(MMS, ImageFormat.Gif)
                PartImg.Dispose()
                rpt.DataSet1.Tables(0).Rows(iRow).Item("barcode2d") = MMS.ToArray()
            Next

            rpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
End Class
