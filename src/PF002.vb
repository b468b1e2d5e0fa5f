' Shows the stored details of one item of a mother coil, looked up by material number. Entering or
' leaving the material-number box clears every field, fills the item dropdown for that number and
' loads the first item's details; choosing another item reloads them. Every query shares the
' form-level sqlconn, opened and closed around each one, so no query may start while another holds
' it open. The ItemLoading flag keeps the selection handler from querying while LoadItemList still
' has the connection open.
Imports System.Data.SqlClient

Public Class PF002
    ''' <summary>
    ''' True only while LoadItemList is filling the dropdown; CboItemNo_SelectedIndexChanged checks
    ''' it before loading details.
    ''' </summary>
    Dim ItemLoading As Boolean = False

    ''' <summary>
    ''' Blanks every detail field and empties the item list but leaves TbxMAT_NO alone, so handlers
    ''' can clear and then requery with the number still typed.
    ''' </summary>
    Private Sub ClearControl()
        CboItemNo.Properties.Items.Clear()
        CboItemNo.SelectedText = ""

        TbxMakerCode.Text = ""
        TbxGrade.Text = ""
        ChkInFlag.Checked = False

        TbxInNo.Text = ""
        TbxInMC.Text = ""
        TbxInDate.Text = ""
        TbxInType.Text = ""

        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxSize.Text = ""

        TbxInQty.Text = ""
        TbxInWt.Text = ""
        TbxBFQty.Text = ""
        TbxBFWt.Text = ""
        TbxOutQty.Text = ""
        TbxOutWt.Text = ""

        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        ChkOutFlag.Checked = False
        TbxOutNo.Text = ""
        TbxOutMC.Text = ""
        TbxOutDate.Text = ""
        TbxOutType.Text = ""

        TbxScrap.Text = ""
        TbxAdjustWt.Text = ""
        ChkConsignFlag.Checked = False
        TbxDODate.Text = ""
        TbxWHCode.Text = ""
        TbxJobNo.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the dropdown with the ITEM values of the typed material number in sorted order,
    ''' counting only items whose coil header row exists. When no rows come back, SelectedIndex
    ''' stays at -1 and the callers skip LoadDetail.
    ''' </summary>
    Private Sub LoadItemList()
        Try
            sqlconn.Open()
            ' Selecting index 0 below fires SelectedIndexChanged while the connection is open;
            ' without this flag the handler's LoadDetail would call Open again and fail.
            ItemLoading = True
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT MCI.ITEM " & _
                        " FROM CS_MOTHER_COIL MC, CS_MOTHER_COIL_ITEM MCI " & _
                        " WHERE MC.MAT_NO = MCI.MAT_NO " & _
                        " AND MC.MAT_NO = @MAT_NO " & _
                        " ORDER BY MCI.ITEM "
            sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            Dim sqldr As SqlDataReader = sqlcmd.ExecuteReader
            CboItemNo.Properties.Items.Clear()
            Do While sqldr.Read
                CboItemNo.Properties.Items.Add(sqldr("ITEM").ToString)
            Loop
            If CboItemNo.Properties.Items.Count > 0 Then
                CboItemNo.SelectedIndex = 0
            End If
        Catch ex As Exception
            ' Errors are shown and swallowed, so the caller carries on with whatever the list
            ' holds.
            MsgBox(ex.Message)
        Finally
            ' Reset in Finally so a failed query never leaves the selection handler blocked.
            ItemLoading = False
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Needs a selected item: with none, SelectedItem.ToString throws, and the catch below only
    ''' reports it.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The *= join is the old outer-join form, so the row still comes back with a blank
            ' spec when MAT_CODE has no CS_MATERIAL match. Date style 103 gives dd/mm/yyyy and
            ' style 113 gives day, month name, year and time.
            sqlcmd.CommandText = " SELECT MCI.MAT_NO, MCI.ITEM " & _
                                 " , MC.MAKER_CODE " & _
                                 " , MC.GRADE, MC.IN_FLAG, MC.IN_NO " & _
                                 " , MCI.IN_MC, CONVERT(VARCHAR(10),MCI.IN_DATE,103) IN_DATE, MCI.IN_TYPE " & _
                                 " , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE " & _
                                 " , MCI.IN_QTY, MCI.IN_WT, MCI.BF_QTY, MCI.BF_WT " & _
                                 " , MCI.OUT_QTY, MCI.OUT_WT, MCI.REMAIN_QTY, MCI.REMAIN_WT " & _
                                 " , MCI.OUT_FLAG, MCI.OUT_NO, MCI.JOB_NO, MCI.OUT_MC, CONVERT(VARCHAR(10),MCI.OUT_DATE,103) OUT_DATE, MCI.OUT_TYPE, MCI.SCRAP " & _
                                 " , MCI.ADJUST_WT, MC.CONSIGN_FLAG, CONVERT(VARCHAR(10),MCI.DO_DATE,103) DO_DATE " & _
                                 " , MC.WH_CODE " & _
                                 " , MCI.USER_ID, CONVERT(VARCHAR(30),MCI.UPDATE_TIME,113) UPDATE_TIME " & _
                                 " , MCI.CANCEL_FLAG " & _
                                 " FROM CS_MOTHER_COIL MC, CS_MOTHER_COIL_ITEM MCI, CS_MATERIAL M " & _
                                 " WHERE MC.MAT_NO = MCI.MAT_NO " & _
                                 " AND MC.MAT_CODE *= M.MAT_CODE " & _
                                 " AND MC.MAT_NO = @MAT_NO " & _
                                 " AND MCI.ITEM = @ITEM "
            sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@ITEM", Me.CboItemNo.SelectedItem.ToString)

            Dim sqldr As SqlDataReader = sqlcmd.ExecuteReader
            ' When no row matches, the fields keep the blanks set by ClearControl.
            If sqldr.Read Then

                ' Replaces the typed text with the value as stored.
                TbxMAT_NO.Text = sqldr("MAT_NO").ToString
                TbxMakerCode.Text = sqldr("MAKER_CODE").ToString
                TbxGrade.Text = sqldr("GRADE").ToString
                ' A flag counts as set only when the column holds "*"; any other value, and NULL
                ' (which becomes ""), leaves the box unchecked. The same rule applies to the other
                ' three flags.
                ChkInFlag.Checked = IIf(sqldr("IN_FLAG").ToString = "*", True, False)
                TbxInNo.Text = sqldr("IN_NO").ToString
                TbxInMC.Text = sqldr("IN_MC").ToString
                TbxInDate.Text = sqldr("IN_DATE").ToString
                TbxInType.Text = sqldr("IN_TYPE").ToString

                TbxMatCode.Text = sqldr("MAT_CODE").ToString
                TbxMatSpec.Text = sqldr("MAT_SPEC").ToString
                TbxSize.Text = sqldr("SIZE").ToString

                TbxInQty.Text = sqldr("IN_QTY").ToString
                TbxInWt.Text = sqldr("IN_WT").ToString
                TbxBFQty.Text = sqldr("BF_QTY").ToString
                TbxBFWt.Text = sqldr("BF_WT").ToString
                TbxOutQty.Text = sqldr("OUT_QTY").ToString
                TbxOutWt.Text = sqldr("OUT_WT").ToString

                TbxRemainQty.Text = sqldr("REMAIN_QTY").ToString
                TbxRemainWt.Text = sqldr("REMAIN_WT").ToString
                ChkOutFlag.Checked = IIf(sqldr("OUT_FLAG").ToString = "*", True, False)
                TbxOutNo.Text = sqldr("OUT_NO").ToString
                TbxOutMC.Text = sqldr("OUT_MC").ToString
                TbxOutDate.Text = sqldr("OUT_DATE").ToString
                TbxOutType.Text = sqldr("OUT_TYPE").ToString

                TbxScrap.Text = sqldr("SCRAP").ToString
                TbxAdjustWt.Text = sqldr("ADJUST_WT").ToString
                ChkConsignFlag.Checked = IIf(sqldr("CONSIGN_FLAG").ToString = "*", True, False)
                TbxDODate.Text = sqldr("DO_DATE").ToString
                TbxWHCode.Text = sqldr("WH_CODE").ToString
                TbxJobNo.Text = sqldr("JOB_NO").ToString

                TbxUserID.Text = sqldr("USER_ID").ToString
                TbxUpdateTime.Text = sqldr("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(sqldr("CANCEL_FLAG").ToString = "*", True, False)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PF002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavPF002.Enabled = True
    End Sub

    ''' <summary>
    ''' Looks up the row for LoginLevel and disables the material-number box unless its READ column
    ''' is "*". When the level has no row, the box stays enabled.
    ''' </summary>
    Sub CheckLevel()
        Dim cmd As SqlCommand = sqlconn.CreateCommand
        Dim SQL As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = SQL
        ' Appending "" turns a Nothing level into an empty string, so the parameter always gets a
        ' value.
        cmd.Parameters.AddWithValue("@LEVEL", LoginLevel & "")
        Try
            sqlconn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read() Then
                If Not dr("READ").ToString = "*" Then
                    TbxMAT_NO.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PF002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before InitControlDistinct receives sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        TbxMAT_NO.InitControlDistinct(sqlconn, "MAT_NO", "CS_MOTHER_COIL_ITEM")
        ClearControl()
    End Sub

    ''' <summary>
    ''' Each key change clears the form and requeries. A blank number stops after clearing.
    ''' </summary>
    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadItemList()
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the key-change refresh, so leaving the box requeries even when the number has not
    ''' changed.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadItemList()
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If
    End Sub

    Private Sub CboItemNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboItemNo.SelectedIndexChanged
        ' Loads details only for a user's pick. During LoadItemList the flag is set, and the
        ' caller loads the first item itself afterwards.
        If CboItemNo.SelectedIndex > -1 And ItemLoading = False Then
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl keeps the material number, so it is cleared here separately.
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()
    End Sub
End Class
