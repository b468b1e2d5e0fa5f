Partial Public Class TALTAFEN08
    Inherits DevExpress.XtraEditors.XtraForm

    ' The values of the statement that genSQL puts in txtsql, taken when genSQL runs; SaveData copies them
    ' onto the command that runs txtsql.Text.
    Private txtsqlParams As New SqlClient.SqlCommand

    ''' <summary>
    ''' Builds an insert or an update for CS_FINISH_GOODS_TEMP, keyed on the pack number, and puts
    ''' its text in txtsql. It also rebuilds txtsqlParams to match, so SaveData can run that text
    ''' with these values. Nothing is written to the database here. It uses a connection of its own,
    ''' so LoadTemp can call it while its reader still holds the form's sqlconn open.
    ''' </summary>
    Private Sub genSQL()
        Dim sqlconn As New System.Data.SqlClient.SqlConnection
        sqlconn.ConnectionString = GetSqlConnString()

        Dim sqlText As String = ""
        ' An empty pack number only shows a message. txtsql and txtsqlParams then keep whatever
        ' the previous call left in them.
        If TbxPACK_NO.Text <> "" Then

            Dim sqladapter As New SqlClient.SqlDataAdapter("select count(*) as No from cs_FINISH_GOODS_TEMP where PACK_NO = @PACK_NO", sqlconn)
            sqladapter.SelectCommand.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)
            Dim DriverData As New DataSet
            Dim rowData As String

            ' Fill opens and closes the connection itself. count(*) always returns one row, so
            ' Rows(0) below exists.
            sqladapter.Fill(DriverData, "count")
            ' Each call re-adds every parameter. Clearing first keeps only the values read on this
            ' call and none from an earlier pack or branch.
            txtsqlParams.Parameters.Clear()
            ' The values both statements take; each branch adds its own.
            txtsqlParams.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            txtsqlParams.Parameters.AddWithValue("@MAT_SPEC", TbxMatSpec.Text)
            txtsqlParams.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            ' Blank boxes for numeric-looking columns become DBNull, so those columns get NULL.
            ' Text columns such as @MAT_CODE or @OUT_NO take an empty string instead.
            txtsqlParams.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", TbxInQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            txtsqlParams.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRamainQty.Text <> "", TbxRamainQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@IN_WT", IIf(TbxInWt.Text <> "", TbxInWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            ' Dates here are sent as the text in the box, unchanged, with NULL for a blank box. No
            ' day/month reordering happens in this class.
            txtsqlParams.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", TbxOutDate.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@OUT_QTY", IIf(TbxOutQty.Text <> "", TbxOutQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@OUT_WT", IIf(TbxOutWt.Text <> "", TbxOutWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@OUT_NO", TbxOutNo.Text)
            txtsqlParams.Parameters.AddWithValue("@OUT_MC", TbxOutMC.Text)
            txtsqlParams.Parameters.AddWithValue("@OUT_TYPE", TbxOutType.Text)
            txtsqlParams.Parameters.AddWithValue("@NEW_MAT", TbxNewMat.Text)
            txtsqlParams.Parameters.AddWithValue("@NEW_SPEC", TbxNewSpec.Text)
            txtsqlParams.Parameters.AddWithValue("@NEW_SIZE", TbxNewSize.Text)
            txtsqlParams.Parameters.AddWithValue("@WH_CODE", TbxWhCode.Text)
            ' A count of "" or "0" selects the insert. Any other count means the temp row already
            ' exists, so the update is built.
            rowData = DriverData.Tables("count").Rows(0)("NO").ToString
            If rowData = "" Or rowData = "0" Then

                ' Every flag is written into the SQL text as '*' when its box is ticked and NULL
                ' when not, so it is fixed when genSQL runs. This includes the change-spec, split
                ' and cancel flags. ACTION and STATUS are always the literals 'UPDATE' and 'YES'.
                sqlText = "insert into CS_FINISH_GOODS_TEMP(PACK_NO," & _
                                            "GRADE," & _
                                            "MAT_NO," & _
                                            "ORDER_NO," & _
                                            "CONTRACT_NO," & _
                                            "DUE_DATE," & _
                                            "COIL_NO," & _
                                            "IN_MC," & _
                                            " PART_CODE," & _
                                            "CUST_CODE," & _
                                            "SKID_SIZE," & _
                                            "IN_DATE," & _
                                            "IN_NO," & _
                                            "IN_TYPE," & _
                                            "IN_FLAG," & _
                                            "MAT_CODE," & _
                                            "MAT_SPEC," & _
                                            "SIZE," & _
                                            "OD," & _
                                            "ID," & _
                                            "IN_QTY," & _
                                            "IN_WT," & _
                                            " ST_AREA," & _
                                            "OUT_QTY," & _
                                            "OUT_WT," & _
                                            "REMAIN_QTY," & _
                                            "REMAIN_WT," & _
                                            "OUT_DATE," & _
                                            "OUT_NO," & _
                                            "OUT_FLAG," & _
                                            "OUT_MC," & _
                                            "OUT_TYPE," & _
                                            "CONSIGN_FLAG," & _
                                            " REMARK," & _
                                            "CHGSPEC_FLAG," & _
                                            "SPLIT_FLAG," & _
                                            "NEW_MAT," & _
                                            "NEW_SPEC," & _
                                            "NEW_SIZE," & _
                                            "WH_CODE," & _
                                            "USER_ID," & _
                                            "UPDATE_TIME," & _
                                            "CANCEL_FLAG," & _
                                            "[ACTION]," & _
                                            "STATUS" & _
                                            ")" & _
                                            "" & _
                                            "values(" & _
                                            "@PACK_NO," & _
                                            "@GRADE," & _
                                            "@MAT_NO," & _
                                            "@ORDER_NO," & _
                                            "@CONTRACT_NO," & _
                                            "@DUE_DATE," & _
                                            "@COIL_NO," & _
                                            "@IN_MC," & _
                                            "@PART_CODE," & _
                                            "@CUST_CODE," & _
                                            "@SKID_SIZE," & _
                                            "@IN_DATE," & _
                                            "@IN_NO," & _
                                            "@IN_TYPE," & _
                                            IIf(ChkInFlag.Checked, "'*'", "NULL") & "," & _
                                            "@MAT_CODE," & _
                                            "@MAT_SPEC," & _
                                            "@SIZE," & _
                                            "@OD," & _
                                            "@ID," & _
                                            "@IN_QTY," & _
                                            "@IN_WT," & _
                                            "@ST_AREA," & _
                                            "@OUT_QTY," & _
                                            "@OUT_WT," & _
                                            "@REMAIN_QTY," & _
                                            "@REMAIN_WT," & _
                                            "@OUT_DATE," & _
                                            "@OUT_NO," & _
                                            IIf(ChkOutFlag.Checked, "'*'", "NULL") & "," & _
                                            "@OUT_MC," & _
                                            "@OUT_TYPE," & _
                                            IIf(ChkConsignFlag.Checked, "'*'", "NULL") & "," & _
                                            "@REMARK," & _
                                            IIf(ChkChangeSpec.Checked, "'*'", "NULL") & "," & _
                                            IIf(ChkSplitFlag.Checked, "'*'", "NULL") & "," & _
                                            "@NEW_MAT," & _
                                            "@NEW_SPEC," & _
                                            "@NEW_SIZE," & _
                                            "@WH_CODE," & _
                                            "@USER_ID," & _
                                            "@UPDATE_TIME," & _
                                            IIf(ChkCancelled.Checked, "'*'", "NULL") & "," & _
                                            "'UPDATE'," & _
                                            "'YES'" & _
                                            ")"
                txtsqlParams.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)
                txtsqlParams.Parameters.AddWithValue("@GRADE", TbxGrade.Text)
                ' The MAT_NO column is filled from the root material box, not from the pack
                ' number.
                txtsqlParams.Parameters.AddWithValue("@MAT_NO", TbxRootMatNo.Text)
                txtsqlParams.Parameters.AddWithValue("@ORDER_NO", TbxOrderNo.Text)
                txtsqlParams.Parameters.AddWithValue("@CONTRACT_NO", TbxContractNo.Text)
                txtsqlParams.Parameters.AddWithValue("@DUE_DATE", IIf(TbxDueDate.Text <> "", TbxDueDate.Text, DBNull.Value))
                txtsqlParams.Parameters.AddWithValue("@COIL_NO", TbxCoilNo.Text)
                txtsqlParams.Parameters.AddWithValue("@IN_MC", TbxInMC.Text)
                txtsqlParams.Parameters.AddWithValue("@PART_CODE", TbxPartCode.Text)
                txtsqlParams.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text)
                txtsqlParams.Parameters.AddWithValue("@SKID_SIZE", TbxSkidSize.Text)
                txtsqlParams.Parameters.AddWithValue("@IN_DATE", IIf(TbxInDate.Text <> "", TbxInDate.Text, DBNull.Value))
                txtsqlParams.Parameters.AddWithValue("@IN_NO", TbxInNo.Text)
                txtsqlParams.Parameters.AddWithValue("@IN_TYPE", TbxInType.Text)
                ' The insert takes user and time from the form's boxes, and UPDATE_TIME is NULL
                ' when its box is blank. The update branch uses LoginUser and GETDATE() instead.
                txtsqlParams.Parameters.AddWithValue("@USER_ID", TbxUserID.Text)
                txtsqlParams.Parameters.AddWithValue("@UPDATE_TIME", IIf(TbxUpdateTime.Text <> "", TbxUpdateTime.Text, DBNull.Value))
            Else
                ' The update rewrites the measurement, quantity, remark, out, new-spec and
                ' location columns and the five flags apart from IN_FLAG and CANCEL_FLAG. It also
                ' sets ACTION to 'UPDATE' and STATUS to 'YES' on every save. Pack identity, order
                ' and incoming columns keep their stored values.
                sqlText = "update CS_FINISH_GOODS_TEMP set  " & _
                                                " MAT_CODE = @MAT_CODE" & _
                                                ",MAT_SPEC = @MAT_SPEC" & _
                                                ", SIZE = @SIZE" & _
                                                ", OD = @OD" & _
                                                ", ID = @ID" & _
                                                ", IN_QTY = @IN_QTY" & _
                                                ", ST_AREA = @ST_AREA" & _
                                                ", REMAIN_QTY = @REMAIN_QTY" & _
                                                ", REMAIN_WT = @REMAIN_WT" & _
                                                ", IN_WT = @IN_WT" & _
                                                ", REMARK = @REMARK" & _
                                                ", OUT_DATE = @OUT_DATE" & _
                                                ", OUT_FLAG = " & IIf(ChkOutFlag.Checked, "'*'", "NULL") & _
                           ", CONSIGN_FLAG = " & IIf(ChkConsignFlag.Checked, "'*'", "NULL") & _
                                                ", OUT_QTY = @OUT_QTY" & _
                                                ", OUT_WT = @OUT_WT" & _
                                                ", OUT_NO = @OUT_NO" & _
                                                ", OUT_MC = @OUT_MC" & _
                           ", OUT_TYPE = @OUT_TYPE" & _
                                                ", CHGSPEC_FLAG = " & IIf(ChkChangeSpec.Checked, "'*'", "NULL") & _
                                                ", SPLIT_FLAG = " & IIf(ChkSplitFlag.Checked, "'*'", "NULL") & _
                                                ", NEW_MAT = @NEW_MAT" & _
                                                ", NEW_SPEC = @NEW_SPEC" & _
                                                ", NEW_SIZE = @NEW_SIZE" & _
                                                ", WH_CODE = @WH_CODE" & _
                                                ",USER_ID = @USER_ID" & _
                                                ",UPDATE_TIME= GETDATE()" & _
                                                ",[ACTION] = 'UPDATE'" & _
                                                ",STATUS = 'YES'" & _
                                                " where PACK_NO = @PACK_NO"
                ' The where clause matches the trimmed pack number, while the count that chose
                ' this branch searched for the untrimmed text.
                txtsqlParams.Parameters.AddWithValue("@USER_ID", LoginUser)
                txtsqlParams.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            End If

            txtsql.Text = sqlText
        Else
            MessageBox.Show("Mat No is Not Null")
        End If
    End Sub

    ''' <summary>
    ''' Reads the temp row for the pack number exactly as typed, on the shared sqlconn, and copies
    ''' each column into its control, with NULL shown as empty. On a hit it calls genSQL, which then
    ''' builds the update for this pack. On a miss it only shows a message, so the fields and txtsql
    ''' keep their earlier contents. Unlike TALTAFEN07, no TextInit call is made here.
    ''' </summary>
    Private Sub LoadTemp()
        Try
            sqlconn.Open()
            Dim sqlcmd As System.Data.SqlClient.SqlCommand
            Dim sdr As SqlClient.SqlDataReader

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select * from cs_FINISH_GOODS_temp where PACK_no = @PACK_NO"
            sqlcmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)

            sdr = sqlcmd.ExecuteReader
            If sdr.Read() Then
                TbxPACK_NO.Text = sdr("PACK_NO").ToString()
                TbxGrade.Text = sdr("GRADE").ToString()
                TbxRootMatNo.Text = sdr("MAT_NO").ToString()
                TbxOrderNo.Text = sdr("ORDER_NO").ToString()
                TbxContractNo.Text = sdr("CONTRACT_NO").ToString()
                TbxDueDate.Text = sdr("DUE_DATE").ToString()
                TbxCoilNo.Text = sdr("COIL_NO").ToString()
                TbxInMC.Text = sdr("IN_MC").ToString()
                TbxPartCode.Text = sdr("PART_CODE").ToString()
                TbxCustCode.Text = sdr("CUST_CODE").ToString()
                TbxSkidSize.Text = sdr("SKID_SIZE").ToString()
                TbxInDate.Text = sdr("IN_DATE").ToString()
                TbxInNo.Text = sdr("IN_NO").ToString()
                TbxInType.Text = sdr("IN_TYPE").ToString()
                ' Flag columns hold "*" or NULL, and only an exact "*" ticks the box.
                ChkInFlag.Checked = IIf(sdr("IN_FLAG").ToString() = "*", True, False)
                TbxMatCode.Text = sdr("MAT_CODE").ToString()
                TbxMatSpec.Text = sdr("MAT_SPEC").ToString()
                TbxSize.Text = sdr("SIZE").ToString()
                TbxOD.Text = sdr("OD").ToString()
                TbxID.Text = sdr("ID").ToString()
                TbxInQty.Text = sdr("IN_QTY").ToString()
                TbxInWt.Text = sdr("IN_WT").ToString()
                TbxStArea.Text = sdr("ST_AREA").ToString()
                TbxOutQty.Text = sdr("OUT_QTY").ToString()
                TbxOutWt.Text = sdr("OUT_WT").ToString()
                TbxRamainQty.Text = sdr("REMAIN_QTY").ToString()
                TbxRemainWt.Text = sdr("REMAIN_WT").ToString()
                TbxOutDate.Text = sdr("OUT_DATE").ToString()
                TbxOutNo.Text = sdr("OUT_NO").ToString()
                ChkOutFlag.Checked = IIf(sdr("OUT_FLAG").ToString() = "*", True, False)
                TbxOutMC.Text = sdr("OUT_MC").ToString()
                TbxOutType.Text = sdr("OUT_TYPE").ToString()
                ChkConsignFlag.Checked = IIf(sdr("CONSIGN_FLAG").ToString() = "*", True, False)
                TbxRemark.Text = sdr("REMARK").ToString()
                ChkChangeSpec.Checked = IIf(sdr("CHGSPEC_FLAG").ToString() = "*", True, False)
                ChkSplitFlag.Checked = IIf(sdr("SPLIT_FLAG").ToString() = "*", True, False)
                TbxNewMat.Text = sdr("NEW_MAT").ToString()
                TbxNewSpec.Text = sdr("NEW_SPEC").ToString()
                TbxNewSize.Text = sdr("NEW_SIZE").ToString()
                TbxWhCode.Text = sdr("WH_CODE").ToString()
                ' CLAIM_NO is shown only; neither statement genSQL builds writes a claim value
                ' back.
                TbxClaimNo.Text = sdr("CLAIM_NO").ToString()
                TbxUserID.Text = sdr("USER_ID").ToString()
                TbxUpdateTime.Text = sdr("UPDATE_TIME").ToString()
                ChkCancelled.Checked = IIf(sdr("CANCEL_FLAG").ToString() = "*", True, False)
                ' genSQL runs while sdr is still open on sqlconn. Its separate connection keeps
                ' the count query off this one.
                genSQL()
            Else
                System.Windows.Forms.MessageBox.Show("PACK No Not Found")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing sqlconn also closes sdr and leaves the connection closed for SaveData or the
            ' next load.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' When this form closes, the NavAdjFG item on the main menu form is enabled again.
    ''' </summary>
    Private Sub TALTAFEN08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.NavAdjFG.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set here, before TbxPACK_NO.InitControl receives sqlconn along with
    ''' the PACK_NO column and CS_FINISH_GOODS table names. It must also be set before any later
    ''' Open. Cancel and Update stay off until a pack number is entered.
    ''' </summary>
    Private Sub TALTAFEN08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxPACK_NO.InitControl(sqlconn, "PACK_NO", "CS_FINISH_GOODS")

        ClearControl()

        btnCANCEL.Enabled = False
        BtnUpdate.Enabled = False
    End Sub

    ''' <summary>
    ''' The form is cleared first so values from the previously loaded pack do not linger. A key
    ''' that is empty or only spaces disables Cancel and Update. Any other key enables both and
    ''' calls LoadDetail.
    ''' </summary>
    Private Sub TbxPACK_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPACK_NO.Leave
        ClearControl()

        If TbxPACK_NO.Text.Trim = "" Then
            btnCANCEL.Enabled = False
            BtnUpdate.Enabled = False
        Else
            btnCANCEL.Enabled = True
            BtnUpdate.Enabled = True
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the Leave handler, but is raised by the box's KeyChange event, so
    ''' a key changed without leaving the box also reloads the form.
    ''' </summary>
    Private Sub TbxPACK_NO_KeyChange(ByVal key As String) Handles TbxPACK_NO.KeyChange
        ClearControl()

        If TbxPACK_NO.Text.Trim = "" Then
            btnCANCEL.Enabled = False
            BtnUpdate.Enabled = False
        Else
            btnCANCEL.Enabled = True
            BtnUpdate.Enabled = True
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Resets the form for a new pack. The fields are cleared, Cancel and Update are switched off,
    ''' and focus returns to the emptied pack number box.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        btnCANCEL.Enabled = False
        BtnUpdate.Enabled = False

        TbxPACK_NO.Text = ""
        TbxPACK_NO.Focus()
    End Sub

    ''' <summary>
    ''' Saves only when ValidateSave returns True. LoadDetail then runs again, so the form shows the
    ''' stored values after the save.
    ''' </summary>
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the temp row into the form and then saves it. LoadTemp must finish first, because it
    ''' closes sqlconn in its Finally. SaveData runs even when LoadTemp found no row or failed,
    ''' using whatever the form then holds.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        LoadTemp()
        SaveData()
    End Sub
End Class
