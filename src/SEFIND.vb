Imports System.Data.SqlClient

''' <summary>
''' SE (sales) process search: finds a document number (customer P/O, order sheet, D/O, transfer slip)
''' in the records of the sales screens and lists which screen holds it.
''' </summary>
Public Class SEFIND

    ' One row per screen: program, what it keeps, its table, the key it looks up (as in the
    ' screen's own lookup box) and a column shown beside the key.
    Private Processes(,) As String = { _
        {"CSCPO", "CUSTOMER P/O", "CS_CUST_PO", "CUST_PO_NO", "CUST_CODE"},
        {"CSSMOS2", "ORDER SHEET", "CS_ORDER_SHEET", "ORDER_SHEET_NO", "CUST_CODE"},
        {"CSSMDO", "DELIVERY NOTE", "CS_DO", "DO_NO", "CUST_CODE"},
        {"CSSMTM", "TEMP DELIVERY NOTE", "CS_DO_TEMP", "DO_NO", "CUST_CODE"},
        {"CSMT", "MATERIAL TRANSFER", "CS_MAT_TRANFER", "PROCESS_NO", "CUST_CODE"} _
    }

    Private Sub SEFIND_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavSEFIND.Enabled = True
    End Sub

    Private Sub SEFIND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxKey.Text.Trim = "" Then
            MsgBox("Please Fill [Document No.] before Search.")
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
