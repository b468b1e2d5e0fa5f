' Prints labels and reports for one cutting order, identified by the trimmed order sheet number in
' TbxOrderSheetNo and the job number in CboJobNo, which every handler passes as @ORDER_SHEET_NO
' and @JOB_NO. Most handlers build a SqlDataAdapter on the shared sqlconn connection, fill the
' data container of a newly created report object, and open its preview. The data comes either
' from inline SQL or from stored procedures. The 2D coil label adds DataMatrix images to the rows
' after filling and before previewing, and the scrap and return labels rewrite the first row's
' order sheet number before previewing. Failures are caught and shown in a message box instead of
' being rethrown.
Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Previews a finished-goods label for each pack of the order sheet and job, in pack order. The
    ''' *= joins are old-style outer joins, so a pack still appears when its customer, purchase
    ''' order, part or mother coil row is missing; those columns are then null. Only the material
    ''' join is required. Cancelled packs and in-type '16' rows are left out.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click

        Dim rpt As New CSR030F_TEMP_FG_LABEL
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            ' MAT_NO in the result comes from FG.COIL_NO, while the mother-coil join uses
            ' FG.MAT_NO. ORDER_NO and CUST_REF_NO are both the purchase order's CUST_REF_NO. Fill
            ' maps these aliases onto DataTable1 columns by name.
            da.SelectCommand.CommandText = _
                "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO    " & vbTab & _
                ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA    " & vbTab & _
                ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB    " & _
                "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC    " & _
                "WHERE FG.MAT_CODE = M.MAT_CODE      " & _
                "AND FG.CUST_CODE *= C.CUST_CODE      " & _
                "AND FG.ORDER_NO *= PO.CUST_PO_NO      " & _
                "AND FG.PART_CODE *= P.PART_CODE      " & _
                "AND FG.MAT_NO *= MC.MAT_NO      " & _
                "AND FG.CANCEL_FLAG IS NULL      " & _
                "AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO     " & _
                "AND FG.JOB_NO = @JOB_NO     AND FG.IN_TYPE <> '16'   " & _
                "ORDER BY FG.PACK_NO  "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Fill appends rows, but rpt is created new on each click, so the table starts empty
            ' and a second click does not duplicate rows.
            da.Fill(rpt.DataTable1)
            rpt.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query and parameters as BtnPreview2_Click but feeds the A4 layout report, so
    ''' any query change has to be made in both handlers.
    ''' </summary>
    Private Sub BtnPreview2A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2A4.Click

        Dim rpt As New CSR030F_TEMP_FG_LABEL_A4
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = _
                "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO    " & vbTab & _
                ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA    " & vbTab & _
                ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB    " & _
                "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC    " & _
                "WHERE FG.MAT_CODE = M.MAT_CODE      " & _
                "AND FG.CUST_CODE *= C.CUST_CODE      " & _
                "AND FG.ORDER_NO *= PO.CUST_PO_NO      " & _
                "AND FG.PART_CODE *= P.PART_CODE      " & _
                "AND FG.MAT_NO *= MC.MAT_NO      " & _
                "AND FG.CANCEL_FLAG IS NULL      " & _
                "AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO     " & _
                "AND FG.JOB_NO = @JOB_NO     AND FG.IN_TYPE <> '16'   " & _
                "ORDER BY FG.PACK_NO  "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            da.Fill(rpt.DataTable1)
            rpt.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Coil labels come from the COIL_LABEL_SELECT stored procedure. CommandType is set to
    ''' StoredProcedure so that the two parameters are passed to the procedure by name.
    ''' </summary>
    Private Sub BtnPreview3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3.Click
        Dim rpt As New CSR030D_COIL_LABEL
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandType = CommandType.StoredProcedure


            da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(rpt.DataSet1)
            rpt.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "Coil Label 2D"
    ''' <summary>
    ''' Returns a row's BARCODE value as text, which becomes the payload of the 2D symbol. A DBNull
    ''' value becomes an empty string through ToString. A table without a BARCODE column makes Item
    ''' throw, and the caller's Catch reports that.
    ''' </summary>
    Public Function Pack2DStr(ByVal row As DataRow) As String

        Dim Str2D As String = ""
        Str2D = row.Item("BARCODE").ToString
        Return Str2D
    End Function
    ''' <summary>
    ''' Loads the same procedure result as BtnPreview3_Click, then encodes each row's BARCODE text
    ''' into a DataMatrix image. The image is stored as GIF bytes in an added barcode2d column
    ''' before the report preview opens.
    ''' </summary>
    Private Sub BtnPrintCoilLabel2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintCoilLabel2D.Click
        Try

            Dim da As New SqlClient.SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure

            da.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)


            Dim rpt As New CSR030D_COIL_LABEL_2D
            da.Fill(rpt.DataSet1)

            ' One encoder and one options object are reused for every row. ModuleSize and
            ' MarginSize of 2 set the size of each cell and of the border around the symbol, so
            ' longer payloads give larger images. The symbol is drawn black on white.
            Dim e2D As New DataMatrix.net.DmtxImageEncoder
            Dim otion As New DataMatrix.net.DmtxImageEncoderOptions
            otion.ModuleSize = 2
            otion.MarginSize = 2
            otion.ForeColor = Color.Black
            otion.BackColor = Color.White


            ' The column is added after Fill, so it is not part of the query result and is null on
            ' every row until the loop sets it. Its byte-array type holds the encoded image data.
            Dim dc As New DataColumn
            dc.ColumnName = "barcode2d"
            dc.DataType = System.Type.GetType("System.Byte[]")
            rpt.DataSet1.Tables(0).Columns.Add(dc)


            Dim Str2D As String = ""
            ' Walks the rows by index, so three returned rows give i = 0, 1 and 2, each row
            ' getting its own image.
            For i As Integer = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1
                Dim row As DataRow = rpt.DataSet1.Tables(0).Rows(i)
                Str2D = Pack2DStr(row)
                Dim ms2D As New System.IO.MemoryStream
                ' An empty payload is swapped for a single space so the encoder always gets text.
                ' Rows with a null BARCODE therefore still get a symbol. IIf evaluates both
                ' branches and returns Object, which is passed late-bound to EncodeImage.
                Dim img As System.Drawing.Bitmap = e2D.EncodeImage(IIf(Str2D = "", " ", Str2D), otion)
                ' Only the byte copy from ToArray is kept. The bitmap and the stream are disposed
                ' on each pass, so a long order does not hold one live image per row.
                img.Save(ms2D, System.Drawing.Imaging.ImageFormat.Gif)
                rpt.DataSet1.Tables(0).Rows(i).Item("barcode2d") = ms2D.ToArray
                img.Dispose()
                ms2D.Dispose()

            Next

            rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Builds the scrap label. The three UNION ALL branches look for the order's source pallet in
    ''' finished goods, temporary material and mother coil, and each branch left-joins
    ''' finished-goods packs whose pack number embeds the order sheet and job.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim rpt As New CSR030G_SCRAP_LABEL

        Try

            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            ' In the branches tagged SC_ORDER '1', characters 3 to 9 of the order sheet must equal
            ' characters 4 to 10 of PACK_NO, and characters 12 to 13 of PACK_NO must equal the job
            ' number as text. The mother-coil branch, tagged '2', shifts both windows one place
            ' right. The LEFT JOIN keeps the source row, with null IN_WT and PACK_NO, when no pack
            ' matches.
            da.SelectCommand.CommandText = _
                "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
                "  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
                "            ,CS_FINISH_GOODS FG,CS_MATERIAL M   " & vbCrLf & _
                "  WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
                "  UNION ALL   " & vbCrLf & _
                "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,TM.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER  " & vbCrLf & _
                "  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
                "            ,CS_TEMP_MATERIAL TM,CS_MATERIAL M   " & vbCrLf & _
                "  WHERE CO.PALLETE_NO = TM.TEMP_MAT_NO AND TM.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
                "  UNION ALL   " & vbCrLf & _
                "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '2' SC_ORDER  " & vbCrLf & _
                "  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 5, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 13, 2) AS VARCHAR(10)) " & vbCrLf & _
                "            ,CS_MOTHER_COIL MC,CS_MATERIAL M   " & vbCrLf & _
                "  WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
                "  ORDER BY SC.PACK_NO"

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(rpt.DataSet1)

            ' Only row 0 is relabelled, and the prefix test runs on the trimmed value. For
            ' example, OS1234567 with job 2 becomes SCR1234567-2. Any value not starting with OS
            ' has BS replaced instead. Replace changes every occurrence, not only the prefix. An
            ' empty result, or an order sheet shorter than two characters, makes this line throw,
            ' and the Catch shows the message.
            If rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "SCR") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
            Else
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "SCR") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the return label. It does the same source lookup as the scrap label but without the
    ''' pack join, and it compares JOB_NO without casts. Plain UNION drops duplicate rows across the
    ''' three sources.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim rpt As New CSR030G_SCRAP_LABEL
        Try


            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = _
         " SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC " & _
         " FROM CS_CUTTING_ORDER CO,CS_FINISH_GOODS FG,CS_MATERIAL M " & _
         " WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CO.JOB_NO = @JOB_NO " & _
         " UNION " & _
         " SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC " & _
         " FROM CS_CUTTING_ORDER CO,CS_MOTHER_COIL MC,CS_MATERIAL M " & _
         " WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CO.JOB_NO = @JOB_NO " & _
         " UNION " & _
         " SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,TM.CONSIGN_FLAG,M.MAT_SPEC " & _
         " FROM CS_CUTTING_ORDER CO,CS_TEMP_MATERIAL TM,CS_MATERIAL M " & _
         " WHERE CO.PALLETE_NO = TM.TEMP_MAT_NO AND TM.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CO.JOB_NO = @JOB_NO "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(rpt.DataSet1)

            ' Follows the same rule as the scrap label with RTN in place of SCR. For example,
            ' BS7654321 with job 3 becomes RTN7654321-3. Only the first row changes.
            If rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "RTN") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
            Else
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "RTN") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the A4 temporary-material label from the TMP_MAT_LABEL_SELECT procedure, with the
    ''' same parameters and preview flow as BtnPreview3_Click.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim rpt As New CSR030C_TEMP_LABEL_A4
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandType = CommandType.StoredProcedure

            da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            da.Fill(rpt.DataSet1)
            rpt.ShowPreviewDialog()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView2.Click

        ' Picks the report by exact text of TbxJobType. "Slit" and "Reroll" share the slit report
        ' and "Cut" uses the cut report. Any other text, including a different letter case, does
        ' nothing and shows no message.
        If TbxJobType.Text = "Slit" Or TbxJobType.Text = "Reroll" Then
            ' InitReport is called before the parameters are added, and the cut branch keeps the
            ' same order.
            ReportViewerMini2.InitReport(New CSCTO_SLIT2_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini2.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini2.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini2.ViewReport()

            Catch ex As Exception
                ' Resetting the cursor before MsgBox keeps the wait cursor from showing while the
                ' message is open. The Finally block resets it again on both success and failure.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)

            Finally
                Me.Cursor = Cursors.Default
            End Try
        ElseIf TbxJobType.Text = "Cut" Then
            ReportViewerMini2.InitReport(New CSCTO_CUT2_Report)
            Try
                Me.Cursor = Cursors.WaitCursor
                ReportViewerMini2.AddParameterWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                ReportViewerMini2.AddParameterWithValue("@JOB_NO", CboJobNo.Text.Trim)
                ReportViewerMini2.ViewReport()

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)

            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
End Class
