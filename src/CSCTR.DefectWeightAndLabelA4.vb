' Handles the label previews and the defect-to-scrap weight transfer on the CSCTR form. Two
' preview handlers fill report datasets from parameterized queries keyed on the order sheet number
' and job number, then show the report preview. Selecting a defect row copies its weight and
' number into text boxes and records their original sum. The weight edit handlers keep a running
' total, and the save button calls the stored procedure only when that total equals the recorded
' sum and the defect pack still has no OUT_NO. CheckDefectNo and the save handler open the shared
' sqlconn themselves and close it in Finally, so it must be closed when they start.
Imports System.Data.SqlClient

Partial Public Class CSCTR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every non-cancelled finished-goods pack for the order sheet and job into the A4 pack
    ''' label report, ordered by pack number. Any failure, including a connection error, is shown in
    ''' a message box.
    ''' </summary>
    Private Sub BtnPreviewLabelA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewLabelA4.Click
        Dim rpt As New CSR030B_PACK_LABEL_A4
        Try
            Dim cmd As New SqlClient.SqlDataAdapter
            cmd.SelectCommand = sqlconn.CreateCommand
            ' The barcode is a 4-digit zero-padded remaining quantity, then a 7-digit zero-padded
            ' remaining weight times 1000, then the pack number: quantity 25 and weight 1.25 give
            ' "0025" + "0001250" + PACK_NO. The *= joins are outer joins, so packs lacking a
            ' customer, PO, part or mother coil row still appear with nulls; only the material
            ' join is required.
            cmd.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE " & _
                                            "   , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO " & _
                                            " 	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA " & _
                                            " 	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB " & _
                                            "   , case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2 " & _
                                            " FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC " & _
                                            " WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                            "   AND FG.CUST_CODE *= C.CUST_CODE " & _
                                            "   AND FG.ORDER_NO *= PO.CUST_PO_NO " & _
                                            "   AND FG.PART_CODE *= P.PART_CODE " & _
                                            "   AND FG.MAT_NO *= MC.MAT_NO " & _
                                            "   AND FG.CANCEL_FLAG IS NULL " & _
                                            "   AND FG.ORDER_SHEET_NO = " & "@ORDER_SHEET_NO" & _
                                            "   AND FG.JOB_NO = " & "@JOB_NO" & _
                                            " ORDER BY FG.PACK_NO "
            cmd.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            cmd.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            ' Fill opens and closes the connection itself when it is closed.
            cmd.Fill(rpt.DataSet1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the scrap label from the order sheet row, with the label number derived rather than
    ''' read.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rpt As New CSR030G_SCRAP_LABEL
        Try
            Dim cmd As New SqlClient.SqlDataAdapter
            cmd.SelectCommand = sqlconn.CreateCommand
            cmd.SelectCommand.CommandText = " SELECT * FROM CS_ORDER_SHEET " & _
                                            "WHERE ORDER_SHEET_NO = " & "@ORDER_SHEET_NO" & _
                                            " AND JOB_NO = " & "@JOB_NO"

            cmd.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            cmd.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            cmd.Fill(rpt.DataSet1)
            ' Rows(0) needs at least one matching row; an empty result throws and ends in the
            ' message box. For example, "OS1234" with job 2 becomes "SCR1234-2". Only the dataset
            ' copy changes, not the database.
            rpt.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO") = rpt.DataSet1.Tables(0).Rows(0)("ORDER_SHEET_NO").ToString.Trim.Replace("OS", "SCR") & "-" & rpt.DataSet1.Tables(0).Rows(0)("JOB_NO").ToString
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            TbxScrapReturnNo.Enabled = True
            ' Replace swaps every occurrence, not just the prefix: "OS1234" with job 3 gives
            ' "RTN1234-3". Any other number has "BS" replaced instead.
            If TbxOrderSheetNo.Text.Trim.StartsWith("OS", StringComparison.Ordinal) Then
                TbxScrapReturnNo.Text = TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") & "-" & CboJobNo.Text.Trim
            Else
                TbxScrapReturnNo.Text = TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") & "-" & CboJobNo.Text.Trim
            End If

        Else
            ' Unchecking clears the return number, quantity and weight so stale values are not
            ' kept.
            TbxScrapReturnNo.Enabled = False
            TbxScrapReturnNo.Text = ""
            TbxScrapReturnQty.Text = ""
            TbxScrapReturnWg.Text = ""
        End If
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        If e.Column Is GridView2.Columns("ACTUAL_WT") Then
            ' GetDataSourceRowIndex maps the view's row handle to the DataTable row, which can
            ' differ once the grid is sorted or filtered.
            Dim dr As DataRow = DataTable_Packing.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
            If TbxCustCode.Text = "NM1" Or TbxCustCode.Text = "NM2" Or TbxCustCode.Text = "NM3" Then
                ' Decimal.Round uses banker's rounding, so 12.25 becomes 12.2 and 12.35 becomes
                ' 12.4. Customers not listed in either branch keep the weight as entered.
                dr("ACTUAL_WT") = Decimal.Round(Convert.ToDecimal(dr("ACTUAL_WT")), 1)
            ElseIf TbxCustCode.Text = "TTM" Or TbxCustCode.Text = "UIC" Or TbxCustCode.Text = "LIS" Or TbxCustCode.Text = "CSC" Or TbxCustCode.Text = "TTT" Then
                ' Rounds to a whole number with the same rule, so 12.5 becomes 12 and 13.5 becomes
                ' 14.
                dr("ACTUAL_WT") = Decimal.Round(Convert.ToDecimal(dr("ACTUAL_WT")))
            End If
        End If
    End Sub

    Private Sub TbxScrapKGs_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScrapKGs.Leave
        CheckScrap()

    End Sub

    Private Sub TbxTopEndKG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTopEndKG.Leave
        CheckScrap()

    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.Click
        ' Runs only when the grid itself has focus, so programmatic focus changes leave the text
        ' boxes alone.
        If GridControl1.IsFocused Then
            If DataTable_Defect.Rows.Count > 0 Then
                TbxDefectWT.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                ' Val reads the leading number and gives 0 for blank or non-numeric text.
                TbxScrapWT.Text = Val(TbxScrapKGs.Text.Trim.Trim).ToString
                TbxScrapNo.Text = GridView1.GetFocusedRowCellValue("DEFECT_NO").ToString
                ' Records the original defect plus scrap weight that a save must preserve: defect
                ' 12.5 and scrap 3 give 15.5.
                TbxtmpScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString
                ' The total is zeroed after both weight boxes are set, so the save check fails
                ' until the user edits a weight and the EditValueChanged handlers recompute it.
                ' Moving 2.5 from defect to scrap (10 and 5.5) restores 15.5.
                TbxTotalScrapWT.Text = 0.0
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            ' InvalidRowHandle is the grid's invalid row handle, meaning no row is focused.
            If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Exit Sub
            End If
            ' Does the same loading as the click handler, so keyboard navigation also picks up the
            ' focused defect.
            TbxDefectWT.Text = GridView1.GetFocusedRowCellValue("WT").ToString
            TbxScrapWT.Text = Val(TbxScrapKGs.Text.Trim.Trim).ToString
            TbxScrapNo.Text = GridView1.GetFocusedRowCellValue("DEFECT_NO").ToString
            TbxtmpScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString
            TbxTotalScrapWT.Text = 0.0
        End If
    End Sub

    Private Sub TbxDefectWT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDefectWT.EditValueChanged
        ' A blank defect weight leaves the total at its previous value rather than treating it as
        ' zero.
        If TbxDefectWT.Text.Trim = "" Then
            Exit Sub
        Else
            TbxTotalScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString

        End If
    End Sub

    Private Sub TbxScrapWT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScrapWT.EditValueChanged
        If TbxScrapWT.Text.Trim = "" Then
            Exit Sub
        Else
            TbxTotalScrapWT.Text = (Val(TbxDefectWT.Text) + Val(TbxScrapWT.Text)).ToString

        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a finished-goods row with this pack number exists and has no OUT_NO.
    ''' A query error shows a message and returns False.
    ''' </summary>
    Private Function CheckDefectNo(ByVal defectno As String)
        Dim check As Boolean = False

        Try
            ' Open throws if sqlconn is already open. The Finally close also ends the reader's
            ' hold on the connection.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT PACK_NO FROM CS_FINISH_GOODS WHERE OUT_NO IS NULL AND PACK_NO = " & "@PACKNO"
            sqlcmd.Parameters.AddWithValue("@PACKNO", defectno)
            Dim sqlReader As SqlDataReader
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read Then
                check = True
            Else
                check = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return check
    End Function

    Private Sub BtnSaveDefectWT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveDefectWT.Click
        If TbxScrapNo.Text.Trim = "" Then
            Exit Sub
        End If
        If TbxOrderSheetNo.Text.Trim = "" Then
            Exit Sub
        End If
        If CboJobNo.Text.Trim = "" Then
            Exit Sub
        End If
        ' Rejects the save when the edited defect and scrap weights no longer add up to the sum
        ' recorded when the row was selected.
        If Val(TbxtmpScrapWT.Text.Trim) <> Val(TbxTotalScrapWT.Text.Trim) Then
            MessageBox.Show("น้ำหนักต้องเท่ากับน้ำหนักเดิม", "Error1", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim check As Boolean = False
        ' The procedure runs only for a defect pack that still exists without an OUT_NO.
        check = CheckDefectNo(TbxScrapNo.Text.Trim)
        If check = True Then
            Try

                sqlconn.Open()
                Dim tran As SqlTransaction = sqlconn.BeginTransaction
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = tran
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_RESULT_DEFECT_CHANGE_SAVE]"

                sqlcmd.Parameters.AddWithValue("@P_DEFECT_NO", TbxScrapNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@P_ORDERSHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@P_JOBNO", CboJobNo.Text.Trim)
                ' Weights are sent as the string form of Val's result, so a blank box is sent as
                ' "0".
                sqlcmd.Parameters.AddWithValue("@P_DEFECT_WT", Val(TbxDefectWT.Text.Trim).ToString)
                sqlcmd.Parameters.AddWithValue("@P_SCRAP_WT", Val(TbxScrapWT.Text.Trim).ToString)
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlcmd.ExecuteNonQuery()

                ' The command runs inside the transaction, so its changes stay pending until this
                ' commit.
                tran.Commit()
                MsgBox("Data Save Completed.")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                sqlconn.Close()
            End Try
        End If


    End Sub

End Class
