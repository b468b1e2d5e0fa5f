Imports System.Data.SqlClient

''' <summary>
''' PF process search: finds a number (mat no., pack no., cutting no., D/O no., ...) in the records of the
''' transaction-data screens PF001-PF010 and lists which screen holds it.
''' </summary>
Public Class PFFIND

    ' One row per screen: program, what it keeps, its table, the key it looks up (as in the
    ' screen's own lookup box) and a column shown beside the key.
    Private Processes(,) As String = { _
        {"PF001", "MASTER COIL", "CS_MOTHER_COIL", "MAT_NO", "CUST_CODE"},
        {"PF003", "CUTTING ORDER", "CS_CUTTING_ORDER", "CUTTING_NO", "CUT_MACHINE"},
        {"PF004", "PLANNING", "CS_PLANNING", "PLANNING_NO", "CUST_CODE"},
        {"PF005", "FINISH GOODS", "CS_FINISH_GOODS", "PACK_NO", "CUST_CODE"},
        {"PF006", "D/O", "CS_DO", "DO_NO", "CUST_CODE"},
        {"PF008", "SPLIT PACK", "CS_SPLITTED_PACK", "PROCESS_NO", "CUST_CODE"},
        {"PF009", "NEW SPEC / SIZE / QTY", "CS_CHG_SPEC_SIZE_FG", "PROCESS_NO", "REF_NO"},
        {"PF010", "TEMP MATERIAL", "CS_TEMP_MATERIAL", "TEMP_MAT_NO", "CUST_CODE"} _
    }

    Private Sub PFFIND_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavPFFIND.Enabled = True
    End Sub

    Private Sub PFFIND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxKey.Text.Trim = "" Then
            MsgBox("Please Fill [Search No.] before Search.")
            TbxKey.Focus()
            Return
        End If

        ' Each screen's rows are appended to the one list; the text may be any part of the number.
        DataSet1.Clear()
        For i As Integer = 0 To Processes.GetUpperBound(0)
            Dim KeyField As String = Processes(i, 3)
            Dim DetailField As String = Processes(i, 4)
            Try
                Dim DA As New SqlDataAdapter
                DA.SelectCommand = sqlconn.CreateCommand
                DA.SelectCommand.CommandText = " SELECT DISTINCT '" & Processes(i, 0) & "' PROGRAM, '" & Processes(i, 1) & "' PROCESS, " & _
                                               KeyField & " KEY_NO, " & DetailField & " DETAIL FROM " & Processes(i, 2) & _
                                               " WHERE " & KeyField & " LIKE @KEY ORDER BY " & KeyField
                DA.SelectCommand.Parameters.AddWithValue("@KEY", "%" & TbxKey.Text.Trim & "%")
                DA.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next

        If DataTable1.Rows.Count = 0 Then
            MsgBox("Data not Found.")
            TbxKey.Focus()
        End If
    End Sub

    Private Sub TbxKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxKey.KeyDown
        If e.KeyCode = Keys.Enter Then BtnSearch.PerformClick()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxKey.Text = ""
        DataSet1.Clear()
        TbxKey.Focus()
    End Sub

End Class
