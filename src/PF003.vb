' A read-only lookup form for cutting orders. The user enters or picks a plan number in
' TbxCUTTING_NO, in the form CUTTING_NO-ITEM_PROCESS/TOTAL_PROCESS. Whenever that box changes or
' loses focus, the form blanks every detail field and then LoadDetail splits the text, queries the
' order and fills the fields. Each database method opens the shared form-level sqlconn and closes
' it in its Finally block, so calls must not overlap. CheckLevel can disable the input box
' according to the user's level, and closing the form turns the main menu's PF003 entry back on.
Imports System.Data.Sqlclient
Public Class PF003

    ''' <summary>
    ''' Resets every detail field to empty or unchecked. Callers run it before each lookup, so a
    ''' lookup that finds no row, or fails, leaves the form blank instead of showing the previous
    ''' order.
    ''' </summary>
    Private Sub ClearControl()
        ChkCutFlag.Checked = False
        TbxCutDate.Text = ""
        ChkScrapFlag.Checked = False
        TbxProcess.Text = ""
        TbxCustCode.Text = ""
        TbxMatNo.Text = ""
        TbxFromMC.Text = ""
        TbxMatSpec.Text = ""
        TbxItem.Text = ""
        ChkConsignFlag.Checked = False
        TbxNomSize.Text = ""
        TbxNomWt.Text = ""
        TbxNomOD.Text = ""
        TbxNomID.Text = ""
        TbxNomQty.Text = ""
        TbxToMC.Text = ""
        TbxPartCode.Text = ""
        TbxSize.Text = ""
        TbxLimit.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxPackSize.Text = ""
        TbxPackQty.Text = ""
        TbxSkidSize.Text = ""
        TbxScrapWt.Text = ""
        TbxOverCutQty.Text = ""
        TbxOverCutWt.Text = ""
        TbxMisscutQty.Text = ""
        TbxMisscutWt.Text = ""
        TbxRustQty.Text = ""
        TbxRustWt.Text = ""
        TbxEtcQty.Text = ""
        TbxEtcWt.Text = ""
        TbxCremainOD.Text = ""
        TbxCremainID.Text = ""
        TbxCremainWt.Text = ""
        TbxSremainQty.Text = ""
        TbxSremainWt.Text = ""
        ChkCondition.Checked = False
        TbxActualCDate.Text = ""
        TbxActualPDate.Text = ""
        TbxNextMC.Text = ""
        TbxTscrapWt.Text = ""
        TbxTdefectWt.Text = ""
        TbxTtopendWt.Text = ""
        ChkPlanFlag.Checked = False
        ChkPriorFlag.Checked = False
        TbxJobNo.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub

    ''' <summary>
    ''' Splits the box text into its three key parts and reads one cutting order with its planning
    ''' and material data into the fields. Any failure is reported in a message box rather than
    ''' raised, including text that does not parse.
    ''' </summary>
    Private Sub LoadDetail()
        Dim sqlcmd As SqlCommand
        Dim GetAll As String
        Dim ITEM_NO, ITEM_PROCESS, TOTAL_PROCESS As String
        Dim reader As SqlDataReader
        Try
            ' For example, "A123-2/5" gives ITEM_NO "A123", ITEM_PROCESS "2" and TOTAL_PROCESS
            ' "5". Text with no "-" or no "/" makes the index (1) throw, which the Catch below
            ' reports.
            ITEM_NO = TbxCUTTING_NO.Text.Trim.Split("-"c)(0)
            ITEM_PROCESS = TbxCUTTING_NO.Text.Trim.Split("-"c)(1).Split("/"c)(0).Trim
            TOTAL_PROCESS = TbxCUTTING_NO.Text.Trim.Split("-"c)(1).Split("/"c)(1).Trim
            ' SqlConnection.Open throws if the connection is already open, so this relies on every
            ' other user of sqlconn closing it when done.
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' Planning rows are matched where PLANNING_NO equals the cutting number. The *= join
            ' keeps the row when no part code matches, leaving MAT_SPEC null. Dates come back as
            ' dd/mm/yyyy text (style 103) and the update time as style 113 text, so the boxes show
            ' them unchanged.
            GetAll = " SELECT " & _
                    "CO.CUTTING_NO, " & _
                    "CO.ITEM_PROCESS, " & _
                    "CO.TOTAL_PROCESS  , " & _
                    "CO.CUT_FLAG, " & _
                    "CONVERT(VARCHAR(10),CO.CUT_DATE,103) CUT_DATE, " & _
                    "CO.SCRAP_FLAG  , " & _
                    "CO.PROCESS, " & _
                    "P.CUST_CODE, " & _
                    "P.MAT_NO  , " & _
                    "CO.FROM_MC, " & _
                    "(SELECT MAT_SPEC FROM CS_MATERIAL WHERE MAT_CODE=PC.MAT_CODE) MAT_SPEC, " & _
                    "CO.ITEM  , " & _
                    "CO.CONSIGN_FLAG, " & _
                    "CO.NOMINAL_SIZE, " & _
                    "CO.NOMINAL_WT  , " & _
                    "CO.NOMINAL_OD, " & _
                    "CO.NOMINAL_ID  , " & _
                    "CO.NOMINAL_QTY, " & _
                    "CO.TO_MC  , " & _
                    "P.PART_CODE, " & _
                    "CO.SIZE, " & _
                    "CO.LIMIT  , " & _
                    "CO.QTY, " & _
                    "CO.WT  , " & _
                    "CO.OD, " & _
                    "CO.ID  , " & _
                    "CO.PACK_SIZE, " & _
                    "CO.PACK_QTY, " & _
                    "CO.SKID_SIZE  , " & _
                    "CO.SCRAP_WT, " & _
                    "CO.OVERCUT_QTY, " & _
                    "CO.OVERCUT_WT  , " & _
                    "CO.MISCUT_QTY, " & _
                    "CO.MISCUT_WT, " & _
                    "CO.RUST_QTY  , " & _
                    "CO.RUST_WT, " & _
                    "CO.ETC_QTY, " & _
                    "CO.ETC_WT  , " & _
                    "CO.CREMAIN_OD, " & _
                    "CO.CREMAIN_ID, " & _
                    "CO.CREMAIN_WT  , " & _
                    "CO.SREMAIN_QTY, " & _
                    "CO.SREMAIN_WT, " & _
                    "CO.CONDITION  , " & _
                    "CONVERT(VARCHAR(10),CO.ACTUAL_CDATE,103) ACTUAL_CDATE, " & _
                    "CONVERT(VARCHAR(10),CO.ACTUAL_PDATE,103) ACTUAL_PDATE, " & _
                    "CO.NEXT_MC  , " & _
                    "CO.TSCRAP_WT, " & _
                    "CO.TDEFECT_WT, " & _
                    "CO.TTOPEND_WT  , " & _
                    "CO.PLAN_FLAG, " & _
                    "CO.PRIOR_FLAG, " & _
                    "CO.JOB_NO  , " & _
                    "CO.USER_ID, " & _
                    "CONVERT(VARCHAR(30),CO.UPDATE_TIME,113) UPDATE_TIME  , " & _
                    "CO.CANCEL_FLAG  " & _
                    "FROM CS_PLANNING P, CS_CUTTING_ORDER CO  , CS_PART_CODE PC  " & _
                    "WHERE CO.CUTTING_NO = P.PLANNING_NO  " & _
                    "AND P.PART_CODE *= PC.PART_CODE  " & _
                    "AND CO.CUTTING_NO = @CUTTING_NO  " & _
                    "AND CO.ITEM_PROCESS = @ITEM_PROCESS  " & _
                    "AND CO.TOTAL_PROCESS = @TOTAL_PROCESS "
            sqlcmd.CommandText = GetAll
            ' All three values are passed as strings taken straight from the split text, and SQL
            ' Server converts them when comparing with the columns.
            sqlcmd.Parameters.AddWithValue("@CUTTING_NO", ITEM_NO)
            sqlcmd.Parameters.AddWithValue("@ITEM_PROCESS", ITEM_PROCESS)
            sqlcmd.Parameters.AddWithValue("@TOTAL_PROCESS", TOTAL_PROCESS)
            reader = sqlcmd.ExecuteReader
            ' Only the first matching row is shown. If there is none, the fields stay as the
            ' caller's ClearControl left them.
            If reader.Read Then
                ' A flag counts as set only when the column holds "*". Any other value, including
                ' NULL, which ToString turns into "", unchecks the box.
                ChkCutFlag.Checked = IIf(reader("CUT_FLAG").ToString = "*", True, False)
                TbxCutDate.Text = reader("CUT_DATE").ToString
                ChkScrapFlag.Checked = IIf(reader("SCRAP_FLAG").ToString = "*", True, False)
                TbxProcess.Text = reader("PROCESS").ToString
                TbxCustCode.Text = reader("CUST_CODE").ToString
                TbxMatNo.Text = reader("MAT_NO").ToString
                TbxFromMC.Text = reader("FROM_MC").ToString
                TbxMatSpec.Text = reader("MAT_SPEC").ToString
                TbxItem.Text = reader("ITEM").ToString
                ChkConsignFlag.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                TbxNomSize.Text = reader("NOMINAL_SIZE").ToString
                TbxNomWt.Text = reader("NOMINAL_WT").ToString
                TbxNomOD.Text = reader("NOMINAL_OD").ToString
                TbxNomID.Text = reader("NOMINAL_ID").ToString
                TbxNomQty.Text = reader("NOMINAL_QTY").ToString
                TbxToMC.Text = reader("TO_MC").ToString
                TbxPartCode.Text = reader("PART_CODE").ToString
                TbxSize.Text = reader("SIZE").ToString
                TbxLimit.Text = reader("LIMIT").ToString
                TbxQty.Text = reader("QTY").ToString
                TbxWt.Text = reader("WT").ToString
                TbxOD.Text = reader("OD").ToString
                TbxID.Text = reader("ID").ToString
                TbxPackSize.Text = reader("PACK_SIZE").ToString
                TbxPackQty.Text = reader("PACK_QTY").ToString
                TbxSkidSize.Text = reader("SKID_SIZE").ToString
                TbxScrapWt.Text = reader("SCRAP_WT").ToString
                TbxOverCutQty.Text = reader("OVERCUT_QTY").ToString
                TbxOverCutWt.Text = reader("OVERCUT_WT").ToString
                TbxMisscutQty.Text = reader("MISCUT_QTY").ToString
                TbxMisscutWt.Text = reader("MISCUT_WT").ToString
                TbxRustQty.Text = reader("RUST_QTY").ToString
                TbxRustWt.Text = reader("RUST_WT").ToString
                TbxEtcQty.Text = reader("ETC_QTY").ToString
                TbxEtcWt.Text = reader("ETC_WT").ToString
                TbxCremainOD.Text = reader("CREMAIN_OD").ToString
                TbxCremainID.Text = reader("CREMAIN_ID").ToString
                TbxCremainWt.Text = reader("CREMAIN_WT").ToString
                TbxSremainQty.Text = reader("SREMAIN_QTY").ToString
                TbxSremainWt.Text = reader("SREMAIN_WT").ToString
                ChkCondition.Checked = IIf(reader("CONDITION").ToString = "*", True, False)
                TbxActualCDate.Text = reader("ACTUAL_CDATE").ToString
                TbxActualPDate.Text = reader("ACTUAL_PDATE").ToString
                TbxNextMC.Text = reader("NEXT_MC").ToString
                TbxTscrapWt.Text = reader("TSCRAP_WT").ToString
                TbxTdefectWt.Text = reader("TDEFECT_WT").ToString
                TbxTtopendWt.Text = reader("TTOPEND_WT").ToString
                ChkPlanFlag.Checked = IIf(reader("PLAN_FLAG").ToString = "*", True, False)
                ChkPriorFlag.Checked = IIf(reader("PRIOR_FLAG").ToString = "*", True, False)
                TbxJobNo.Text = reader("JOB_NO").ToString
                TbxUserID.Text = reader("USER_ID").ToString
                TbxUpdateTime.Text = reader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)
            End If
        Catch ex As Exception
            ' This also catches the IndexOutOfRangeException from malformed input, so a half-typed
            ' plan number shows a message instead of crashing the form.
            MsgBox(ex.Message)
        Finally
            ' Runs after both success and failure, which keeps the shared connection closed for
            ' the next lookup or for CheckLevel.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PF003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's PF003 navigation item back on once this form has closed.
        My.Forms.MainMenu.NavPF003.Enabled = True
    End Sub

    ''' <summary>
    ''' Looks up the CS_USER_LEVEL row for the current LoginLevel. If that row's READ column is
    ''' anything but "*", the cutting-number box is disabled, so no order can be looked up. If no
    ''' row exists, or the query fails, the box stays enabled.
    ''' </summary>
    Sub CheckLevel()

        Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
        Dim Str As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcmd.CommandText = Str
        ' The level is sent as text whatever type LoginLevel holds, to match the [LEVEL] column.
        sqlcmd.Parameters.AddWithValue("@LEVEL", Convert.ToString(LoginLevel))
        Dim reader As SqlDataReader
        Try
            sqlconn.Open()
            reader = sqlcmd.ExecuteReader
            If reader.Read Then
                If Not (reader("READ").ToString = "*") Then
                    TbxCUTTING_NO.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The connection string must be set before the connection is handed to the input box below and
    ''' before any lookup uses it.
    ''' </summary>
    Private Sub PF003_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Dim CountSql As String
        ' Builds plan numbers in exactly the CUTTING_NO-ITEM_PROCESS/TOTAL_PROCESS shape that
        ' LoadDetail splits. For example, cutting number "A123" with processes 2 and 5 gives
        ' "A123-2/5". At most 50 are returned, ordered by that text.
        Dim SelectSql As String = " SELECT TOP 50 CUTTING_NO + '-' + CONVERT(VARCHAR(10),ITEM_PROCESS) + '/' + CONVERT(VARCHAR(10),TOTAL_PROCESS) AS PLAN_NO  " & _
        " FROM CS_Cutting_Order  " & _
        " WHERE cutting_no LIKE '_@KEY' + '%' " & _
        " ORDER BY PLAN_NO "
        ' Uses the same filter as the select query, so the count matches the full set of rows that
        ' the list draws its first 50 from.
        CountSql = " SELECT COUNT(*) ITEM_COUNT  " & _
        " FROM CS_Cutting_Order  " & _
        " WHERE cutting_no LIKE '_@KEY' + '%' "
        ' Hands the input box the shared connection, the display column, the table and both
        ' queries.
        TbxCUTTING_NO.InitControlDisableKeyUp(sqlconn, "PLAN_NO", "CS_Cutting_Order", SelectSql, CountSql)
        ' Starts the form with every detail field blank before any plan number is chosen.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Clears first, so emptying the box also empties the detail fields. A lookup runs only for
    ''' non-blank text.
    ''' </summary>
    Private Sub TbxCUTTING_NO_KeyChange(ByVal key As String) Handles TbxCUTTING_NO.KeyChange
        ClearControl()
        If TbxCUTTING_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Repeats the key-change behaviour on focus loss, so text typed without triggering KeyChange
    ''' is still looked up. Leaving the box re-queries even when the text is unchanged.
    ''' </summary>
    Private Sub TbxCUTTING_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUTTING_NO.Leave
        ClearControl()
        If TbxCUTTING_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
    ''' <summary>
    ''' Blanks both the details and the input, then returns focus to the input so the next plan
    ''' number can be typed at once.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxCUTTING_NO.Text = ""
        TbxCUTTING_NO.Focus()
    End Sub

End Class
