' Previews finished-goods pack labels for one order sheet and job number. On load the form points
' its sqlconn at the configured connection string. Both preview buttons then run the same
' parameterized query through that connection, fill a different report object (a full label or a
' mini label) and open that report's preview dialog. Closing the form re-enables the NavCSR030F
' item on MainMenu1.
Imports System.Data.SqlClient
Public Class CSR030F


    Private Sub CSR030F_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR030F.Enabled = True
    End Sub

    Private Sub CSR030F_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both button handlers build their commands from sqlconn, so this must run before either
        ' query.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
    End Sub

    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview.Click
        Dim report = New CSR030F_TEMP_FG_LABEL
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' Material must match, so goods without a CS_MATERIAL row are dropped. The *= joins
            ' are old-style left outer joins, so a missing customer, PO, part or mother coil
            ' leaves those columns null. Cancelled rows and IN_TYPE '16' are excluded, and rows
            ' are sorted by PACK_NO so labels come out in pack order.
            DA.SelectCommand.CommandText = _
            "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
            "  	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
            "  	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB  " & _
            "  FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
            "  WHERE FG.MAT_CODE = M.MAT_CODE   " & _
            "   AND FG.CUST_CODE *= C.CUST_CODE   " & _
            "   AND FG.ORDER_NO *= PO.CUST_PO_NO   " & _
            "   AND FG.PART_CODE *= P.PART_CODE   " & _
            "   AND FG.MAT_NO *= MC.MAT_NO   " & _
            "   AND FG.CANCEL_FLAG IS NULL   " & _
            "   AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO   " & _
            "  AND FG.JOB_NO = @JOB_NO   " & _
            "  AND FG.IN_TYPE <> '16' " & _
            "  ORDER BY FG.PACK_NO  "
            ' Both inputs are trimmed, so " A1 " matches A1. An empty box matches only empty
            ' stored values and usually yields no rows.
            DA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            DA.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
            ' Fill opens a closed connection itself and closes it again afterwards.
            DA.Fill(report.DataTable1)
            report.ShowPreviewDialog()
        Catch ex As Exception
            ' Any connection, query or report error is shown here, and the preview is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub BtnPreview2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim report = New CSR030F_TEMP_FG_LABEL_MINI
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' This text repeats the query in the full-label handler, so a change to one must be
            ' copied to the other.
            DA.SelectCommand.CommandText = _
            "  SELECT FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
            "  	, FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, P.PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
            "  	, M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB  " & _
            "  FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
            "  WHERE FG.MAT_CODE = M.MAT_CODE   " & _
            "   AND FG.CUST_CODE *= C.CUST_CODE   " & _
            "   AND FG.ORDER_NO *= PO.CUST_PO_NO   " & _
            "   AND FG.PART_CODE *= P.PART_CODE   " & _
            "   AND FG.MAT_NO *= MC.MAT_NO   " & _
            "   AND FG.CANCEL_FLAG IS NULL   " & _
            "   AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO   " & _
            "  AND FG.JOB_NO = @JOB_NO   " & _
            "  AND FG.IN_TYPE <> '16' " & _
            "  ORDER BY FG.PACK_NO  "
            DA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            DA.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
            ' Results go into the mini report's DataSet1, not a DataTable1.
            DA.Fill(report.DataSet1)
            report.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
