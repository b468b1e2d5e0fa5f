' Looks up inventory rows by store name and an expression through a stored procedure, shows them
' in a grid, and writes grid edits back to the coil and finished-goods tables. Each result is
' loaded twice: into DBset, which the grid edits, and into DBRset, which keeps readable values for
' rows later deleted in the grid. Saving walks DBset's row states and, for each deleted or
' modified row, asks Check_Table which table owns the key before building its SQL. All database
' work shares the form's single sqlconn.
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class TALTAFEN02
    ''' <summary>
    ''' Must run before any query, since every method here uses sqlconn.
    ''' </summary>
    Private Sub FrmCheckCoil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
    End Sub

    Private Sub BtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DBset.Clear()
        Call_store(txtStoreName.Text, txtExps.Text)


    End Sub
    ''' <summary>
    ''' Turns the main menu entries back on when this form closes.
    ''' </summary>
    Private Sub FrmCheckCoil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavIPCS01.Enabled = True
        MainMenu.NavIPCS02.Enabled = True
        MainMenu.NavIPCQ01.Enabled = True
        MainMenu.NavIPCQ02.Enabled = True
        MainMenu.NavIPCW01.Enabled = True
        MainMenu.NavIPCW02.Enabled = True
        MainMenu.NavIPCA01.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns True when the procedure ran, including when it found no rows, and False after
    ''' showing an exception's message; Finally closes the connection either way.
    ''' </summary>
    Private Function Call_store(ByVal StoreName As String, ByVal express As String) As Boolean
        Dim IsReturn As Boolean = True
        Try
            sqlconn.Open()
            Dim sqlcom As New SqlCommand("SP_inventory_check", sqlconn)
            sqlcom.Parameters.AddWithValue("@express", express)
            sqlcom.Parameters.AddWithValue("@storename", StoreName)
            sqlcom.CommandType = CommandType.StoredProcedure
            Dim adapter As New SqlDataAdapter(sqlcom)
            ' The same result fills both sets: DBset rows are bound and editable, while DBRset
            ' rows stay as fetched so deleted rows can still be read by index.
            adapter.Fill(DBset, "tmp_inventory")
            adapter.Fill(DBRset, "tmp_inventory")
            GridControl1.DataSource = DBset.Tables("tmp_inventory")
            If DBset.Tables("tmp_inventory").Rows.Count = 0 Then
                MessageBox.Show("Data Not Found", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            IsReturn = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            IsReturn = False
        Finally
            sqlconn.Close()
        End Try
        Return IsReturn
    End Function

    ''' <summary>
    ''' Empties the bound rows, which clears the grid; nothing is written to the database.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DBset.Clear()
    End Sub
    ''' <summary>
    ''' Pushes grid changes to the database row by row, skipping added and unchanged rows. The
    ''' connection is opened first so Check_Table's adapter finds it open and leaves it open.
    ''' </summary>
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            sqlconn.Open()

            For i As Integer = 0 To DBset.Tables("tmp_inventory").Rows.Count - 1
                If DBset.Tables("tmp_inventory").Rows(i).RowState = DataRowState.Unchanged Then
                    ' do nothing
                ElseIf DBset.Tables("tmp_inventory").Rows(i).RowState = DataRowState.Added Then
                    'do nothing
                ElseIf DBset.Tables("tmp_inventory").Rows(i).RowState = DataRowState.Deleted Then

                    ' A deleted DataRow's current values cannot be read, so the key comes from
                    ' DBRset at the same index, which relies on both tables keeping the same row
                    ' order.
                    Dim Qty As String = DBRset.Tables("tmp_inventory").Rows(i)(1).ToString
                    Dim wt As String = DBRset.Tables("tmp_inventory").Rows(i)(2).ToString
                    Dim St_area As String = DBRset.Tables("tmp_inventory").Rows(i)(3).ToString
                    Dim table As String = Check_Table(DBRset.Tables("tmp_inventory").Rows(i)(0))
                    Dim sqlstr As String

                    ' Mother coils are keyed by MAT_NO and finished goods by PACK_NO; the table
                    ' name only ever comes from Check_Table's two literals.
                    If table = "CS_MOTHER_COIL" Then
                        sqlstr = "delete from " & table & " where MAT_NO = @key"
                    Else
                        sqlstr = "delete from " & table & " where PACK_NO = @key"
                    End If

                    Dim sqlcom As New SqlCommand(sqlstr, sqlconn)
                    sqlcom.Parameters.AddWithValue("@key", DBRset.Tables("tmp_inventory").Rows(i)(0))
                    sqlcom.ExecuteNonQuery()

                ElseIf DBset.Tables("tmp_inventory").Rows(i).RowState = DataRowState.Modified Then

                    ' Columns are read by position: 0 key, 1 remaining quantity, 2 remaining
                    ' weight, 3 storage area.
                    Dim Qty As String = DBset.Tables("tmp_inventory").Rows(i)(1).ToString
                    Dim wt As String = DBset.Tables("tmp_inventory").Rows(i)(2).ToString
                    Dim St_area As String = DBset.Tables("tmp_inventory").Rows(i)(3).ToString
                    Dim table As String = Check_Table(DBset.Tables("tmp_inventory").Rows(i)(0))
                    Dim sqlstr As String

                    If table = "CS_MOTHER_COIL" Then

                        sqlstr = "update " & table & " set   REMAIN_QTY = @qty, REMAIN_WT = @wt, ST_AREA = @st_area where MAT_NO = @key"
                    Else
                        sqlstr = "update " & table & " set   REMAIN_QTY = @qty, REMAIN_WT = @wt, ST_AREA = @st_area where  PACK_NO = @key"

                    End If

                    Dim sqlcom As New SqlCommand(sqlstr, sqlconn)
                    sqlcom.Parameters.AddWithValue("@qty", Qty)
                    sqlcom.Parameters.AddWithValue("@wt", wt)
                    sqlcom.Parameters.AddWithValue("@st_area", St_area)
                    sqlcom.Parameters.AddWithValue("@key", DBset.Tables("tmp_inventory").Rows(i)(0))
                    sqlcom.ExecuteNonQuery()
                End If
            Next
            ' Reached only if every row succeeded; an exception stops the loop, and statements
            ' already run for earlier rows stay applied.
            MessageBox.Show("Update Complete")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Picks the table for a key by counting its matches in CS_MOTHER_COIL: a count of 0 gives
    ''' CS_FINISH_GOODS, 1 or more gives CS_MOTHER_COIL.
    ''' </summary>
    Private Function Check_Table(ByVal MatNo As Object) As String

        Dim adapter1 As New SqlDataAdapter("select count(*) from CS_MOTHER_COIL where MAT_NO = @matno", sqlconn)
        adapter1.SelectCommand.Parameters.AddWithValue("@matno", MatNo)
        Dim DB As New DataSet
        adapter1.Fill(DB, "count")
        Dim return1 As String = ""
        If DB.Tables("count").Rows(0)(0) = 0 Then
            return1 = "CS_FINISH_GOODS"
        Else
            return1 = "CS_MOTHER_COIL"
        End If
        Return return1
    End Function

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each click opens a new, non-modal TALTAFEN04 window.
        Dim frmbtnEdit As New TALTAFEN04
        frmbtnEdit.Show()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Clearing first stops the new result from being added to the rows already shown.
        DBset.Clear()
        Call_store(txtStoreName.Text, txtExps.Text)
    End Sub
End Class
