Imports System.Data.SqlClient

''' <summary>
''' Prints the temp labels of an order sheet and job, in label size or A4, from the same
''' [TMP_MAT_LABEL_SELECT] rows that CSR030C, CSCTO and CSCTR2 print.
''' </summary>
Public Class CSR030E

    Private Sub CSR030E_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR030E.Enabled = True
    End Sub

    Private Sub CSR030E_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    ''' <summary>
    ''' Fills the label's DataSet1 with the temp materials of the order sheet and job.
    ''' </summary>
    Private Sub FillLabel(ByVal LabelData As DataSet)
        Dim da As New SqlDataAdapter
        da.SelectCommand = sqlconn.CreateCommand
        da.SelectCommand.CommandType = CommandType.StoredProcedure
        da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
        da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
        da.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
        da.Fill(LabelData)
    End Sub

    Private Sub BtnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview.Click
        Dim rpt As New CSR030C_TEMP_LABEL
        Try
            FillLabel(rpt.DataSet1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnPreviewA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewA4.Click
        Dim rpt As New CSR030C_TEMP_LABEL_A4
        Try
            FillLabel(rpt.DataSet1)
            rpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
