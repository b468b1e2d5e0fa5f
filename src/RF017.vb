' Edits the monthly scrap unit price of each alloy. On load, and when the year or month box loses
' focus, it reads every alloy with its price for that period into DataTable1. Save sends the rows
' back one at a time through a stored procedure inside a single transaction. The Load handler sets
' the connection string on the shared sqlconn before any query runs. The save and the permission
' check open and close sqlconn themselves, while DA.Fill opens and closes it on its own when it is
' closed.
Imports System.Data.SqlClient
Public Class RF017

    Private Sub ClearControl()
        ' Resets the period to the current year and month, for example 2 rather than 02.
        TbxYear.Text = Date.Now.Year.ToString
        TbxMonth.Text = Date.Now.Month.ToString
        DataSet1.Clear()
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
    End Sub

    Private Sub LoadDetail(ByVal Year As String, ByVal Month As String)
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' The *= operator is the legacy left outer join, which starts from the alloy table.
            ' The year and month filter applies to the price table.
            DA.SelectCommand.CommandText = " select SA.ALLOY_ID, SA.ALLOY ALLOY_NAME, SP.UNIT_PRICE, SP.USER_ID, SP.UPDATE_TIME " & _
                                           " from CS_SCRAP_PRICE SP, CS_SCRAP_ALLOY SA " & _
                                           " where SA.ALLOY_ID *= SP.ALLOY_ID   " & _
                                           " and SP.YEAR = @YEAR and SP.MONTH = @MONTH "

            ' The query takes year and month from the text boxes at the moment of the call, not
            ' from the method's arguments.
            DA.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim())
            DA.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim())

            DataTable1.Clear()
            DA.Fill(DataTable1)

            ' The user and update time are taken from the first row only.
            If DataTable1.Rows.Count > 0 Then

                TbxUserID.Text = DataTable1.Rows(0).Item("USER_ID").ToString()
                TbxUpdateTime.Text = DataTable1.Rows(0).Item("UPDATE_TIME").ToString()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first failed check and puts focus on the empty box where there is one.
    ''' The final check rejects a save when no rows are loaded.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxYear.Text = "" Then
            MsgBox("Please Fill [Year] Before Save.")
            TbxYear.Focus()
            Return False
        End If

        If TbxMonth.Text = "" Then
            MsgBox("Please Fill [Month] Before Save.")
            TbxMonth.Focus()
            Return False
        End If

        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill [MC Code] Before Save.")
            Return False
        End If

        Return True

    End Function


    Private Sub RF017_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRF017.Enabled = True
    End Sub

    Sub CheckLevel()
        Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
        Dim sql As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = sql
        ' Concatenating with an empty string turns a Nothing LoginLevel into an empty string.
        cmd.Parameters.AddWithValue("@LEVEL", LoginLevel & "")

        Try
            sqlconn.Open()
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Only the first matching level row is read. A column value other than "*" removes
            ' that right, and no branch re-enables a control.
            If dr.Read Then
                If dr("READ").ToString <> "*" Then
                    TbxYear.Enabled = False
                    TbxMonth.Enabled = False
                End If
                ' Missing either the ADD or the EDIT right disables Save.
                If dr("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub RF017_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        sqlconn.ConnectionString = GetSqlConnString()
        ClearControl()
        LoadDetail(TbxYear.Text.Trim(), TbxMonth.Text.Trim())

    End Sub

    Private Sub TbxMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMonth.Leave
        ' Both boxes must be non-empty before a reload.
        If TbxYear.Text.Trim() <> "" And TbxMonth.Text.Trim() <> "" Then
            LoadDetail(TbxYear.Text.Trim(), TbxMonth.Text.Trim())
        End If
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        If TbxYear.Text.Trim() <> "" And TbxMonth.Text.Trim() <> "" Then
            LoadDetail(TbxYear.Text.Trim(), TbxMonth.Text.Trim())
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidateSave() = False Then
            Exit Sub
        End If

        Dim T As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            T = sqlconn.BeginTransaction

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = T
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[RF017_PROC001]"

            sqlcmd.Parameters.AddWithValue("@p_YEAR", TbxYear.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@p_MONTH", TbxMonth.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' These two parameters are added once and given new values for each row, so one
            ' command serves the whole loop.
            sqlcmd.Parameters.Add("@p_ALLOY_ID", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_UNIT_PRICE", SqlDbType.VarChar, 255)


            For Each row As DataRow In DataTable1.Rows
                sqlcmd.Parameters("@p_ALLOY_ID").Value = row.Item("ALLOY_ID")
                sqlcmd.Parameters("@p_UNIT_PRICE").Value = row.Item("UNIT_PRICE")
                ' Each row runs the procedure once. For example, five alloys make five calls, all
                ' in transaction T.
                sqlcmd.ExecuteNonQuery()
            Next

            T.Commit()
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
            ' T stays Nothing if the failure happens before BeginTransaction, so rollback is
            ' skipped then.
            If T IsNot Nothing Then T.Rollback()
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearControl()

    End Sub

End Class
