' Runs one of two stored procedures over a date range and shows the result in a grid. Loading sets
' the connection string that searching later opens. A search checks both date boxes, then picks
' the procedure from the radio group and converts the dates. It then fills DataTable1, rebuilds
' the grid columns from it, and styles eight expected columns. Clear binds an empty table, and
' closing the form enables NavCSINC on MainMenu1 again.
Option Explicit On

Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class CSINC

    Private Sub CSINC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSINC.Enabled = True
    End Sub

    Private Sub CSINC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set only here, so BtnSearch_Click depends on the form having
        ' loaded before it opens sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Binds a fresh empty table instead of clearing DataTable1, so DataTable1 keeps its rows
        ' until the next search clears them.
        GridControl1.DataSource = New DataTable()
    End Sub


    ''' <summary>
    ''' Only checks that each date box is non-blank after trimming; converting the text into a date
    ''' is left to DateFunction.ThDate2DBDate.
    ''' </summary>
    Private Function RowValidated() As Boolean

        If TbxBDate.Text.Trim = "" Then
            MsgBox("Please Fill [Input BDate] before Check.")
            TbxBDate.Focus()
            Return False
        End If

        If TbxEDate.Text.Trim = "" Then
            MsgBox("Please Fill [Input EDate] before Check.")
            TbxEDate.Focus()
            Return False
        End If

        Return True

    End Function


    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click

        If RowValidated() Then

            Try

                ' Opened inside Try so that Finally closes it on every path, including when the
                ' query or the column setup fails.
                sqlconn.Open()

                Dim sqlcmd As SqlDataAdapter
                sqlcmd = New SqlDataAdapter
                sqlcmd.SelectCommand = sqlconn.CreateCommand

                DataTable1.Clear()
                sqlcmd.SelectCommand.CommandType = CommandType.StoredProcedure

                ' Index 0 selects the MC procedure and 1 the FG one; any other index leaves
                ' CommandText unset, and the resulting error is shown by the Catch.
                If RadioGroup1.SelectedIndex = 0 Then

                    sqlcmd.SelectCommand.CommandText = "[CS_INVENTORY_BOOK_BALANCE_CHECK_MC]"

                ElseIf RadioGroup1.SelectedIndex = 1 Then

                    sqlcmd.SelectCommand.CommandText = "[CS_INVENTORY_BOOK_BALANCE_CHECK_FG]"

                End If


                sqlcmd.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDate.Text.Trim))
                sqlcmd.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDate.Text.Trim))

                DataTable1.Clear()
                sqlcmd.Fill(DataTable1)

                ' Columns are rebuilt from whatever the procedure returned, so the lookups below
                ' assume both procedures return all eight named columns. If one is missing, the
                ' lookup fails after the grid is already bound.
                GridView1.Columns.Clear()
                GridView1.PopulateColumns(DataTable1)
                GridControl1.DataSource = DataTable1

                GridView1.Columns.Item("SPEC").Caption = "SPEC"
                GridView1.Columns.Item("T").Caption = "T"
                GridView1.Columns.Item("MAT_TYPE").Caption = "MAT_TYPE"
                GridView1.Columns.Item("BF_WT").Caption = "BF_WT"
                GridView1.Columns.Item("IN_WT").Caption = "IN_WT"
                GridView1.Columns.Item("OUT_WT").Caption = "OUT_WT"
                GridView1.Columns.Item("BAL_WT").Caption = "BAL_WT"
                GridView1.Columns.Item("BALANCE").Caption = "BALANCE"

                GridView1.Columns.Item("SPEC").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("T").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("MAT_TYPE").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("BF_WT").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("IN_WT").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("OUT_WT").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("BAL_WT").AppearanceCell.BackColor = Color.Linen
                GridView1.Columns.Item("BALANCE").AppearanceCell.BackColor = Color.Linen

            Catch ex As Exception

                ' Any error from opening, filling or styling ends up here as a message box, and
                ' the grid keeps whatever was already bound.
                MsgBox(ex.Message)

            Finally
                sqlconn.Close()

            End Try

        End If


    End Sub

End Class
