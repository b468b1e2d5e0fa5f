Imports System.Data.SqlClient

''' <summary>
''' RF process search: finds a code or name in the master data of the screens RF001-RF021 and lists
''' which master screen keeps it.
''' </summary>
Public Class RFFIND

    ' One row per screen: program, what it keeps, its table, the key it looks up (as in the
    ' screen's own lookup box) and a column shown beside the key.
    Private Processes(,) As String = { _
        {"RF001", "MACHINE", "CS_MACHINE_CODE", "MC_CODE", "MC_NAME"},
        {"RF002", "CUSTOMER", "CS_CUSTOMER", "CUST_CODE", "CUST_NAME"},
        {"RF003", "MATERIAL CODE", "CS_MATERIAL", "MAT_CODE", "MAT_SPEC"},
        {"RF003A", "MATERIAL SPEC", "CS_MATERIAL_SPEC", "MAT_SPEC", "ALLOY"},
        {"RF004", "MAKER", "CS_MAKER", "MAKER_CODE", "MAKER_NAME"},
        {"RF005", "PACKAGE TYPE", "CS_PACK_TYPE", "PACK_TYPE", "DETAIL"},
        {"RF006", "PART CODE", "CS_PART_CODE", "PART_CODE", "PART_NAME"},
        {"RF007", "CUTTING PROCESS", "CS_PROCESS", "PROCESS", "PROCESS_NAME"},
        {"RF008", "SUPPLIER", "CS_SUPPLY", "SUP_CODE", "NAME_ENG"},
        {"RF009", "WAREHOUSE CODE", "CS_WAREHOUSE_CODE", "WH_CODE", "WH_NAME"},
        {"RF010", "DELIVERY PLACE", "CS_DELIVERY_PLACE", "DELI_PLACE_CODE", "DELI_PLACE_NAME"},
        {"RF011", "MATERIAL SIZE", "CS_MAT_REF_SIZE", "SIZE", "MAT_CODE"},
        {"RF012", "STOCK AREA", "CS_STOCK_AREA", "ST_AREA", "AREA_NAME"},
        {"RF019", "Q POINT", "CS_Q_POINT", "Q_POINT", "REMARKS"},
        {"RF020", "LIMIT SAMPLE", "CS_LIMIT_SAMPLE", "LIMIT_SAMPLE", "REMARKS"},
        {"RF021", "TIS STANDARD", "CS_TISI_LINK", "TISI_ID", "TISI_MESSAGE"} _
    }

    Private Sub RFFIND_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRFFIND.Enabled = True
    End Sub

    Private Sub RFFIND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxKey.Text.Trim = "" Then
            MsgBox("Please Fill [Code / Name] before Search.")
            TbxKey.Focus()
            Return
        End If

        ' Each screen's rows are appended to the one list; the text may be any part of the code or of the name.
        DataSet1.Clear()
        For i As Integer = 0 To Processes.GetUpperBound(0)
            Dim KeyField As String = Processes(i, 3)
            Dim DetailField As String = Processes(i, 4)
            Try
                Dim DA As New SqlDataAdapter
                DA.SelectCommand = sqlconn.CreateCommand
                DA.SelectCommand.CommandText = " SELECT DISTINCT '" & Processes(i, 0) & "' PROGRAM, '" & Processes(i, 1) & "' PROCESS, " & _
                                               KeyField & " KEY_NO, " & DetailField & " DETAIL FROM " & Processes(i, 2) & _
                                               " WHERE " & KeyField & " LIKE @KEY OR " & DetailField & " LIKE @KEY ORDER BY " & KeyField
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
