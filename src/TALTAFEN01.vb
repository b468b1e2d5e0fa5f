' Backs up and restores stock area data through SP_backup_area and shows the inventory result in
' GCStock. One cs_lov_master row with param 'update' holds a flag that picks which button is
' enabled: 'y' after a backup, 'n' after a restore. All methods share sqlconn. Each button handler
' opens it, runs the procedure, reloads the grid, stores the flag and closes it in Finally. The
' load path relies on SqlDataAdapter.Fill opening and closing the connection itself.
Imports System.Data.SqlClient

Public Class TALTAFEN01
    Private Sub FrmBackupArea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string must be set on the shared connection before chk_button and
            ' load_data query through it.
            sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
            Call chk_button()
            Call load_data()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Waraning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Opened explicitly because up_button's ExecuteNonQuery needs an open connection,
            ' while Fill would open one itself.
            sqlconn.Open()
            Dim sqlcomm As New SqlCommand("SP_backup_area", sqlconn)
            sqlcomm.Parameters.AddWithValue("@command", "Update")
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.ExecuteNonQuery()
            load_data()
            ' "y" enables Restore but does not disable Update.
            up_button("y")
            MessageBox.Show("Backup Successed")

        Catch ex As Exception
            ' Failures in the procedure or load_data land here and skip up_button, so the flag
            ' keeps its old value.
            MessageBox.Show("Backup Failed because " & ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Try
            sqlconn.Open()
            Dim sqlcomm As New SqlCommand("SP_backup_area", sqlconn)
            sqlcomm.Parameters.AddWithValue("@command", "Restore")
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.ExecuteNonQuery()
            load_data()
            up_button("n")
            MessageBox.Show("Restore Successed")
        Catch ex As Exception
            MessageBox.Show("Restore Failed because " & ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub FrmBackupArea_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        MainMenu.NavTALTAFEN01.Enabled = True
    End Sub
    ''' <summary>
    ''' Rows(0) throws when no 'update' row exists, and the Load handler catches that. Any flag
    ''' other than "n" leaves both buttons in their designer state.
    ''' </summary>
    Private Function chk_button() As Boolean
        Dim ds As System.Data.DataSet = New System.Data.DataSet()
        Dim sqlda As SqlDataAdapter = New SqlDataAdapter("select value from cs_lov_master where param = 'update'", sqlconn)
        sqlda.Fill(ds, "value")
        If ds.Tables("value").Rows(0).Item("value") = "n" Then
            Me.btnUpdate.Enabled = True
            Me.btnRestore.Enabled = False
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Errors are shown and swallowed, so the calling handler still reports success even if the
    ''' flag was not stored.
    ''' </summary>
    Private Function up_button(ByVal value As String) As Boolean
        Dim ds As System.Data.DataSet = New System.Data.DataSet()
        Try
            Dim sqlcomm As New SqlCommand("update cs_lov_master set value = @value where param = 'update'", sqlconn)
            sqlcomm.Parameters.AddWithValue("@value", value)
            sqlcomm.ExecuteNonQuery()
            If value = "n" Then
                Me.btnUpdate.Enabled = True
                Me.btnRestore.Enabled = False
                Return True
            Else
                Me.btnRestore.Enabled = True
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

    End Function
    Private Function load_data() As Boolean
        Dim sqlcomm As New SqlCommand("SP_inventory_check", sqlconn)
        sqlcomm.Parameters.AddWithValue("@express", "")
        sqlcomm.Parameters.AddWithValue("@storename", "SP_stock_area")
        sqlcomm.CommandType = CommandType.StoredProcedure
        Dim sqlda As New SqlDataAdapter(sqlcomm)
        Dim ds As New System.Data.DataSet()
        ds.Clear()
        sqlda.Fill(ds, "tmp_inventory")
        GCStock.DataSource = ds.Tables("tmp_inventory")
    End Function
End Class
