' Two button handlers on the CSPAR form: one prints an A4 pack-label preview for the entered order
' sheet and job, and the other cancels that packing result through a stored procedure. Both take
' the order sheet number and job number from the same trimmed controls. Preview leaves the shared
' sqlconn closed and lets the adapter's Fill open and close it. Cancel opens sqlconn itself and
' closes it in Finally.
Imports System.Data.SqlClient

Partial Public Class CSPAR
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------------------------
    ' PRINTING ACTION
    '----------------------------------------------------------------------------------------------------

    Private Sub BtnPreview1A4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPreview1A4.Click
        Dim Report As New CSR030B_PACK_LABEL_A4

        ' Create the DataSource to pass to the Report.
        Try
            Dim dataAdapter As New SqlDataAdapter()

            dataAdapter.SelectCommand = sqlconn.CreateCommand

            ' BARCODE joins zero-padded quantity, weight in thousandths, and pack number. For
            ' example, qty 25 and weight 1.5 give "0025" + "0001500" + PACK_NO. The *= joins keep
            ' packs that have no customer, PO, part or mother coil match, but material must match.
            ' Packs with a cancel flag are left out.
            dataAdapter.SelectCommand.CommandText = " " & _
            "SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE    " & _
            ", FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
            vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
            vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB    " & _
            ", case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2  " & _
            "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
            "WHERE FG.MAT_CODE = M.MAT_CODE    " & _
            "AND FG.CUST_CODE *= C.CUST_CODE    " & _
            "AND FG.ORDER_NO *= PO.CUST_PO_NO    " & _
            "AND FG.PART_CODE *= P.PART_CODE    " & _
            "AND FG.MAT_NO *= MC.MAT_NO    " & _
            "AND FG.CANCEL_FLAG IS NULL    " & _
            "AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO    " & _
            "AND FG.JOB_NO = @JOB_NO  " & _
            "ORDER BY FG.PACK_NO "

            dataAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            ' The adapter fills the report's own dataset, so the preview shows only the rows this
            ' query returned.
            dataAdapter.Fill(Report.DataSet1)

            Report.ShowPreviewDialog()
        Catch ex As Exception

            ' On any failure the preview is not shown, and only the error text is reported.
            MsgBox(ex.Message)
        End Try

    End Sub

    '----------------------------------------------------------------------------------------------------
    ' CANCEL BUTTON ACTION
    '----------------------------------------------------------------------------------------------------
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancel.Click

        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            Try

                ' The connection must be open for ExecuteNonQuery, and Finally closes it even when
                ' the procedure fails.
                sqlconn.Open()

                Dim sqlcomm As SqlCommand
                sqlcomm = sqlconn.CreateCommand()
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CS_PACKING_RESULT_CANCEL]"

                sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
                ' Val reads only the leading number, so "12abc" passes 12 and blank text passes 0.
                sqlcomm.Parameters.AddWithValue("@p_USE_QTY", Val(TbxUseQty.Text.Trim))
                sqlcomm.Parameters.AddWithValue("@p_MAT_USE_WT", GetSummaryField(DataTable1, "ACTUAL_WT"))
                sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                sqlcomm.ExecuteNonQuery()

                MsgBox("Data Cancelled.")

                ' The reset runs only after a successful cancel. Clearing the job list means the
                ' order sheet has to be entered again before the next action.
                ClearControl()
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

End Class
