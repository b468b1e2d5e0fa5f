' Looks up finished-goods pack records in SQL Server and loads them into one of several label
' preview forms. Each button handler builds a SqlDataAdapter on the form's shared sqlconn, whose
' connection string the Load handler sets. It runs a SELECT that returns the same set of column
' aliases, fills the preview form's DataSet1 and shows the preview; any exception is reported in a
' message box. Rows are picked either by an inclusive pack-number range or by a customer code
' limited to rows with no OUT_FLAG. The 2D handler also encodes a Data Matrix image for each row
' into an added column before showing its preview.
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Data
Imports System.Data.DataSet
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DataMatrix.net
Imports System.Drawing
Imports System.Windows.Forms

Public Class CSR030B

    ''' <summary>
    ''' Sets NavCSR030B on MainMenu1 back to Enabled whenever this form closes, whichever way it is
    ''' closed.
    ''' </summary>
    Private Sub CSR030B_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR030B.Enabled = True
    End Sub

    Private Sub CSR030B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every preview handler calls sqlconn.CreateCommand, so the connection string must be in
        ' place before any button is clicked. SqlDataAdapter.Fill opens a closed connection itself
        ' and closes it again, so no handler opens it explicitly.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
    End Sub

    ''' <summary>
    ''' Standard pack label for every non-cancelled pack whose PACK_NO lies between the two text
    ''' boxes, inclusive, sorted by pack number. The preview form is created before the Try, and a
    ''' failed query still leaves the message box as the only feedback.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim PreviewForm As New CSR030B_PACK_LABEL
        Try
            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            ' BARCODE joins three parts: STR right-justifies REMAIN_QTY in 4 characters and
            ' REMAIN_WT*1000 in 7 characters, REPLACE turns the padding spaces into zeros, and
            ' PACK_NO is appended. For example, qty 25 and weight 1.234 give '0025' + '0001234' +
            ' PACK_NO. A value wider than its field comes back from STR as asterisks. When
            ' CHGSPEC_FLAG is set, NEW_MAT, NEW_SIZE and NEW_SPEC replace the original material,
            ' size and spec. The *= joins are old-style left outer joins, so packs stay in the
            ' result without a customer, PO, part or coil. The material join is an inner join, so
            ' packs without a material row are dropped. In this query ORDER_NO carries the PO's
            ' CUST_REF_NO and MAT_NO carries COIL_NO.
            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                ", FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                                                "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                                "	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                                "   , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                                "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                                " FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "   AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                                "   AND FG.PART_CODE *= P.PART_CODE " & _
                                                "   AND FG.COIL_NO *= MC.MAT_NO " & _
                                                "   AND FG.CANCEL_FLAG IS NULL " & _
                                                "   AND FG.PACK_NO >= @PACK_NO_FROM " & _
                                                "   AND FG.PACK_NO <= @PACK_NO_TO " & _
                                                " ORDER BY FG.PACK_NO "

            ' Both bounds are trimmed and passed as strings, so the range is a text comparison,
            ' not a numeric one. For example, 'P10' sorts before 'P9', so pack numbers of
            ' different lengths can fall in or out of the range unexpectedly.
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_FROM", TbxPackNoFrom.Text.Trim)
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_TO", TbxPackNoTo.Text.Trim)

            ' The preview form reads its data only from DataSet1, so the fill must finish before
            ' the preview is shown.
            Da.Fill(PreviewForm.DataSet1)

            ' ShowPreviewDialog is modal, so this handler does not return until the preview is
            ' closed.
            PreviewForm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same label layout, but it selects by customer code instead of pack range and keeps only rows
    ''' with a null OUT_FLAG. The aliases match the first query, but they map differently. ORDER_NO
    ''' is FG.ORDER_NO, IN_NO holds COIL_NO and MAT_NO is FG.MAT_NO. LOGO2 reads 'RoHS' only when
    ''' LOGO_ID2 is exactly '*', not merely non-null.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim PreviewForm As New CSR030B_PACK_LABEL

        Try
            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                ", FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, FG.ORDER_NO " & _
                                                "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.COIL_NO IN_NO, FG.MAT_NO, FG.ST_AREA " & _
                                                "	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, CP.CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                                "   , case when M.LOGO_ID2 = '*' AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                                "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                                " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_CUSTOMER C, CS_CUST_PO CP, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "   AND FG.PART_CODE *= P.PART_CODE " & _
                                                "   AND FG.COIL_NO *= MC.MAT_NO " & _
                                                "   AND FG.ORDER_NO *= CP.CUST_PO_NO " & _
                                                "   AND FG.CANCEL_FLAG IS NULL " & _
                                                "   AND FG.CUST_CODE = @CUST_CODE " & _
                                                "   AND FG.OUT_FLAG IS NULL " & _
                                                " ORDER BY FG.PACK_NO "

            ' The trimmed customer code must match CUST_CODE exactly. An unknown code gives an
            ' empty dataset, and the preview still opens.
            Da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Da.Fill(PreviewForm.DataSet1)


            PreviewForm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Barcode-only label selected by pack range from its own pair of text boxes. It uses the
    ''' column mapping and the LOGO2 '*' rule of the customer-code query.
    ''' </summary>
    Private Sub BtnPreview3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3.Click
        Dim PreviewForm As New CSR030B_PACK_LABEL_BARCODE_ONLY
        Try

            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                ", FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, FG.ORDER_NO " & _
                                                "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.COIL_NO IN_NO, FG.MAT_NO, FG.ST_AREA " & _
                                                "	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, CP.CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                                "   , case when M.LOGO_ID2 = '*' AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                                "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                                " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_CUSTOMER C, CS_CUST_PO CP, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "   AND FG.PART_CODE *= P.PART_CODE " & _
                                                "   AND FG.COIL_NO *= MC.MAT_NO " & _
                                                "   AND FG.ORDER_NO *= CP.CUST_PO_NO " & _
                                                "   AND FG.CANCEL_FLAG IS NULL " & _
                                                "   AND FG.PACK_NO >= @PACK_NO_FROM " & _
                                                "   AND FG.PACK_NO <= @PACK_NO_TO " & _
                                                " ORDER BY FG.PACK_NO "

            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_FROM", TbxPackNoFrom3.Text.Trim)
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_TO", TbxPackNoTo3.Text.Trim)

            ' Filling Tables(0) directly loads the rows into the preview dataset's first existing
            ' table, matching result columns to that table's columns by name.
            Da.Fill(PreviewForm.DataSet1.Tables(0))

            PreviewForm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Barcode-only label for one customer's rows with a null OUT_FLAG. Unlike the other queries,
    ''' MAT_CODE and MAT_SPEC always come from FG.MAT_CODE and M.MAT_SPEC and ignore CHGSPEC_FLAG,
    ''' while SIZE still switches to NEW_SIZE.
    ''' </summary>
    Private Sub BtnPreview4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview4.Click
        Dim PreviewForm As New CSR030B_PACK_LABEL_BARCODE_ONLY
        Try
            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                    ", FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, FG.ORDER_NO " & _
                                                    "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.COIL_NO IN_NO, FG.MAT_NO, FG.ST_AREA " & _
                                                    "	, M.MAT_SPEC, C.CUST_NAME, CP.CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                                    "   , case when M.LOGO_ID2 = '*' AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                                    "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                                    " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_CUSTOMER C, CS_CUST_PO CP, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                    " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                    "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                    "   AND FG.PART_CODE *= P.PART_CODE " & _
                                                    "   AND FG.COIL_NO *= MC.MAT_NO " & _
                                                    "   AND FG.ORDER_NO *= CP.CUST_PO_NO " & _
                                                    "   AND FG.CANCEL_FLAG IS NULL " & _
                                                    "   AND FG.CUST_CODE = @CUST_CODE " & _
                                                    "   AND FG.OUT_FLAG IS NULL " & _
                                                    " ORDER BY FG.PACK_NO "

            Da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode4.Text.Trim)

            Da.Fill(PreviewForm.DataSet1.Tables(0))

            PreviewForm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same query and pack-range inputs as BtnPreview1, only sent to the A4 label preview form.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim PreviewForm As New CSR030B_PACK_LABEL_A4
        Try
            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                                ", FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                                                "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                                "	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                                "   , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                                "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                                " FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                                " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                                "   AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                                "   AND FG.PART_CODE *= P.PART_CODE " & _
                                                "   AND FG.COIL_NO *= MC.MAT_NO " & _
                                                "   AND FG.CANCEL_FLAG IS NULL " & _
                                                "   AND FG.PACK_NO >= @PACK_NO_FROM " & _
                                                "   AND FG.PACK_NO <= @PACK_NO_TO " & _
                                                " ORDER BY FG.PACK_NO "

            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_FROM", TbxPackNoFrom.Text.Trim)
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_TO", TbxPackNoTo.Text.Trim)

            Da.Fill(PreviewForm.DataSet1)

            PreviewForm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pack-range label with a Data Matrix code and certification data. Here the preview form is
    ''' created inside the Try, so a failure while constructing it is also caught.
    ''' </summary>
    Private Sub BtnPreview2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2D.Click
        Try
            Dim PreviewForm As New CSR030B_PACK_LABEL_2D

            Dim Da As New SqlDataAdapter

            Da.SelectCommand = sqlconn.CreateCommand

            ' This query uses ANSI LEFT JOINs, but CS_MATERIAL is joined by comma and matched in
            ' the WHERE clause, so it is still an inner join on MAT_CODE. The logo image, QR text,
            ' link and message come from LEFT JOINs on the material's TISI_LOGO and
            ' TISI_CUTTING_LICENSE, so they are null when the material has no match. QR_CODE is a
            ' 'LABEL:value; ' list, for example 'PACK NO:...; MAT CODE:...; ... ROHS:RoHS; '.
            ' ISNULL puts '' or '0' in place of missing values so one null field does not empty
            ' the whole string. In the QR text, MAT CODE and SIZE come from the original FG
            ' columns, while SPEC follows CHGSPEC_FLAG.
            Da.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                            "      , FG.PACK_NO, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.MAT_CODE ELSE FG.NEW_MAT END MAT_CODE, FG.CUST_CODE, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN FG.SIZE ELSE FG.NEW_SIZE END [SIZE], FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                                            "	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                            "	, CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']' HRB " & _
                                            "   , case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " & _
                                            "   , convert(varchar(10), fg.in_date, 103) in_date " & _
                                            "			, 'PACK NO:' + FG.PACK_NO + '; '  " & _
                                            "  		+ 'MAT CODE:' + ISNULL(FG.MAT_CODE, '') + '; '  " & _
                                            "  		+ 'CUST CODE:' + ISNULL(FG.CUST_CODE, '') + '; '  " & _
                                            "  		+ 'SPEC:' + ISNULL(CASE WHEN FG.CHGSPEC_FLAG IS NULL THEN M.MAT_SPEC ELSE FG.NEW_SPEC END, '') + '; '  " & _
                                            "  		+ 'SIZE:' + ISNULL(FG.SIZE, '') + '; '  " & _
                                            "  		+ 'CONTRACT NO:' + ISNULL(FG.CONTRACT_NO, '') + '; '  " & _
                                            "  		+ 'PO NO:' + ISNULL(PO.CUST_REF_NO, '') + '; '  " & _
                                            "  		+ 'MAT NO:' + ISNULL(FG.COIL_NO, '') + '; ' " & _
                                            "  		+ 'PART CODE:' + ISNULL(FG.PART_CODE, '') + '; '  " & _
                                            "  		+ 'PART NO:' + ISNULL(P.PART_NO, '') + '; '  " & _
                                            "  		+ 'PART NAME:' + ISNULL(P.PART_NAME, '') + '; '  " & _
                                            "  		+ 'HRB:' + ISNULL(ISNULL(MC.HRB, '') + '[' + MC.HEAT_NO + ']', '') + '; '  " & _
                                            "  		+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_QTY), '0') + '; '  " & _
                                            "  		+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), FG.REMAIN_WT), '0') + '; '  " & _
                                            "  		+ 'AREA:' + ISNULL(FG.ST_AREA, '') + '; '  " & _
                                            "  		+ 'ROHS:' + case when M.LOGO_ID2 IS NOT NULL AND FG.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE" & _
                                            "	  	   , L.LOGO_IMG LOGO_TISI, T.TISI_QR_CODE QR_TISI, T.TISI_LINK, T.TISI_MESSAGE TISI_DESC " & _
                                            "   FROM CS_FINISH_GOODS FG LEFT JOIN CS_CUST_PO PO ON FG.ORDER_NO = PO.CUST_PO_NO " & _
                                            "							 LEFT JOIN CS_PART_CODE P ON FG.PART_CODE = P.PART_CODE " & _
                                            "							 LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO " & _
                                            "							 LEFT JOIN CS_CUSTOMER C ON FG.CUST_CODE = C.CUST_CODE " & _
                                            " 			, CS_MATERIAL M LEFT JOIN CS_LOGO L ON M.TISI_LOGO = L.LOGO_ID " & _
                                            "							LEFT JOIN CS_TISI_LINK T ON M.TISI_CUTTING_LICENSE = T.TISI_ID " & _
                                            "   WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                            "      AND FG.CANCEL_FLAG IS NULL " & _
                                            "      AND FG.PACK_NO >= @PACK_NO_FROM " & _
                                            "      AND FG.PACK_NO <= @PACK_NO_TO " & _
                                            "    ORDER BY FG.PACK_NO  "

            ' Same trimmed text-range bounds as BtnPreview1, read from the same two text boxes.
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_FROM", TbxPackNoFrom.Text.Trim)
            Da.SelectCommand.Parameters.AddWithValue("@PACK_NO_TO", TbxPackNoTo.Text.Trim)

            Da.Fill(PreviewForm.DataSet1)

            ' One encoder and one options object serve every row. Each symbol cell is 4 pixels
            ' wide, with a 4-cell quiet margin, in black on white.
            Dim deQc As New DataMatrix.net.DmtxImageEncoder
            Dim BarcodeEncoder As New DataMatrix.net.DmtxImageEncoderOptions

            BarcodeEncoder.ModuleSize = 4
            BarcodeEncoder.MarginSize = 4
            BarcodeEncoder.ForeColor = Color.Black
            BarcodeEncoder.BackColor = Color.White

            ' The byte-array column is added after Fill so that each row can hold the encoded
            ' image bytes in the same table the preview reads.
            Dim NewCol As New Data.DataColumn
            NewCol.ColumnName = "barcode2d"
            NewCol.DataType = Type.GetType("System.Byte[]")
            PreviewForm.DataSet1.Tables(0).Columns.Add(NewCol)

            Dim dmtxstr2 As String = ""
            Dim QCImg2 As Bitmap

            ' For each row, the encoded image is written as GIF into a memory stream and its bytes
            ' go into barcode2d. The bitmap is disposed once saved, since only the bytes are kept.
            ' A DBNull QR_CODE becomes "" through ToString. Both null and empty text are then
            ' encoded as a single space, so the encoder never receives an empty string.
            For i As Integer = 0 To PreviewForm.DataSet1.Tables(0).Rows.Count - 1
                Dim row = PreviewForm.DataSet1.Tables(0).Rows(i)
                dmtxstr2 = row("QR_CODE").ToString()
                Dim CodeMemoryStream2 = New System.IO.MemoryStream()
                QCImg2 = deQc.EncodeImage(IIf(dmtxstr2 = "", " ", dmtxstr2), BarcodeEncoder)
                QCImg2.Save(CodeMemoryStream2, System.Drawing.Imaging.ImageFormat.Gif)
                QCImg2.Dispose()
                PreviewForm.DataSet1.Tables(0).Rows(i).Item("barcode2d") = CodeMemoryStream2.ToArray()

            Next

            ' ShowPreview is used here instead of ShowPreviewDialog, so this preview is not modal
            ' and the handler returns while the window stays open.
            PreviewForm.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
