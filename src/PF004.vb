' Displays one planning record and its pack breakdown for the planning number in the key box
' TbxPLANNING_NO. On load, the shared connection sqlconn gets its connection string, the key box
' is set up against CS_PLANNING, and every field is cleared. When the key changes or focus leaves
' the key box, the fields are cleared and two queries run in turn: LoadDetail fills the header
' fields and check boxes, then LoadPackDetail fills up to five pack rows. Each query opens and
' closes sqlconn itself, so one must finish before the next opens. Flags stored as "*" appear as
' checked boxes.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class PF004

    ''' <summary>
    ''' Resets every detail field but not the key box. Each load calls this first so values from an
    ''' earlier planning number never linger where the new record has none, for example pack rows 4
    ''' and 5 when the new plan has only three pack rows.
    ''' </summary>
    Private Sub ClearControl()

        TbxPlanDate.Text = ""
        ChkPlanFlag.Checked = False
        TbxCustCode.Text = ""
        TbxCustABV.Text = ""
        TbxContractNo.Text = ""
        TbxOrderNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDODate.Text = ""
        TbxSaleman.Text = ""
        ChkScrapFlag.Checked = False
        TbxPartCode.Text = ""
        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxWt.Text = ""
        TbxSkidSize.Text = ""
        TbxFactor.Text = ""
        TbxPackType.Text = ""
        TbxPackSize.Text = ""
        TbxPackQty.Text = ""
        TbxPack1.Text = ""
        TbxQty1.Text = ""
        TbxWt1.Text = ""
        TbxPack2.Text = ""
        TbxQty2.Text = ""
        TbxWt2.Text = ""
        TbxPack3.Text = ""
        TbxQty3.Text = ""
        TbxWt3.Text = ""
        TbxPack4.Text = ""
        TbxQty4.Text = ""
        TbxWt4.Text = ""
        TbxPack5.Text = ""
        TbxQty5.Text = ""
        TbxWt5.Text = ""
        TbxMatNo.Text = ""
        TbxBFQty.Text = ""
        TbxBFWt.Text = ""
        TbxItem.Text = ""
        TbxCutQty.Text = ""
        TbxCutWt.Text = ""
        ChkConsignFlag.Checked = False
        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxLastProcess.Text = ""
        ChkClosFlag.Checked = False
        TbxAdjustWt.Text = ""
        TbxCompleteDate.Text = ""
        TbxBeginDate.Text = ""
        TbxEndDate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False

    End Sub
    ''' <summary>
    ''' Reads the single header row for the trimmed key into the detail fields. If no row matches,
    ''' the fields stay as ClearControl left them. Any error is shown in a message box instead of
    ''' being raised.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' The *= operator is the legacy outer join, so a planning row still loads when its
            ' part code or customer has no match; those columns come back null and ToString turns
            ' them into empty text. Date style 103 gives dd/mm/yyyy text, and style 113 gives day,
            ' month name, year and time to milliseconds. MAT_SPEC comes from a subquery on
            ' CS_MATERIAL keyed by the part code's material.
            sqlcmd.CommandText = " SELECT P.PLANNING_NO, CONVERT(VARCHAR(10),P.PLAN_DATE,103) PLAN_DATE " & _
                                 " , P.PLAN_FLAG, P.CUST_CODE " & _
                                 " , C.CUST_ABV, P.CONTRACT_NO " & _
                                 " , P.ORDER_NO, CONVERT(VARCHAR(10),P.ORDER_DATE,103) ORDER_DATE " & _
                                 " , CONVERT(VARCHAR(10),P.DO_DATE,103) DO_DATE, P.SALEMAN " & _
                                 " , P.SCRAP_FLAG, P.PART_CODE " & _
                                 " , PC.MAT_CODE, (SELECT MAT_SPEC FROM CS_MATERIAL WHERE MAT_CODE=PC.MAT_CODE) MAT_SPEC " & _
                                 " , P.SIZE, P.SKID_SIZE " & _
                                 " , P.OD, P.ID " & _
                                 " , P.QTY, P.WT " & _
                                 " , P.FACTOR, PC.PACK_TYPE " & _
                                 " , P.PACK_QTY, P.PACK_SIZE " & _
                                 " , P.MAT_NO, P.ITEM, P.CONSIGN_FLAG " & _
                                 " , P.BF_QTY, P.BF_WT, P.CUT_QTY, P.CUT_WT, P.REMAIN_QTY, P.REMAIN_WT " & _
                                 " , P.LAST_PROCESS, P.CLOSE_FLAG, P.ADJUST_WT " & _
                                 " , CONVERT(VARCHAR(10),P.COMPLETE_DATE,103) COMPLETE_DATE " & _
                                 " , CONVERT(VARCHAR(10),P.BEGIN_DATE,103) BEGIN_DATE " & _
                                 " , CONVERT(VARCHAR(10),P.END_DATE,103) END_DATE " & _
                                 " , P.USER_ID, CONVERT(VARCHAR(30),P.UPDATE_TIME,113) UPDATE_TIME " & _
                                 " , P.CANCEL_FLAG " & _
                                 " FROM CS_PLANNING P " & _
                                 " , CS_PART_CODE PC, CS_CUSTOMER C " & _
                                 " WHERE P.PLANNING_NO = @PLANNING_NO " & _
                                 " AND P.PART_CODE *= PC.PART_CODE " & _
                                 " AND P.CUST_CODE *= C.CUST_CODE "
            ' Trimming means a key typed with surrounding spaces still matches the stored planning
            ' number.
            sqlcmd.Parameters.AddWithValue("@PLANNING_NO", TbxPLANNING_NO.Text.Trim)

            Dim objReader As SqlDataReader = sqlcmd.ExecuteReader
            If objReader.Read Then
                ' Writes the key back as stored in the database, so the box shows the stored value
                ' rather than the typed one.
                TbxPLANNING_NO.Text = objReader.Item("PLANNING_NO").ToString
                TbxPlanDate.Text = objReader.Item("PLAN_DATE").ToString
                ' Only the exact text "*" checks the box. Any other value, including null (which
                ' becomes empty text), leaves it unchecked.
                ChkPlanFlag.Checked = IIf(objReader.Item("PLAN_FLAG").ToString = "*", True, False)
                TbxCustCode.Text = objReader.Item("CUST_CODE").ToString
                TbxCustABV.Text = objReader.Item("CUST_ABV").ToString
                TbxContractNo.Text = objReader.Item("CONTRACT_NO").ToString
                TbxOrderNo.Text = objReader.Item("ORDER_NO").ToString
                TbxOrderDate.Text = objReader.Item("ORDER_DATE").ToString
                TbxDODate.Text = objReader.Item("DO_DATE").ToString
                TbxSaleman.Text = objReader.Item("SALEMAN").ToString
                ChkScrapFlag.Checked = IIf(objReader.Item("SCRAP_FLAG").ToString = "*", True, False)
                TbxPartCode.Text = objReader.Item("PART_CODE").ToString
                TbxMatCode.Text = objReader.Item("MAT_CODE").ToString
                TbxMatSpec.Text = objReader.Item("MAT_SPEC").ToString
                TbxSize.Text = objReader.Item("SIZE").ToString
                TbxQty.Text = objReader.Item("QTY").ToString
                TbxOD.Text = objReader.Item("OD").ToString
                TbxID.Text = objReader.Item("ID").ToString
                TbxWt.Text = objReader.Item("WT").ToString
                TbxSkidSize.Text = objReader.Item("SKID_SIZE").ToString
                TbxFactor.Text = objReader.Item("FACTOR").ToString
                TbxPackType.Text = objReader.Item("PACK_TYPE").ToString
                TbxPackSize.Text = objReader.Item("PACK_SIZE").ToString
                TbxPackQty.Text = objReader.Item("PACK_QTY").ToString
                TbxMatNo.Text = objReader.Item("MAT_NO").ToString
                TbxBFQty.Text = objReader.Item("BF_QTY").ToString
                TbxBFWt.Text = objReader.Item("BF_WT").ToString
                TbxItem.Text = objReader.Item("ITEM").ToString
                TbxCutQty.Text = objReader.Item("CUT_QTY").ToString
                TbxCutWt.Text = objReader.Item("CUT_WT").ToString
                ChkConsignFlag.Checked = IIf(objReader.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemainQty.Text = objReader.Item("REMAIN_QTY").ToString
                TbxRemainWt.Text = objReader.Item("REMAIN_WT").ToString
                TbxLastProcess.Text = objReader.Item("LAST_PROCESS").ToString
                ChkClosFlag.Checked = IIf(objReader.Item("CLOSE_FLAG").ToString = "*", True, False)
                TbxAdjustWt.Text = objReader.Item("ADJUST_WT").ToString
                TbxCompleteDate.Text = objReader.Item("COMPLETE_DATE").ToString
                TbxBeginDate.Text = objReader.Item("BEGIN_DATE").ToString
                TbxEndDate.Text = objReader.Item("END_DATE").ToString
                TbxUserID.Text = objReader.Item("USER_ID").ToString
                TbxUpdateTime.Text = objReader.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(objReader.Item("CANCEL_FLAG").ToString = "*", True, False)

            End If

            ' Return inside Try still runs Finally, so the connection is closed on this path too.
            Return

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closing here lets LoadPackDetail open the same shared connection immediately
            ' afterwards. Without this, the next Open on the already open connection would fail.
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Fills pack slots 1 to 5 from the CS_PLANNING_PACK_DETAIL rows of the current key. The slot
    ''' is chosen by the text of ITEM.
    ''' </summary>
    Private Sub LoadPackDetail()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = " SELECT ITEM, PACK_NO, QTY, WT " & _
                                 " FROM CS_PLANNING_PACK_DETAIL " & _
                                 " WHERE PLANNING_NO = @PLANNING_NO " & _
                                 " ORDER BY ITEM "
            sqlcmd.Parameters.AddWithValue("@PLANNING_NO", TbxPLANNING_NO.Text.Trim)

            Dim objReader As SqlDataReader = sqlcmd.ExecuteReader
            ' Each row overwrites only its own slot. A row whose ITEM is outside "1" to "5", such
            ' as "6" or "0", is skipped. If two rows share an ITEM, the one read last wins, and
            ' slots with no row stay empty from ClearControl.
            Do While objReader.Read
                If objReader.Item("ITEM").ToString = "1" Then
                    TbxPack1.Text = objReader.Item("PACK_NO").ToString
                    TbxQty1.Text = objReader.Item("QTY").ToString
                    TbxWt1.Text = objReader.Item("WT").ToString
                ElseIf objReader.Item("ITEM").ToString = "2" Then
                    TbxPack2.Text = objReader.Item("PACK_NO").ToString
                    TbxQty2.Text = objReader.Item("QTY").ToString
                    TbxWt2.Text = objReader.Item("WT").ToString
                ElseIf objReader.Item("ITEM").ToString = "3" Then
                    TbxPack3.Text = objReader.Item("PACK_NO").ToString
                    TbxQty3.Text = objReader.Item("QTY").ToString
                    TbxWt3.Text = objReader.Item("WT").ToString
                ElseIf objReader.Item("ITEM").ToString = "4" Then
                    TbxPack4.Text = objReader.Item("PACK_NO").ToString
                    TbxQty4.Text = objReader.Item("QTY").ToString
                    TbxWt4.Text = objReader.Item("WT").ToString
                ElseIf objReader.Item("ITEM").ToString = "5" Then
                    TbxPack5.Text = objReader.Item("PACK_NO").ToString
                    TbxQty5.Text = objReader.Item("QTY").ToString
                    TbxWt5.Text = objReader.Item("WT").ToString
                End If
            Loop

            Return

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Re-enables the NavPF004 entry on MainMenu1 once this form has closed.
    ''' </summary>
    Private Sub PF004_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavPF004.Enabled = True
    End Sub

    ''' <summary>
    ''' Looks up the row in CS_USER_LEVEL for LoginLevel. If that row's READ column is anything but
    ''' "*", the key box is disabled so no planning number can be entered. If there is no row or an
    ''' error occurs, the key box is left as it was.
    ''' </summary>
    Public Sub CheckLevel()
        Dim sqlcmd As SqlCommand
        sqlcmd = sqlconn.CreateCommand

        Dim variabstringanaa As String
        ' The database name is written into the query, so this lookup always targets
        ' LORROZA_FACTORY whatever database the connection string names.
        variabstringanaa = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcmd.CommandText = variabstringanaa
        sqlcmd.Parameters.AddWithValue("@LEVEL", LoginLevel)

        Try
            sqlconn.Open()
            Dim obj As SqlDataReader = sqlcmd.ExecuteReader
            If obj.Read Then

                ' "*" is the only value that keeps access; an empty or null READ column also
                ' disables the key box.
                If obj.Item("READ").ToString <> "*" Then
                    TbxPLANNING_NO.Enabled = False
                    Return
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after the early Return as well, so the connection never stays open for the
            ' later loads.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PF004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before InitControl, which receives sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Passes the shared connection along with the key column and table that TbxPLANNING_NO
        ' works against.
        TbxPLANNING_NO.InitControl(sqlconn, "PLANNING_NO", "CS_PLANNING")
        ClearControl()
    End Sub

    ''' <summary>
    ''' Clearing before the blank-key check means erasing the key also empties the form. The header
    ''' must load before the pack rows because the two loads run one after the other on the same
    ''' connection.
    ''' </summary>
    Private Sub TbxPLANNING_NO_KeyChange(ByVal key As String) Handles TbxPLANNING_NO.KeyChange
        ClearControl()
        If TbxPLANNING_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
        LoadPackDetail()
    End Sub

    ''' <summary>
    ''' Repeats the KeyChange sequence, so a key typed by hand is loaded when focus leaves the box.
    ''' The same key may be queried again.
    ''' </summary>
    Private Sub TbxPLANNING_NO_Leave(sender As Object, e As EventArgs) Handles TbxPLANNING_NO.Leave
        ClearControl()
        If TbxPLANNING_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
        LoadPackDetail()
    End Sub

    ''' <summary>
    ''' Unlike the key-change paths, this also empties the key box and returns focus to it, ready
    ''' for a new planning number.
    ''' </summary>
    Private Sub BtnClear_Click(sender As System.Object, e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPLANNING_NO.Text = ""
        TbxPLANNING_NO.Focus()
    End Sub

End Class
