' Binds the spool combo box to every CS_SPOOL row, displaying SPOOL_DESC while SelectedValue
' yields SPOOL_ID.
Imports System.Data.SqlClient

Partial Public Class RF006
    Inherits System.Windows.Forms.Form

    'fill data
    Private Sub InitSpoolCbo()
        Try
            Dim Da As SqlDataAdapter = New SqlDataAdapter
            Da.SelectCommand = sqlconn.CreateCommand
            Da.SelectCommand.CommandText = "select SPOOL_ID, SPOOL_DESC from CS_SPOOL"
            Dim dt As DataTable = New DataTable
            ' Fill opens a closed connection itself and closes it afterwards.
            Da.Fill(dt)
            Me.CboSpool.DataSource = dt
            Me.CboSpool.DisplayMember = "SPOOL_DESC"
            Me.CboSpool.ValueMember = "SPOOL_ID"
        Catch ex As Exception
            ' Errors are only reported, and the combo keeps its prior binding.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
