Imports System.Data.SqlClient
Public Class CSR030

    ''' <summary>
    ''' Re-enables the main menu's entry for this form when the form closes, so it can be opened
    ''' from the menu again.
    ''' </summary>
    Private Sub CSR030_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR030.Enabled = True
    End Sub

    Private Sub CSR030_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every preview handler below builds its command from sqlconn, so the connection string
        ' must be set here before any button is used; the data adapters open and close the
        ' connection themselves during Fill.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    ''' <summary>
    ''' Prints small labels for coils whose material number lies between the two text boxes,
    ''' inclusive at both ends. Because MAT_NO is compared as text, ordering is by character, not by
    ''' numeric value.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim frm As New CSR030_MAT_LABEL
        Try
            Dim sAdp As New SqlDataAdapter
            sAdp.SelectCommand = sqlconn.CreateCommand
            ' BARCODE is zero-padded quantity, then weight in thousandths, then MAT_NO. For
            ' example, quantity 12 gives STR "  12" and then "0012", and weight 1.5 gives 1500,
            ' STR "   1500" and then "0001500", so MAT_NO M01 yields "00120001500M01". STR rounds
            ' to whole numbers and returns asterisks when a value needs more than its width of 4
            ' or 7. LOGO2 is 'RoHS' only when the material has LOGO_ID2 and the coil has no
            ' CONSIGN_FLAG. The WHERE join drops coils with no matching CS_Material row.
            sAdp.SelectCommand.CommandText = " " _
                & " SELECT " _
                & "	replace(str(A.REMAIN_QTY,4),' ','0') + replace(str(A.REMAIN_WT*1000,7),' ','0') + A.MAT_NO BARCODE " _
                & "	,A.MAT_NO,A.COIL_NO " _
                & "	,A.MAT_CODE,B.MAT_SPEC " _
                & "	,A.[SIZE],A.REMAIN_QTY,A.IN_NO PO_NO " _
                & "	,A.HEAT_NO,A.REMAIN_WT, A.ST_AREA, A.HRB, case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                & "	, 'MAT NO:' + A.MAT_NO + '; ' " _
                & "		+ 'COIL NO:' + ISNULL(A.COIL_NO, '') + '; ' " _
                & "		+ 'MAT CODE:' + ISNULL(A.MAT_CODE, '') + '; ' " _
                & "		+ 'SPEC:' + ISNULL(B.MAT_SPEC, '') + '; ' " _
                & "		+ 'SIZE:' + ISNULL(A.SIZE, '') + '; ' " _
                & "		+ 'PO NO:' + ISNULL(A.IN_NO, '') + '; ' " _
                & "		+ 'HEAT NO:' + ISNULL(A.HEAT_NO, '') + '; ' " _
                & "		+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), A.REMAIN_QTY), '0') + '; ' " _
                & "		+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), A.REMAIN_WT), '0') + '; ' " _
                & "		+ 'AREA:' + ISNULL(A.ST_AREA, '') + '; ' " _
                & "		+ 'ROHS:' + case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE	 " _
                & " FROM  CS_Mother_coil A,CS_Material B " _
                & " WHERE A.MAT_CODE = B.MAT_CODE " _
                & " AND   A.MAT_NO >= @p_matNoFrom " _
                & " AND   A.MAT_NO <= @p_matNoTo " _
                & " ORDER BY A.MAT_NO "
            ' Both bounds are trimmed before binding. Left empty, a bound matches only MAT_NO
            ' values at or beyond the empty string.
            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoFrom", TbxMatNoFrom.Text.Trim)
            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoTo", TbxMatNoTo.Text.Trim)
            ' Fill puts the query result into the report's own DataSet1, which the label layout
            ' reads from.
            sAdp.Fill(frm.DataSet1)

            ' Any failure in the query, the fill or the preview is caught below and shown only as
            ' a message box.
            frm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the same small labels, picking coils whose IN_NO exactly equals the trimmed PO
    ''' number. This query returns no QR_CODE column.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim frm As New CSR030_MAT_LABEL
        Try
            Dim sAdp As New SqlDataAdapter
            sAdp.SelectCommand = sqlconn.CreateCommand
            ' Same column list as the range query, minus QR_CODE. Only the WHERE filter differs.
            sAdp.SelectCommand.CommandText = " " _
                & " SELECT " _
                & "	replace(str(A.REMAIN_QTY,4),' ','0') + replace(str(A.REMAIN_WT*1000,7),' ','0') + A.MAT_NO BARCODE " _
                & "	,A.MAT_NO,A.COIL_NO " _
                & "	,A.MAT_CODE,B.MAT_SPEC " _
                & "	,A.[SIZE],A.REMAIN_QTY,A.IN_NO PO_NO " _
                & "	,A.HEAT_NO,A.REMAIN_WT, A.ST_AREA, A.HRB, case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                & " FROM  CS_Mother_coil A,CS_Material B " _
                & " WHERE A.MAT_CODE = B.MAT_CODE " _
                & " AND   A.IN_NO = @p_PoNo " _
                & " ORDER BY A.MAT_NO "
            ' An empty PO box matches only rows whose IN_NO is the empty string, because NULLs
            ' never compare equal.
            sAdp.SelectCommand.Parameters.AddWithValue("@p_PoNo", TbxPoNo.Text.Trim)
            sAdp.Fill(frm.DataSet1)

            frm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints labels for one customer's coils, limited to those with OUT_FLAG still NULL.
    ''' </summary>
    Private Sub BtnPreview3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview3.Click
        Dim frm As New CSR030_MAT_LABEL
        Try
            Dim sAdp As New SqlDataAdapter
            sAdp.SelectCommand = sqlconn.CreateCommand
            ' OUT_FLAG IS NULL is the condition that keeps flagged coils off these labels.
            sAdp.SelectCommand.CommandText = " " _
                & " SELECT " _
                & "	replace(str(A.REMAIN_QTY,4),' ','0') + replace(str(A.REMAIN_WT*1000,7),' ','0') + A.MAT_NO BARCODE " _
                & "	,A.MAT_NO,A.COIL_NO " _
                & "	,A.MAT_CODE,B.MAT_SPEC " _
                & "	,A.[SIZE],A.REMAIN_QTY,A.IN_NO PO_NO " _
                & "	,A.HEAT_NO,A.REMAIN_WT, A.ST_AREA, A.HRB, case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                & " FROM  CS_Mother_coil A,CS_Material B " _
                & " WHERE A.MAT_CODE = B.MAT_CODE " _
                & " AND   A.CUST_CODE = @p_CustCode " _
                & " AND   A.OUT_FLAG IS NULL " _
                & " ORDER BY A.MAT_NO "
            sAdp.SelectCommand.Parameters.AddWithValue("@p_CustCode", TbxCustCode.Text.Trim)
            sAdp.Fill(frm.DataSet1)

            frm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same material-number range as the first button, but fills the A4 label layout. It
    ''' has no QR_CODE column.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim frm As New CSR030_MAT_LABEL_A4
        Try
            Dim sAdp As New SqlDataAdapter
            sAdp.SelectCommand = sqlconn.CreateCommand
            sAdp.SelectCommand.CommandText = " " _
                & " SELECT " _
                & "	replace(str(A.REMAIN_QTY,4),' ','0') + replace(str(A.REMAIN_WT*1000,7),' ','0') + A.MAT_NO BARCODE " _
                & "	,A.MAT_NO,A.COIL_NO " _
                & "	,A.MAT_CODE,B.MAT_SPEC " _
                & "	,A.[SIZE],A.REMAIN_QTY,A.IN_NO PO_NO " _
                & "	,A.HEAT_NO,A.REMAIN_WT, A.ST_AREA, A.HRB, case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                & " FROM  CS_Mother_coil A,CS_Material B " _
                & " WHERE A.MAT_CODE = B.MAT_CODE " _
                & " AND   A.MAT_NO >= @p_matNoFrom " _
                & " AND   A.MAT_NO <= @p_matNoTo " _
                & " ORDER BY A.MAT_NO "
            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoFrom", TbxMatNoFrom.Text.Trim)
            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoTo", TbxMatNoTo.Text.Trim)
            sAdp.Fill(frm.DataSet1)

            frm.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Range preview for the 2D label. It adds TISI logo and link data, then turns each row's
    ''' QR_CODE text into a Data Matrix image before showing the report.
    ''' </summary>
    Private Sub BtnPreview2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2D.Click
        Try
            Dim frm As New CSR030_MAT_LABEL_2D
            Dim sAdp As New SqlDataAdapter
            sAdp.SelectCommand = sqlconn.CreateCommand

            ' Both LEFT JOINs attach to B, so materials with no TISI logo or license still appear,
            ' with NULL TISI columns. The QR_CODE text joins labelled fields with semicolons, and
            ' ISNULL keeps one missing field from blanking the whole string.
            sAdp.SelectCommand.CommandText = " " _
                & " SELECT " _
                & "	replace(str(A.REMAIN_QTY,4),' ','0') + replace(str(A.REMAIN_WT*1000,7),' ','0') + A.MAT_NO BARCODE " _
                & "	,A.MAT_NO,A.COIL_NO " _
                & "	,A.MAT_CODE,B.MAT_SPEC " _
                & "	,A.[SIZE],A.REMAIN_QTY,A.IN_NO PO_NO " _
                & "	,A.HEAT_NO,A.REMAIN_WT, A.ST_AREA, A.HRB, case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end LOGO2 " _
                & "	, 'MAT NO:' + A.MAT_NO + '; ' " _
                & "		+ 'COIL NO:' + ISNULL(A.COIL_NO, '') + '; ' " _
                & "		+ 'MAT CODE:' + ISNULL(A.MAT_CODE, '') + '; ' " _
                & "		+ 'SPEC:' + ISNULL(B.MAT_SPEC, '') + '; ' " _
                & "		+ 'SIZE:' + ISNULL(A.SIZE, '') + '; ' " _
                & "		+ 'PO NO:' + ISNULL(A.IN_NO, '') + '; ' " _
                & "		+ 'HEAT NO:' + ISNULL(A.HEAT_NO, '') + '; ' " _
                & "		+ 'QTY:' + ISNULL(CONVERT(VARCHAR(10), A.REMAIN_QTY), '0') + '; ' " _
                & "		+ 'WT:' + ISNULL(CONVERT(VARCHAR(10), A.REMAIN_WT), '0') + '; ' " _
                & "		+ 'AREA:' + ISNULL(A.ST_AREA, '') + '; ' " _
                & "		+ 'ROHS:' + case when B.LOGO_ID2 IS NOT NULL AND A.CONSIGN_FLAG IS NULL then 'RoHS' else '' end + '; ' QR_CODE" _
                & "		, L.LOGO_IMG LOGO_TISI, T.TISI_QR_CODE QR_TISI, T.TISI_LINK, T.TISI_MESSAGE TISI_DESC  " _
                & "  FROM  CS_Mother_coil A,CS_Material B LEFT JOIN CS_LOGO L ON B.TISI_LOGO = L.LOGO_ID " _
                & "										 LEFT JOIN CS_TISI_LINK T ON B.TISI_IMPORT_LICENSE = T.TISI_ID" _
                & " WHERE A.MAT_CODE = B.MAT_CODE " _
                & " AND   A.MAT_NO >= @p_matNoFrom " _
                & " AND   A.MAT_NO <= @p_matNoTo " _
                & " ORDER BY A.MAT_NO "

            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoFrom", TbxMatNoFrom.Text.Trim)
            sAdp.SelectCommand.Parameters.AddWithValue("@p_matNoTo", TbxMatNoTo.Text.Trim)
            sAdp.Fill(frm.DataSet1)

            ' One encoder and one options object are reused for every row. Module size and margin
            ' are both 4.
            Dim encoder As New DataMatrix.net.DmtxImageEncoder
            Dim options As New DataMatrix.net.DmtxImageEncoderOptions
            options.ModuleSize = 4
            options.MarginSize = 4
            options.ForeColor = Color.Black
            options.BackColor = Color.White

            ' The byte-array column is added after Fill, since the query cannot produce it. It
            ' must exist before the loop writes image bytes into it.
            Dim col As New DataColumn
            col.ColumnName = "barcode2d"
            col.DataType = Type.GetType("System.Byte[]")
            frm.DataSet1.Tables(0).Columns.Add(col)

            Dim codedata As String = ""

            Dim mystream As System.IO.MemoryStream
            Dim myimage As Bitmap
            Dim i As Integer
            For i = 0 To frm.DataSet1.Tables(0).Rows.Count - 1
                With frm.DataSet1.Tables(0).Rows(i)
                    ' A NULL QR_CODE becomes an empty string through ToString.
                    codedata = .Item("QR_CODE").ToString
                    mystream = New System.IO.MemoryStream
                    ' Empty text is replaced by a single space, so every row is still encoded and
                    ' gets an image.
                    myimage = encoder.EncodeImage(IIf(codedata = "", " ", codedata), options)
                    ' The bitmap is saved as GIF, and its bytes are stored in barcode2d for the
                    ' report to render.
                    myimage.Save(mystream, System.Drawing.Imaging.ImageFormat.Gif)
                    frm.DataSet1.Tables(0).Rows(i)("barcode2d") = mystream.ToArray
                    ' The bitmap and the stream are disposed on each pass, so image handles do not
                    ' pile up across many rows.
                    myimage.Dispose()
                    mystream.Dispose()
                End With
            Next

            'Show preview
            frm.ShowPreview()
        Catch ex As Exception
            ' Errors from the encoder are reported the same way as query errors.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
