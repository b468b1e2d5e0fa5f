' Builds label previews and a defect list for the cutting order chosen by the order sheet number
' box and job number combo. Each preview handler creates a new report object, fills its dataset
' from SQL Server over the form's sqlconn connection with inline parameterized SQL or a stored
' procedure, and then opens a preview. Every preview handler catches any exception and shows it in
' a message box. The defect handler reads DataTable1 and writes DataTable_Defect. The coil label
' handler finds a row in DataTable1 and pulls its coils from DataTable2, so both tables must
' already be loaded.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Previews a scrap label for the current order sheet and job; the first returned row's order
    ''' sheet number is rewritten into a scrap number before the preview opens.
    ''' </summary>
    Private Sub BtnPreview4MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview4MC.Click
        Dim _Report As New CSR030G_SCRAP_LABEL
        Try
            Dim SqlDa1 As New SqlDataAdapter
            SqlDa1.SelectCommand = sqlconn.CreateCommand
            ' The three UNION branches differ only in where the order's PALLETE_NO is found (a
            ' finished-goods pack, a mother coil or a temporary material), which supplies
            ' CONSIGN_FLAG and MAT_SPEC. The LEFT JOIN attaches finished goods whose PACK_NO
            ' characters 4–10 equal ORDER_SHEET_NO characters 3–9 and whose characters 12–13 equal
            ' the job number. When no pack matches, the order row still appears, with IN_WT and
            ' PACK_NO null. UNION also drops duplicate rows.
            SqlDa1.SelectCommand.CommandText = "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_FINISH_GOODS FG,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
"  UNION   " & vbCrLf & _
"  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_MOTHER_COIL MC,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE /*AND SC.IN_TYPE = '16'*/ AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
"  UNION   " & vbCrLf & _
"  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,TM.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_TEMP_MATERIAL TM,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = TM.TEMP_MAT_NO AND TM.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
"  /*UNION   " & vbCrLf & _
"  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '2' SC_ORDER  " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 5, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 13, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_FINISH_GOODS FG,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
"  UNION   " & vbCrLf & _
"  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '2' SC_ORDER   " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 5, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 13, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_MOTHER_COIL MC,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
"  UNION   " & vbCrLf & _
"  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,TM.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '2' SC_ORDER   " & vbCrLf & _
"  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 5, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 13, 2) AS VARCHAR(10)) " & vbCrLf & _
"            ,CS_TEMP_MATERIAL TM,CS_MATERIAL M   " & vbCrLf & _
"  WHERE CO.PALLETE_NO = TM.TEMP_MAT_NO AND TM.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))*/  " & vbCrLf & _
"  ORDER BY SC_ORDER"

            ' Both values are sent as text; the SQL casts each JOB_NO side to VARCHAR(10) so the
            ' comparison stays textual whatever the column type is.
            SqlDa1.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            SqlDa1.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            SqlDa1.Fill(_Report.DataSet1)

            ' Only the first row is relabelled. An empty result, or an order sheet number shorter
            ' than two characters, throws here, and the Catch shows the message instead of a
            ' preview.
            If _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                ' Replace changes every occurrence of OS, not just the prefix; for example
                ' "OS12345" with job 2 becomes "SCR12345-2".
                _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "SCR") & "-" & _Report.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString
                Call _Report.ShowPreviewDialog()
            Else
                ' A number without OS gets BS replaced; if it has neither, it keeps its text and
                ' only gains the "-job" suffix.
                _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "SCR") & "-" & _Report.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString
                Call _Report.ShowPreviewDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the scrap preview but produces a return label: the prefix becomes RTN, IN_WT is
    ''' not cast, and the rows are neither tagged with SC_ORDER nor sorted.
    ''' </summary>
    Private Sub BtnPreview5MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview5MC.Click
        Dim _Report As New CSR030G_SCRAP_LABEL
        Try
            Dim SqlDa1 As New SqlDataAdapter
            SqlDa1.SelectCommand = sqlconn.CreateCommand
            SqlDa1.SelectCommand.CommandText = " SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, SC.IN_WT  " & vbCrLf & _
" FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
"           ,CS_FINISH_GOODS FG,CS_MATERIAL M  " & vbCrLf & _
" WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10)) " & vbCrLf & _
" UNION  " & vbCrLf & _
" SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC, SC.IN_WT  " & vbCrLf & _
" FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10))  " & vbCrLf & _
"           ,CS_MOTHER_COIL MC,CS_MATERIAL M  " & vbCrLf & _
" WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10)) " & vbCrLf & _
" UNION  " & vbCrLf & _
" SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,TM.CONSIGN_FLAG,M.MAT_SPEC, SC.IN_WT  " & vbCrLf & _
" FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
"           ,CS_TEMP_MATERIAL TM,CS_MATERIAL M  " & vbCrLf & _
" WHERE CO.PALLETE_NO = TM.TEMP_MAT_NO AND TM.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10)) "

            SqlDa1.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            SqlDa1.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            SqlDa1.Fill(_Report.DataSet1)

            ' The same first-row rules apply: an empty result or a too-short number raises an
            ' error, and the Catch reports it.
            If _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "RTN") & "-" & _Report.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString
                Call _Report.ShowPreviewDialog()
            Else
                _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = _Report.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "RTN") & "-" & _Report.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString
                Call _Report.ShowPreviewDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Previews the A4 temporary material label; the stored procedure receives the same order sheet
    ''' and job text and decides which rows come back.
    ''' </summary>
    Private Sub BtnPreview1A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1A4.Click
        Dim _Report As New CSR030C_TEMP_LABEL_A4
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            da.Fill(_Report.DataSet1)
            Call _Report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Previews A4 labels for the finished goods produced by this order sheet and job.
    ''' </summary>
    Private Sub BtnPreview2A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2A4.Click
        Dim _Report As New CSR030F_TEMP_FG_LABEL_A4
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The *= operators are the legacy SQL Server outer-join syntax, so a pack still
            ' appears when its customer, PO, part code or mother coil is missing. Cancelled packs
            ' and IN_TYPE '16' rows are excluded, and the rows are sorted by pack number.
            da.SelectCommand.CommandText = "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO,FG.CONSIGN_FLAG, PO.CUST_REF_NO ORDER_NO    " & _
vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA    " & _
vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB    " & _
"FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC    " & _
"WHERE FG.MAT_CODE = M.MAT_CODE      " & _
"AND FG.CUST_CODE *= C.CUST_CODE      " & _
"AND FG.ORDER_NO *= PO.CUST_PO_NO      " & _
"AND FG.PART_CODE *= P.PART_CODE      " & _
"AND FG.MAT_NO *= MC.MAT_NO      " & _
"AND FG.CANCEL_FLAG IS NULL      " & _
"AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO     " & _
"AND FG.JOB_NO = @JOB_NO     " & _
"AND FG.IN_TYPE <> '16'   " & _
"ORDER BY FG.PACK_NO  "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' This report binds to DataTable1 rather than to a DataSet1 like the other reports.
            da.Fill(_Report.DataTable1)
            Call _Report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the defect list from scratch: each DataTable1 row whose planned QTY exceeds its
    ''' produced TOTAL_QTY contributes one or more defect rows for the shortfall. Rows at or below
    ''' their plan add nothing.
    ''' </summary>
    Private Sub BtnMakeDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMakeDefect.Click
        DataTable_Defect.Clear()
        For Each RowA As DataRow In DataTable1.Rows
            ' The comparison is late-bound on the raw cell objects, so both columns must hold
            ' values that Visual Basic can compare numerically.
            If RowA("QTY") > RowA("TOTAL_QTY") Then
                ' The size text is classified by GetLength; only a result of "COIL" takes the
                ' per-piece path.
                If GetLength(RowA("SIZE").ToString) = "COIL" Then
                    ' Coil sizes get one defect row per missing piece, each with quantity 1 and
                    ' the piece weight. With QTY 5 and TOTAL_QTY 3 this adds two rows. Other sizes
                    ' get a single row carrying the shortfall of 2 and the weight of those 2 pieces.
                    ' CInt rounds a fractional shortfall to the nearest even integer.
                    For i As Integer = 1 To CInt(Val(RowA("QTY").ToString) - Val(RowA("TOTAL_QTY").ToString))
                        Dim RowB As DataRow = DataTable_Defect.NewRow
                        ' ITEM is one past the largest ITEM already in DataTable_Defect as
                        ' reported by FindMaxItem, so numbering runs on across every source row
                        ' instead of restarting for each pack.
                        RowB("ITEM") = FindMaxItem(DataTable_Defect, "ITEM") + 1
                        ' The item is appended with two digits and no separator; for example,
                        ' sheet "OS123", job "2" and item 1 give "OS123-201". Items from 100
                        ' upward produce three digits.
                        RowB("DEFECT_NO") = TbxOrderSheetNo.Text.Trim & "-" & CboJobNo.Text.Trim & CInt(RowB("ITEM")).ToString("00")
                        RowB("PACK_NO") = RowA("PACK_NO")
                        RowB("CUST_PO_NO") = RowA("CUST_PO_NO")
                        RowB("PART_CODE") = RowA("PART_CODE")
                        RowB("SIZE") = RowA("SIZE")
                        RowB("QTY") = 1
                        RowB("WT") = RowA("PC_WT")
                        RowB("EYE") = RowA("EYE")
                        RowB("ST_AREA") = RowA("ST_AREA")
                        RowB("WH_CODE") = "01C3"
                        RowB("REMARK") = RowA("REMARK")
                        DataTable_Defect.Rows.Add(RowB)
                    Next
                Else
                    ' Non-coil sizes get one row for the whole shortfall.
                    Dim RowC As DataRow = DataTable_Defect.NewRow
                    RowC("ITEM") = FindMaxItem(DataTable_Defect, "ITEM") + 1
                    RowC("DEFECT_NO") = TbxOrderSheetNo.Text.Trim & "-" & CboJobNo.Text.Trim & CInt(RowC("ITEM")).ToString("00")
                    RowC("PACK_NO") = RowA("PACK_NO")
                    RowC("CUST_PO_NO") = RowA("CUST_PO_NO")
                    RowC("PART_CODE") = RowA("PART_CODE")
                    RowC("SIZE") = RowA("SIZE")
                    RowC("QTY") = Val(RowA("QTY").ToString) - Val(RowA("TOTAL_QTY").ToString)
                    ' The weight is the piece weight times the shortfall; for example, PC_WT 2.5
                    ' with a shortfall of 2 gives 5.
                    RowC("WT") = Val(RowA("PC_WT").ToString) * RowC("QTY")
                    RowC("EYE") = RowA("EYE")
                    RowC("ST_AREA") = RowA("ST_AREA")
                    RowC("WH_CODE") = "01C3"
                    RowC("REMARK") = RowA("REMARK")
                    DataTable_Defect.Rows.Add(RowC)
                End If
            End If
        Next
        ' Switches to the tab that shows the defect list just built.
        XtraTabControl3.SelectedTabPage = XtraTabPage10
    End Sub

    ''' <summary>
    ''' When the trimmed text is exactly "0.000", writes it back without the surrounding whitespace;
    ''' any other entry is left untouched.
    ''' </summary>
    Private Sub TbxScrapWg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScrapWg.Leave
        If TbxScrapWg.Text.Trim = "0.000" Then
            TbxScrapWg.Text = "0.000"
        End If
    End Sub

    Private Sub TbxTopWt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTopWt.Leave
        If TbxTopWt.Text.Trim = "0.000" Then
            TbxTopWt.Text = "0.000"
        End If
    End Sub

    Private Sub TbxEndWt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEndWt.Leave
        If TbxEndWt.Text.Trim = "0.000" Then
            TbxEndWt.Text = "0.000"
        End If
    End Sub

    ''' <summary>
    ''' A zero return weight also clears the return number, so a number is not kept without a
    ''' returned weight.
    ''' </summary>
    Private Sub TbxScrapReturnWg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScrapReturnWg.Leave
        If TbxScrapReturnWg.Text.Trim = "0.000" Then
            TbxScrapReturnWg.Text = "0.000"
            TbxScrapReturnNo.Text = ""
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

    End Sub

    ''' <summary>
    ''' Prints the coil labels for the pack whose key is in the clicked button editor, choosing a 2D
    ''' barcode label for customers DN1 and DN2 and a plain label for everyone else.
    ''' </summary>
    Private Sub ResPrint_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ResPrint.ButtonClick
        Dim txtEdit As DevExpress.XtraEditors.ButtonEdit = CType(sender, DevExpress.XtraEditors.ButtonEdit)
        Dim X As String = Convert.ToString(txtEdit.EditValue)
        ' An empty editor value ends the handler without a lookup.
        If X = "" Then Exit Sub

        Dim dr As DataRow
        ' Rows.Find searches DataTable1 by its primary key, so that table must have one; a key
        ' with no match leaves dr Nothing and nothing is printed.
        dr = DataTable1.Rows.Find(X)
        If Not dr Is Nothing Then
            ' Only the two customer codes DN1 and DN2 get the 2D label; every other code uses
            ' CSR030D_COIL_LABEL_1.
            If TbxCustCode.Text.Trim = "DN1" Or TbxCustCode.Text.Trim = "DN2" Then
                Try
                    Dim _Report As New CSR030D_COIL_LABEL_2D
                    Dim da As New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandType = CommandType.StoredProcedure
                    da.SelectCommand.CommandText = "[COIL_LABEL_PACK_SELECT]"
                    ' The parameters are created once and refilled for each coil, so the one
                    ' adapter is reused across the loop.
                    da.SelectCommand.Parameters.Add("@COIL_NO", SqlDbType.VarChar)
                    da.SelectCommand.Parameters.Add("@PACK_NO", SqlDbType.VarChar)
                    da.SelectCommand.Parameters.Add("@WT", SqlDbType.Decimal)
                    ' Every DataTable2 coil with the chosen pack number calls the procedure once;
                    ' each Fill adds its rows to the same report table, so the label holds one row
                    ' per matching coil.
                    For Each RowA As DataRow In DataTable2.Rows
                        If RowA("PACK_NO").ToString = dr("PACK_NO").ToString Then
                            da.SelectCommand.Parameters("@COIL_NO").Value = RowA("COIL_NO")
                            da.SelectCommand.Parameters("@PACK_NO").Value = RowA("PACK_NO")
                            da.SelectCommand.Parameters("@WT").Value = RowA("COIL_WT")
                            da.Fill(_Report.DataSet1)
                        End If
                    Next
                    '---------------------2D----------------------------------------------------------------------------------------
                    Dim x2d As DataMatrix.net.DmtxImageEncoder
                    Dim o2d As DataMatrix.net.DmtxImageEncoderOptions
                    ' One encoder and one options object serve every row; the module and margin
                    ' sizes of 2 set the symbol's scale and quiet zone.
                    x2d = New DataMatrix.net.DmtxImageEncoder()
                    o2d = New DataMatrix.net.DmtxImageEncoderOptions()
                    '<-Setup the options as required
                    o2d.ModuleSize = 2
                    o2d.MarginSize = 2
                    o2d.ForeColor = Color.Black
                    o2d.BackColor = Color.White

                    'define datacolum of table
                    Dim colbarcode2d As DataColumn
                    ' A byte-array column is added to the filled table so that each row can carry
                    ' its own barcode image for the report.
                    colbarcode2d = New DataColumn
                    colbarcode2d.ColumnName = "barcode2d"
                    colbarcode2d.DataType = Type.GetType("System.Byte[]")
                    _Report.DataSet1.Tables(0).Columns.Add(colbarcode2d)

                    Dim strwrite2d As String = ""
                    Dim bmp2d As Bitmap
                    ' When no coil matched, the table is empty, this loop does nothing and the
                    ' preview opens with no labels.
                    For i As Integer = 0 To _Report.DataSet1.Tables(0).Rows.Count - 1
                        Dim r As DataRow = _Report.DataSet1.Tables(0).Rows(i)

                        strwrite2d = Pack2DStr(r)
                        Dim tmpStream As MemoryStream = New MemoryStream()

                        ' An empty text from Pack2DStr is replaced by a single space, so something
                        ' is always encoded.
                        bmp2d = x2d.EncodeImage(CStr(IIf(strwrite2d = "", " ", strwrite2d)), o2d)

                        ' The bitmap is written as GIF bytes into the row, and both the bitmap and
                        ' the stream are disposed on each pass so that no image handles build up.
                        bmp2d.Save(tmpStream, System.Drawing.Imaging.ImageFormat.Gif)
                        _Report.DataSet1.Tables(0).Rows(i)("barcode2d") = tmpStream.ToArray()
                        bmp2d.Dispose()
                        tmpStream.Dispose()
                    Next i
                    ' This branch opens a non-modal preview, while every other preview in this
                    ' code uses the modal dialog.
                    Call _Report.ShowPreview()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                Try
                    ' The plain label runs the same stored procedure and the same per-coil fill,
                    ' but adds no barcode column.
                    Dim _Report As New CSR030D_COIL_LABEL_1
                    Dim da As New SqlDataAdapter
                    da.SelectCommand = sqlconn.CreateCommand
                    da.SelectCommand.CommandType = CommandType.StoredProcedure
                    da.SelectCommand.CommandText = "[COIL_LABEL_PACK_SELECT]"
                    da.SelectCommand.Parameters.Add("@COIL_NO", SqlDbType.VarChar)
                    da.SelectCommand.Parameters.Add("@PACK_NO", SqlDbType.VarChar)
                    da.SelectCommand.Parameters.Add("@WT", SqlDbType.Decimal)
                    For Each RowA As DataRow In DataTable2.Rows
                        If RowA("PACK_NO").ToString = dr("PACK_NO").ToString Then
                            da.SelectCommand.Parameters("@COIL_NO").Value = RowA("COIL_NO")
                            da.SelectCommand.Parameters("@PACK_NO").Value = RowA("PACK_NO")
                            da.SelectCommand.Parameters("@WT").Value = RowA("COIL_WT")
                            da.Fill(_Report.DataSet1)
                        End If
                    Next
                    Call _Report.ShowPreviewDialog()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub
End Class
