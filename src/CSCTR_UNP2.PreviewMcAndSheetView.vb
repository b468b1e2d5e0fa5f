' Previews printable labels and inspection sheets for the cutting order keyed by the order sheet
' textbox and the job number combo. The two label handlers look up the order's source material by
' matching its PALLETE_NO against finished goods, mother coils or temporary materials. They fill
' the label report's dataset, rewrite the first row's order sheet number and open a preview. The
' inspection handler picks one of three report classes from job type and customer code, then
' passes the same two keys as parameters. The validation function allows an inspection save only
' when DataTable4 has rows.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors


Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the scrap label preview. Any failure, including an empty result, is caught and its
    ''' message shown in a box.
    ''' </summary>
    Private Sub BtnPreview4MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview4MC.Click
        Dim rpt As CSR030G_SCRAP_LABEL = New CSR030G_SCRAP_LABEL
        Try
            Dim sqlDA As New SqlDataAdapter
            sqlDA.SelectCommand = sqlconn.CreateCommand
            ' Each unioned branch joins the cutting order to one material source. The LEFT JOIN
            ' pairs order sheet characters 3–9 with PACK_NO characters 4–10, and job number with
            ' PACK_NO characters 12–13, both compared as text. In the mother-coil branch the
            ' IN_TYPE = '16' test drops rows with no pack match. Inside the SQL, the '2' SC_ORDER
            ' branches that use offsets 5 and 13 sit within a block comment and never run. UNION
            ' removes duplicate rows.
            sqlDA.SelectCommand.CommandText = _
                "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
                "  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
                "            ,CS_FINISH_GOODS FG,CS_MATERIAL M   " & vbCrLf & _
                "  WHERE CO.PALLETE_NO = FG.PACK_NO AND FG.MAT_CODE = M.MAT_CODE AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
                "  UNION   " & vbCrLf & _
                "  SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,MC.CONSIGN_FLAG,M.MAT_SPEC, CAST(SC.IN_WT AS DECIMAL(18,3)) IN_WT, SC.PACK_NO, '1' SC_ORDER   " & vbCrLf & _
                "  FROM CS_CUTTING_ORDER CO LEFT JOIN CS_FINISH_GOODS SC ON SUBSTRING(CO.ORDER_SHEET_NO, 3, 7) = SUBSTRING(SC.PACK_NO, 4, 7) AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(SUBSTRING(SC.PACK_NO, 12, 2) AS VARCHAR(10)) " & vbCrLf & _
                "            ,CS_MOTHER_COIL MC,CS_MATERIAL M   " & vbCrLf & _
                "  WHERE CO.PALLETE_NO = MC.MAT_NO AND MC.MAT_CODE = M.MAT_CODE AND SC.IN_TYPE = '16' AND CO.ORDER_SHEET_NO = @ORDER_SHEET_NO AND CAST(CO.JOB_NO AS VARCHAR(10)) = CAST(@JOB_NO AS VARCHAR(10))  " & vbCrLf & _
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
            ' Both keys are trimmed before binding. The job number is sent as text, which matches
            ' the VARCHAR casts in the query.
            sqlDA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlDA.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Rows(0) below needs at least one row. If the query returns none, indexing throws and
            ' the Catch reports it.
            sqlDA.Fill(rpt.DataSet1)
            ' Only the first row is relabelled, for example "OS1234567" with job 3 becomes
            ' "SCR1234567-3". An order sheet value shorter than two characters makes Substring
            ' throw, which is caught.
            If rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "SCR") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
                ' Returning here stops the preview from opening a second time at the shared call
                ' after the If.
                Exit Sub
            Else
                ' Any value that does not start with "OS" is handled here, and only "BS" text in
                ' it is replaced. A value with neither keeps its original text and still gets the
                ' "-job" suffix.
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "SCR") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
            End If
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the return label preview on the same report class as the scrap label. The steps match
    ''' the scrap version, with the "RTN" prefix and a slimmer query.
    ''' </summary>
    Private Sub BtnPreview5MC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview5MC.Click
        Dim rpt As CSR030G_SCRAP_LABEL = New CSR030G_SCRAP_LABEL
        Try
            Dim sqlDA As New SqlDataAdapter
            sqlDA.SelectCommand = sqlconn.CreateCommand
            ' Uses the same pack-number offsets as the scrap query. It has no IN_TYPE filter,
            ' leaves IN_WT uncast and returns no PACK_NO or SC_ORDER columns, so the rows come
            ' back in no set order.
            sqlDA.SelectCommand.CommandText = _
                " SELECT CO.ORDER_SHEET_NO,CO.JOB_NO,FG.CONSIGN_FLAG,M.MAT_SPEC, SC.IN_WT  " & vbCrLf & _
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

            sqlDA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlDA.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            sqlDA.Fill(rpt.DataSet1)
            ' Example: "OS1234567" with job 3 becomes "RTN1234567-3". An empty result or a value
            ' shorter than two characters throws and is shown by the Catch.
            If rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Substring(0, 2) = "OS" Then
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "RTN") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
                rpt.ShowPreviewDialog()
                Exit Sub
            Else
                ' When the value does not start with "OS", only "BS" text is swapped for "RTN"
                ' before the job suffix is added.
                rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0).Item("ORDER_SHEET_NO").ToString.Trim.Replace("BS", "RTN") & "-" & rpt.DataSet1.Tables(0).Rows(0).Item("JOB_NO").ToString
            End If
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Chooses a report, binds the order sheet and job keys, and shows the report in the embedded
    ''' viewer.
    ''' </summary>
    Private Sub BtnViewInspectionSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewInspectionSheet.Click
        ' The job type check ignores case but not surrounding spaces. "CUT" takes priority over
        ' any customer code.
        If TbxJobType.Text.ToUpper = "CUT" Then
            ReportViewerMini2.InitReport(New CSRM57_Report)
        ElseIf TbxCustCode.Text.Trim = "DN1" Or TbxCustCode.Text.Trim = "DN2" Or TbxCustCode.Text.Trim = "SC2" Or TbxCustCode.Text.Trim = "TPT" Then
            ReportViewerMini2.InitReport(New CSRM56A_Report)
        Else
            ReportViewerMini2.InitReport(New CSRM56_Report)
        End If
        ' The report is created outside the Try, so only the parameter and view steps are covered
        ' by the wait cursor and the error box.
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini2.AddParameterWithValue("ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
            ReportViewerMini2.AddParameterWithValue("JOBNO", CboJobNo.Text.Trim)
            ReportViewerMini2.ViewReport()
        Catch ex As Exception
            ' The Finally block also restores the cursor, so the cursor is reset on both the
            ' success and the failure path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when DataTable4 holds any inspection rows. Otherwise it tells the user and
    ''' returns False, so callers should stop the save on False.
    ''' </summary>
    Private Function ValidatedSaveInspection() As Boolean
        If DataTable4.Rows.Count = 0 Then
            MsgBox("There are no Inspection For This Job. Unable to Save Inspection.")
            Return False
        End If

        Return True
    End Function
End Class
