Imports System.Data.SqlClient

''' <summary>
''' Material search: lists the mother coils and finish goods in stock (not out, not cancelled) whose
''' spec starts with the text in Spec and whose size contains the text in Size. Either may be left
''' empty.
''' </summary>
Public Class SMFIND

    Private Sub SMFIND_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavSMFIND.Enabled = True
    End Sub

    Private Sub SMFIND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' Both Fills append into DataTable1: mother coils first, then finish goods.
        DataSet1.Clear()
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            DA.SelectCommand.CommandText = " SELECT 'MC' TYPE, M.MAT_NO, M.CUST_CODE, MT.MAT_SPEC, M.[SIZE], M.REMAIN_QTY, M.REMAIN_WT, M.ST_AREA " & _
                                           " FROM CS_MOTHER_COIL M LEFT JOIN CS_MATERIAL MT ON MT.MAT_CODE = M.MAT_CODE " & _
                                           " WHERE M.OUT_FLAG IS NULL AND M.CANCEL_FLAG IS NULL " & _
                                           " AND ISNULL(MT.MAT_SPEC, '') LIKE @SPEC AND ISNULL(M.[SIZE], '') LIKE @SIZE ORDER BY M.MAT_NO "
            DA.SelectCommand.Parameters.AddWithValue("@SPEC", TbxSpec.Text.Trim & "%")
            DA.SelectCommand.Parameters.AddWithValue("@SIZE", "%" & TbxSize.Text.Trim & "%")
            DA.Fill(DataTable1)

            DA.SelectCommand.CommandText = " SELECT 'FG' TYPE, F.PACK_NO MAT_NO, F.CUST_CODE, MT.MAT_SPEC, F.[SIZE], F.REMAIN_QTY, F.REMAIN_WT, F.ST_AREA " & _
                                           " FROM CS_FINISH_GOODS F LEFT JOIN CS_MATERIAL MT ON MT.MAT_CODE = F.MAT_CODE " & _
                                           " WHERE F.OUT_FLAG IS NULL AND F.CANCEL_FLAG IS NULL " & _
                                           " AND ISNULL(MT.MAT_SPEC, '') LIKE @SPEC AND ISNULL(F.[SIZE], '') LIKE @SIZE ORDER BY F.PACK_NO "
            DA.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If DataTable1.Rows.Count = 0 Then
            MsgBox("Data not Found.")
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxSpec.Text = ""
        TbxSize.Text = ""
        DataSet1.Clear()
        TbxSpec.Focus()
    End Sub

End Class
