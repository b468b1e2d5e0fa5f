' Loads one supplier claim, keyed by the number typed in TbxSCFNo, from the claim header table
' into the form's editors, then fills DataTable1 with that claim's item rows for GridView1.
' LoadDetail uses the shared sqlconn for both queries, opening it at the start and closing it in
' Finally, so the connection must be closed before the call. The item query runs only after a
' header row was found. ValidateSave is a separate pre-save check on the unit price.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Class CSNSC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses ret to pass the header lookup result on to the item query. On any exception, the error
    ''' text is shown and the form keeps whatever values were already copied.
    ''' </summary>
    Private Sub LoadDetail()
        Dim ret As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 formats the dates as dd/mm/yyyy text. ISNULL turns missing B to E and
            ' total amounts into 0. Each CASE turns a flag column into the text 'TRUE' for any
            ' non-null value, so a stored "N" still reads as checked.
            sqlcmd.CommandText = " SELECT [SCF_NO],CONVERT(VARCHAR(10), [SCF_DATE], 103) SCF_DATE ,[SUPPLIER_NAME] ,[MANUFACTURER] ,[PO_NO] ,[INVOICE_NO] ,[CONTRACT_QTY] ,[CONTRACT_WT] " & vbNewLine & _
                                 "      ,[ALLOY] ,[SIZE] ,[COIL_NO] ,[HEAT_NO] ,[PACKING_NO] ,[OTHER] ,[A_UNIT_PRICE] ,ISNULL([B_IMPORT_DUTY], 0) B_IMPORT_DUTY , ISNULL([C_OTHER], 0) C_OTHER , ISNULL([D_SCRAP], 0) D_SCRAP , ISNULL([E_CLAIM_WT], 0) E_CLAIM_WT , ISNULL([TOTAL_CLAIM_AMT], 0) TOTAL_CLAIM_AMT " & vbNewLine & _
                                 "      ,CASE WHEN [ANALYSIS_REPORT_FLAG] IS NOT NULL THEN 'TRUE' ELSE 'FALSE' END ANALYSIS_REPORT_FLAG " & vbNewLine & _
                                 "      ,[ANALYSIS_CORRECTIVE] ,[DECISION_BY_SUPPLIER] " & vbNewLine & _
                                 "      ,CASE WHEN [FOLLOW_UP_FLAG] IS NOT NULL THEN 'TRUE' ELSE 'FALSE' END FOLLOW_UP_FLAG " & vbNewLine & _
                                 "      ,[FINAL_CLAIM_WT] ,[FINAL_CLAIM_AMT] " & vbNewLine & _
                                 vbTab & "  ,CONVERT(VARCHAR(10), [FINAL_CLAIM_DATE], 103) FINAL_CLAIM_DATE ,[ISSUE_BY] ,[ISSUE_DATE] ,[CURRENCY_TYPE],[USER_ID] ,[UPDATE_TIME], CANCEL_FLAG, CANCEL_REASON " & vbNewLine & _
                                 "  FROM [dbo].[CS_SUPPLIER_CLAIM] " & vbNewLine & _
                                 "  WHERE SCF_NO = @SCF_NO"

            ' Trimming means a number typed with surrounding spaces still matches.
            sqlcmd.Parameters.AddWithValue("@SCF_NO", TbxSCFNo.Text.Trim)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            ' Reads only the first row. A duplicate SCF_NO would load just one of them.
            If dr.Read Then
                TbxSCFDate.Text = dr("SCF_DATE").ToString
                tbxSupplier.EditValue = dr("SUPPLIER_NAME")
                tbxManufacturer.EditValue = dr("MANUFACTURER")
                tbxPONo.EditValue = dr("PO_NO")
                tbxInvoiceNo.EditValue = dr("INVOICE_NO")
                tbxQty.EditValue = dr("CONTRACT_QTY")
                tbxWT.EditValue = dr("CONTRACT_WT")

                tbxAlloy.EditValue = dr("ALLOY")
                tbxSize.EditValue = dr("SIZE")
                tbxCoilNo.EditValue = dr("COIL_NO")
                tbxHeatNo.EditValue = dr("HEAT_NO")
                tbxPackingNo.EditValue = dr("PACKING_NO")
                tbxOther.EditValue = dr("OTHER")

                tbxAUnitPrice.EditValue = dr("A_UNIT_PRICE")
                tbxBImportDuty.EditValue = dr("B_IMPORT_DUTY")
                tbxCOther.EditValue = dr("C_OTHER")
                tbxDScrap.EditValue = dr("D_SCRAP")
                tbxEClaim.EditValue = dr("E_CLAIM_WT")
                tbxClaimAmount.EditValue = dr("TOTAL_CLAIM_AMT")
                CboCurrencyType.EditValue = dr("CURRENCY_TYPE")
                ' Relies on VB's implicit conversion of the 'TRUE'/'FALSE' text from the query to
                ' Boolean.
                ChkAnalysisReport.Checked = dr("ANALYSIS_REPORT_FLAG")
                tbxAnalysisCorrective.EditValue = dr("ANALYSIS_CORRECTIVE")
                CboDecision.EditValue = dr("DECISION_BY_SUPPLIER")
                chkFollowUp.Checked = dr("FOLLOW_UP_FLAG")
                tbxFinalClaimWT.EditValue = dr("FINAL_CLAIM_WT")
                tbxFinalClaimAmount.EditValue = dr("FINAL_CLAIM_AMT")
                tbxFinalClaimDate.Text = dr("FINAL_CLAIM_DATE").ToString
                TbxIssueBy.EditValue = dr("ISSUE_BY")
                ' Only an exact "*" counts as cancelled. NULL becomes an empty string here and
                ' leaves the box unchecked.
                ChkCancel.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                tbxCancelReason.EditValue = dr("CANCEL_REASON")
                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_TIME.Text = dr("UPDATE_TIME").ToString

                ret = True
            Else
                ' Shows a not-found message and puts focus back on the number box. Exit Sub still
                ' runs Finally, so the connection closes, but the item grid keeps its previous
                ' rows.
                MsgBox("ไม่พบเลขที่ SCF นี้")
                TbxSCFNo.Focus()
                Exit Sub
            End If

            ' The reader must be closed before the adapter can run another command on the same
            ' connection.
            dr.Close()

            If ret Then
                Dim sqlcmd_item As SqlCommand = sqlconn.CreateCommand
                sqlcmd_item.CommandText = " SELECT [SCF_NO] ,[ITEM] ,[NCP_NO] ,CONVERT(VARCHAR(10), [NCP_DATE], 103) NCP_DATE ,[COIL_NO] ,[SIZE] ,[T] ,[W] ,[L] " & vbNewLine & _
                                          "      ,[PROBLEM] ,[REMARK] ,[QTY] ,[WT]  " & vbNewLine & _
                                          "      ,CASE WHEN [PHOTO_FLAG] IS NOT NULL THEN 'TRUE' ELSE 'FALSE' END PHOTO_FLAG  " & vbNewLine & _
                                          "      ,CASE WHEN [SAMPLE_FLAG] IS NOT NULL THEN 'TRUE' ELSE 'FALSE' END SAMPLE_FLAG " & vbNewLine & _
                                          "      ,CASE WHEN [CLAIM_FLAG] IS NOT NULL THEN 'TRUE' ELSE 'FALSE' END CLAIM_FLAG " & vbNewLine & _
                                          "      ,[USER_ID] ,[UPDATE_TIME] " & vbNewLine & _
                                          "  FROM [dbo].[CS_SUPPLIER_CLAIM_ITEM] " & vbNewLine & _
                                          "  WHERE SCF_NO = @SCF_NO "

                sqlcmd_item.Parameters.AddWithValue("@SCF_NO", TbxSCFNo.Text.Trim)

                Dim sqldad As New SqlDataAdapter
                sqldad.SelectCommand = sqlcmd_item

                ' Fill appends rows, so clearing first keeps the previous claim's items out of the
                ' grid.
                DataTable1.Clear()
                ' Marks the grid as being filled while the adapter runs. The marker is reset after
                ' the Try block, even when Fill throws.
                GridView1.Tag = "LOAD DATA"
                sqldad.Fill(DataTable1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        GridView1.Tag = Nothing

    End Sub

    ''' <summary>
    ''' Returns False when the unit price text is empty or converts to zero, so "", "0" and "0.00"
    ''' all block saving.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' OrElse short-circuits, so CDec is never applied to an empty string.
        If tbxAUnitPrice.Text.Trim = "" OrElse CDec(tbxAUnitPrice.Text.Trim) = 0 Then
            MsgBox("กรุณากรอก Unit Price ก่อนสั่งบันทึก")
            Return False
        End If

        Return True
    End Function

End Class
