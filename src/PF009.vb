' Displays stored spec and size change records from CS_CHG_SPEC_SIZE_FG for a chosen process
' number. Entering or leaving the process number box clears every field, fills the item combo with
' that process's items, and shows the first item's row; choosing another item reloads the row.
' Every query uses the shared sqlconn, which each method opens and closes itself, so these loads
' must run one after another, never nested. ItemLoading is raised while the combo is filled so
' that the selection-change handler stays quiet during the fill.
Imports System.Data.SqlClient

Public Class PF009

    ''' <summary>
    ''' True only while LoadItemList holds the connection open. Setting SelectedIndex there fires
    ''' SelectedIndexChanged, and without this flag LoadDetail would try to open the connection that
    ''' is already open.
    ''' </summary>
    Dim ItemLoading As Boolean = False

    Private Sub ClearControl()

        ' TbxPROCESS_NO is left alone so the typed key survives; BtnClear empties it separately.
        ' Emptying the combo items leaves SelectedIndex at -1 until the list is reloaded.
        CboItemNo.Properties.Items.Clear()
        CboItemNo.SelectedText = ""
        TbxProcessDate.Text = ""
        TbxRefNo.Text = ""
        TbxPackNo.Text = ""
        TbxOldMat.Text = ""
        TbxOldSpec.Text = ""
        TbxOldSize.Text = ""
        TbxOldQty.Text = ""
        TbxOldWt.Text = ""
        TbxNewMat.Text = ""
        TbxNewSpec.Text = ""
        TbxNewSize.Text = ""
        TbxNewQty.Text = ""
        TbxNewWt.Text = ""
        TbxRemark.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False

    End Sub

    Private Sub LoadItemList()

        Try

            sqlconn.Open()

            ' The flag is raised only after Open succeeds, but the Finally block resets it and
            ' closes the connection even when Open or the query fails.
            ItemLoading = True

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT ITEM " & _
                              " FROM CS_CHG_SPEC_SIZE_FG " & _
                              " WHERE PROCESS_NO = @PROCESS_NO " & _
                              " ORDER BY ITEM "
            sql.Parameters.AddWithValue("@PROCESS_NO", TbxPROCESS_NO.Text.Trim)

            Dim reader As SqlDataReader = sql.ExecuteReader
            CboItemNo.Properties.Items.Clear()
            While reader.Read
                CboItemNo.Properties.Items.Add(reader("ITEM").ToString)
            End While
            ' Selecting the first item fires the change handler, but the flag blocks it. Callers
            ' then call LoadDetail themselves once this method has closed the connection.
            If CboItemNo.Properties.Items.Count > 0 Then
                CboItemNo.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ItemLoading = False
            sqlconn.Close()
        End Try

    End Sub

    Private Sub LoadDetail()

        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT PROCESS_NO, ITEM " & _
                              "  , CONVERT(VARCHAR(10),PROCESS_DATE,103) PROCESS_DATE, REF_NO " & _
                              "  , PACK_NO " & _
                              "  , OLD_MAT, OLD_SPEC, OLD_SIZE, OLD_QTY, OLD_WT " & _
                              "  , NEW_MAT, NEW_SPEC, NEW_SIZE, NEW_QTY, NEW_WT " & _
                              "  , REMARK " & _
                              "  , USER_ID, CONVERT(VARCHAR(30),UPDATE_TIME,113) UPDATE_TIME " & _
                              "  , CANCEL_FLAG " & _
                              "  FROM CS_CHG_SPEC_SIZE_FG " & _
                              "  WHERE PROCESS_NO = @PROCESS_NO " & _
                              "    AND ITEM = @ITEM "

            sql.Parameters.AddWithValue("@PROCESS_NO", TbxPROCESS_NO.Text.Trim)
            ' This needs a selected item. Every caller checks SelectedIndex > -1 first; if none
            ' were selected, the resulting error would be caught and shown in a message box.
            sql.Parameters.AddWithValue("@ITEM", CboItemNo.SelectedItem.ToString)

            Dim reader As SqlDataReader = sql.ExecuteReader
            ' Only the first matching row is shown. If no row matches, the fields keep the blank
            ' values ClearControl gave them.
            If reader.Read Then
                TbxPROCESS_NO.Text = reader("PROCESS_NO").ToString
                TbxProcessDate.Text = reader("PROCESS_DATE").ToString
                TbxRefNo.Text = reader("REF_NO").ToString
                TbxPackNo.Text = reader("PACK_NO").ToString
                TbxOldMat.Text = reader("OLD_MAT").ToString
                TbxOldSpec.Text = reader("OLD_SPEC").ToString
                TbxOldSize.Text = reader("OLD_SIZE").ToString
                TbxOldQty.Text = reader("OLD_QTY").ToString
                TbxOldWt.Text = reader("OLD_WT").ToString
                TbxNewMat.Text = reader("NEW_MAT").ToString
                TbxNewSpec.Text = reader("NEW_SPEC").ToString
                TbxNewSize.Text = reader("NEW_SIZE").ToString
                TbxNewQty.Text = reader("NEW_QTY").ToString
                TbxNewWt.Text = reader("NEW_WT").ToString
                TbxRemark.Text = reader("REMARK").ToString
                TbxUserID.Text = reader("USER_ID").ToString
                TbxUpdateTime.Text = reader("UPDATE_TIME").ToString
                ' Only the exact value "*" counts as cancelled. A NULL becomes an empty string
                ' through ToString, so the box stays unchecked.
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub PF009_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the PF009 entry on MainMenu1 back on when this form closes.
        MainMenu1.NavPF009.Enabled = True
    End Sub

    Sub CheckLevel()

        Dim SQL As SqlCommand = sqlconn.CreateCommand
        Dim cmdtxt As String
        cmdtxt = "SELECT * " &
                    "FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] " &
                    "WHERE [LEVEL] = @LEVEL "
        SQL.CommandText = cmdtxt
        ' LoginLevel is passed as text and compared with the LEVEL column.
        SQL.Parameters.AddWithValue("@LEVEL", Convert.ToString(LoginLevel))
        Try
            sqlconn.Open()
            Dim reader As SqlDataReader = SQL.ExecuteReader
            ' If no row exists for the level, nothing changes. If READ is anything but "*", the
            ' process number box is disabled and no record can be looked up.
            If reader.Read Then
                If reader("READ").ToString <> "*" Then
                    TbxPROCESS_NO.Enabled = False
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub PF009_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before sqlconn is handed to the process number control
        ' below.
        sqlconn.ConnectionString = GetSqlConnString()

        TbxPROCESS_NO.InitControlDistinct(sqlconn, "PROCESS_NO", "CS_CHG_SPEC_SIZE_FG")
        ClearControl()

    End Sub

    Private Sub TbxPROCESS_NO_KeyChange(ByVal key As String) Handles TbxPROCESS_NO.KeyChange
        ClearControl()
        If TbxPROCESS_NO.Text.Trim = "" Then Exit Sub

        LoadItemList()
        ' Detail is loaded only when LoadItemList found at least one item. An empty or failed list
        ' leaves the form blank.
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If

    End Sub

    Private Sub TbxPROCESS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPROCESS_NO.Leave
        ClearControl()
        If TbxPROCESS_NO.Text.Trim = "" Then Exit Sub

        LoadItemList()
        ' Same sequence as KeyChange, so leaving the box also refreshes the form even if no key
        ' event fired.
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If

    End Sub

    Private Sub CboItemNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboItemNo.SelectedIndexChanged
        ' Ignored during LoadItemList's fill; after that, each user selection queries that item's
        ' row.
        If CboItemNo.SelectedIndex > -1 And ItemLoading = False Then
            LoadDetail()
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPROCESS_NO.Text = ""
        TbxPROCESS_NO.Focus()
    End Sub

End Class
